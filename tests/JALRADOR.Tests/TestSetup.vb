' Every test drives the one default instance of the main window, so none run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestSetup
    ''' <summary>
    ''' The program's main window as the program itself starts it: the default instance, loaded
    ''' and shown.
    ''' </summary>
    Function MainForm() As Form1
        Dim f As Form1 = Global.JALRADOR.My.MyProject.Forms.Form1
        If Not f.Visible Then
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function
End Module

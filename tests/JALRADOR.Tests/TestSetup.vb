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

    ''' <summary>
    ''' Runs act while a timer answers each message box it opens with answer, as the user's click
    ''' on that button does; returns how many boxes it answered.
    ''' </summary>
    Function Answering(ByVal answer As DialogResult, ByVal act As Action) As Integer
        Dim boxes As Integer = 0
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim forms(Application.OpenForms.Count - 1) As Form
                                   CType(Application.OpenForms, System.Collections.ICollection).CopyTo(forms, 0)
                                   For Each w As Form In forms
                                       If w.GetType().Name.Contains("MessageBox") Then
                                           boxes += 1
                                           w.DialogResult = answer
                                       End If
                                   Next
                               End Sub
            t.Start()
            act()
        End Using
        Return boxes
    End Function
End Module

Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Version.Text serves as its own format string, so its designer text needs placeholders {0} to
    ''' {3} for major, minor, build and revision.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '将正在运行的程序集作为对象进行检索，和查询它的程序集特性。
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        '使用格式化字符串初始化以下标签的文本，所用的数据来自 ' 
        '正在运行的程序集的程序集程序集信息。
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, _
            My.Application.Info.Version.Minor, _
            My.Application.Info.Version.Build, _
            My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub MainLayoutPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub
End Class

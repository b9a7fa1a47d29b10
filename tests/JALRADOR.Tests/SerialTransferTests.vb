''' <summary>
''' Starts the stand-in radio (stubs/RadioStub) behind a pty pair of its own (Port, so neither
''' /dev/ttyUSB0 nor another run is touched) through socat, and stops it after the class. The
''' runner itself must run with LD_PRELOAD=stubs/ptyshim.so, and the shim and the stand-in must be
''' built (tests/run.sh does both).
''' </summary>
Public Class RadioFixture
    Implements IDisposable
    Shared ReadOnly Name As String = Path.Combine(Path.GetTempPath(), "jalrador-radio-" & System.Diagnostics.Process.GetCurrentProcess().Id)
    Public ReadOnly MemFile As String = Name & ".bin"
    Public ReadOnly Port As String = Name & "-pc"
    Private ReadOnly RadioEnd As String = Name & "-radio"
    Private ReadOnly Procs As New List(Of System.Diagnostics.Process)

    Public Sub New()
        Dim stubs As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(stubs, "stubs", "ptyshim.c"))
            stubs = Path.GetDirectoryName(stubs.TrimEnd("/"c))
        Loop
        stubs = Path.Combine(stubs, "stubs")
        Dim exe As String = Path.Combine(stubs, "RadioStub/bin/Release/net48/RadioStub.exe")
        If Not File.Exists(exe) Then exe = exe.Replace("Release", "Debug")
        Start("socat", "pty,link=" & Port & ",raw,echo=0 pty,link=" & RadioEnd & ",raw,echo=0")
        For i As Integer = 1 To 50
            If File.Exists(RadioEnd) Then Exit For
            System.Threading.Thread.Sleep(100)
        Next
        ' The stand-in says "ready" once its port is open.
        Dim p As System.Diagnostics.Process = Start("mono", exe & " " & RadioEnd & " " & MemFile)
        Assert.Equal("ready", p.StandardOutput.ReadLine())
    End Sub

    Private Function Start(ByVal exe As String, ByVal args As String) As System.Diagnostics.Process
        Dim si As New System.Diagnostics.ProcessStartInfo(exe, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(si)
        Procs.Add(p)
        Return p
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As System.Diagnostics.Process In Procs
            p.Kill()
            p.WaitForExit(5000)
        Next
        For Each l As String In {Port, RadioEnd, MemFile}
            File.Delete(l)
        Next
    End Sub
End Class

''' <summary>
''' Every radio job against the stand-in, through Form1's own handlers and dialogs as a click
''' would run them.
''' </summary>
Public Class SerialTransferTests
    Implements IClassFixture(Of RadioFixture)
    Private ReadOnly Radio As RadioFixture
    Private ReadOnly F As Form1

    Public Sub New(ByVal radio As RadioFixture)
        Me.Radio = radio
        F = MainForm()
        F.RSR232_Exit()
        F.SerialPort1.PortName = radio.Port
        F.TextBox写频密码.Text = ""
    End Sub

    ''' <summary>
    ''' Plays the user while a job's modal dialog runs: presses Start once, closes message boxes
    ''' (counting them), and presses Cancel at CancelAt bytes or after 30 s (TimedOut).
    ''' </summary>
    Private Class User
        Implements IDisposable
        Public Boxes As Integer
        Public CancelAt As Integer = Integer.MaxValue
        Public TimedOut As Boolean
        Private Started As Boolean
        Private Cancelled As Boolean
        Private ReadOnly Deadline As Date = Now.AddSeconds(30)
        Private ReadOnly T As New Timer With {.Interval = 50}

        Public Sub New(Optional ByVal pressStart As Boolean = True)
            Started = Not pressStart
            AddHandler T.Tick, AddressOf Tick
            T.Start()
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
            Dim forms(Application.OpenForms.Count - 1) As Form
            CType(Application.OpenForms, System.Collections.ICollection).CopyTo(forms, 0)
            For Each w As Form In forms
                Dim start As Button = Nothing, cancel As Button = Nothing
                If w.GetType().Name.Contains("MessageBox") Then
                    Boxes += 1
                    w.Close()
                ElseIf TypeOf w Is 读频提示框 Then
                    start = CType(w, 读频提示框).Button1
                    cancel = CType(w, 读频提示框).Button2
                ElseIf TypeOf w Is 写频提示框 Then
                    start = CType(w, 写频提示框).Button1
                    cancel = CType(w, 写频提示框).Button2
                End If
                If start Is Nothing Then Continue For
                If Not Started Then
                    Started = True
                    start.PerformClick()
                ElseIf Not Cancelled And (publicva.JianDouValue >= CancelAt Or Now > Deadline) Then
                    Cancelled = True
                    TimedOut = Now > Deadline
                    cancel.PerformClick()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            T.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Runs one of Form1's private event handlers, as the click (or key) on its control does.
    ''' </summary>
    Private Sub Handler(ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Form1).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, {F, If(e, EventArgs.Empty)})
    End Sub

    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim deadline As Date = Now.AddSeconds(20)
        Do Until done() Or Now > deadline
            Application.DoEvents()
            System.Threading.Thread.Sleep(2)
        Loop
        Assert.True(done())
    End Sub

    ''' <summary>
    ''' The stand-in's blank radio: empty channels and password, zeroed options and calibration,
    ''' no priority channel, 400-475MHz, power values &amp;H80.
    ''' </summary>
    Private Shared Function Blank() As Byte()
        Dim m(&H40FF) As Byte
        For i As Integer = 0 To m.Length - 1
            m(i) = If(i >= 880 And i < 928 Or i >= 960 And i < 984 And i <> 966, 0, If(i >= 1008 And i <= 1016, &H80, &HFF))
        Next
        m(984) = 0 : m(985) = &H40 : m(986) = &H50 : m(987) = &H47
        Return m
    End Function

    Private Sub Seed(ByVal m() As Byte)
        File.WriteAllBytes(Radio.MemFile, m)
    End Sub

    Private Function Mem() As Byte()
        Return File.ReadAllBytes(Radio.MemFile)
    End Function

    Private Shared Function Part(ByVal m() As Byte, ByVal from As Integer, ByVal upTo As Integer) As Byte()
        Dim p(upTo - from) As Byte
        Array.Copy(m, from, p, 0, p.Length)
        Return p
    End Function

    ''' <summary>
    ''' Runs a read as the menu does, with Start pressed; returns how many message boxes it showed.
    ''' </summary>
    Private Function Read() As Integer
        Using u As New User
            Handler("读频RToolStripMenuItem_Click")
            Assert.False(u.TimedOut)
            Return u.Boxes
        End Using
    End Function

    <Fact>
    Public Sub Read_FillsTableAndOptionsFromTheRadio()
        Dim m() As Byte = Blank()
        ' Channel 1: 446.00625 MHz both ways, decode tone 67.0; squelch level 2; start code 123.
        Dim ch() As Byte = {&H25, &H6, &H60, &H44, &H25, &H6, &H60, &H44, &H70, &H6}
        Array.Copy(ch, 0, m, 16, ch.Length)
        m(961) = 2
        m(928) = 1 : m(929) = 2 : m(930) = 3
        Seed(m)
        F.TextBox发射开始码.Text = "9"
        Assert.Equal(0, Read())
        Assert.Equal(1016, publicva.JianDouValue)
        Assert.Equal(Part(m, 0, 1015), Part(publicva.Channel_Data_Byte, 0, 1015))
        Assert.Equal("446.00625", F.DataGridView1("Column接收频率", 0).Value)
        Assert.Equal("67.0", F.DataGridView1("Column亚音频解码", 0).Value)
        Assert.Equal("", F.DataGridView1("Column接收频率", 1).Value)
        Assert.Equal(2, F.ComboBox静噪等级.SelectedIndex)
        Assert.Equal("123", F.TextBox发射开始码.Text)
        Assert.Equal(0, F.ComboBox机型.SelectedIndex)

        ' A silent first port, then one that is gone, then the radio, whose squelch level byte is
        ' out of range: the search reaches the radio, and the bad byte is reported.
        m(961) = &HFF
        Seed(m)
        Dim ports As ComboBox = F.COMToolStripMenuItem.ComboBox
        ports.Items.Clear()
        ports.Items.AddRange({"/dev/ptmx", Radio.Port & "-gone", Radio.Port})
        ports.SelectedIndex = 0
        publicva.COM_SelectIndex = 0
        F.SerialPort1.PortName = "/dev/ptmx"
        Assert.Equal(1, Read())
        Assert.Equal(1016, publicva.JianDouValue)
        Assert.Equal(Radio.Port, F.SerialPort1.PortName)
        ' When the last port tried is gone, the search still ends with its message.
        ports.Items.Clear()
        ports.Items.Add(Radio.Port & "-gone")
        F.SerialPort1.PortName = "/dev/ptmx"
        Assert.Equal(1, Read())
        Assert.False(F.Timer1.Enabled)
        F.COMToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub Write_PutsTheScreenIntoTheRadio()
        Dim m() As Byte = Blank()
        m(1020) = &HAB
        Seed(m)
        F.DataGridView1("Column接收频率", 1).Value = "435.12500"
        F.DataGridView1("Column发射频率", 1).Value = "435.12500"
        Using u As New User
            Handler("写频WToolStripMenuItem_Click")
            Assert.False(u.TimedOut)
        End Using
        Assert.Equal(1016, publicva.JianDouValue)
        Assert.Equal(New Byte() {0, &H25, &H51, &H43}, Part(Mem(), 32, 35))
        Assert.Equal(Part(publicva.Channel_Data_Byte, 0, 1015), Part(Mem(), 0, 1015))
        Assert.Equal(&HAB, Mem()(1020))
    End Sub

    <Fact>
    Public Sub WholeWrite_F8_ReachesByte1032()
        Seed(Blank())
        publicva.Channel_Data_Byte(1030) = &H5A
        F.CheckBox整机快捷键.Checked = True
        ' F8 starts the write dialog's own timer, which presses Start.
        Using u As New User(False)
            Handler("Form1_KeyDown", New KeyEventArgs(Keys.F8))
            Assert.False(u.TimedOut)
        End Using
        Assert.Equal(1032, publicva.JianDouValue)
        Assert.Equal(Part(publicva.Channel_Data_Byte, 0, 1031), Part(Mem(), 0, 1031))
        Assert.Equal(&H5A, Mem()(1030))
    End Sub

    <Fact>
    Public Sub WrongPassword_EndsInTheTimeOutWithoutWriting()
        Dim m() As Byte = Blank()
        Array.Copy(New Byte() {&H31, &H32, &H33, &H34}, 0, m, &H4000, 4)
        Seed(m)
        F.TextBox写频密码.Text = "9999"
        Using u As New User
            Handler("写频WToolStripMenuItem_Click")
            Assert.Equal(1, u.Boxes)
            Assert.False(u.TimedOut)
        End Using
        Assert.False(F.Timer1.Enabled)
        Assert.Equal(m, Mem())
    End Sub

    <Fact>
    Public Sub PasswordChange_StoresTheNewOneAndCloses()
        Seed(Blank())
        F.TextBox写频新密码.Text = "5678"
        ' As on a fresh start, before any other job.
        publicva.UARTComString = Nothing
        Using u As New User
            Handler("Button修改_Click")
            Assert.False(u.TimedOut)
        End Using
        Assert.Equal(New Byte() {&H35, &H36, &H37, &H38, &HFF, &HFF, &HFF, &HFF}, Part(Mem(), &H4000, &H4007))
        Assert.Equal(Part(Blank(), 0, &H3FFF), Part(Mem(), 0, &H3FFF))
    End Sub

    <Fact>
    Public Sub ParameterReadAndWrite_Cover880To935_AndTheReadKeepsTheScreen()
        Dim m() As Byte = Blank()
        For i As Integer = 880 To 935
            m(i) = i - 879
        Next
        Seed(m)
        ' As at the start: nothing read yet. The screen holds a channel and a model range.
        Array.Clear(publicva.Channel_Data_Byte, 0, publicva.Channel_Data_Byte.Length)
        publicva.F_FreqRangChangMsg = True
        F.ComboBox机型.SelectedIndex = 2
        F.DataGridView1("Column接收频率", 0).Value = "435.12500"
        F.DataGridView1("Column发射频率", 0).Value = "435.12500"
        F.NumericUpDown_SQL1_49H_OPEN.Value = 50
        F.TextBox待机低压.Text = "99"
        Using u As New User
            Handler("Button参数读频_Click")
            Assert.False(u.TimedOut)
        End Using
        Assert.Equal(Part(m, 880, 935), Part(publicva.Channel_Data_Byte, 880, 935))
        Assert.Equal(1D, F.NumericUpDown_SQL1_49H_OPEN.Value)
        Assert.Equal("25", F.TextBox待机低压.Text)
        Assert.Equal("435.12500", F.DataGridView1("Column接收频率", 0).Value)
        Assert.Equal(2, F.ComboBox机型.SelectedIndex)
        ' The read left the range as it was, so the next change still asks, and No keeps the channel.
        Assert.Equal(1, Answering(DialogResult.No, Sub() F.ComboBox机型.SelectedIndex = 3))
        Assert.Equal("435.12500", F.DataGridView1("Column接收频率", 0).Value)
        Answering(DialogResult.Yes, Sub() F.ComboBox机型.SelectedIndex = 0)

        Seed(Blank())
        Using u As New User
            Handler("Button参数写频_Click")
            Assert.False(u.TimedOut)
        End Using
        Dim r() As Byte = Mem()
        Assert.Equal(Part(publicva.Channel_Data_Byte, 880, 935), Part(r, 880, 935))
        Assert.NotEqual(Part(Blank(), 880, 935), Part(r, 880, 935))
        Assert.Equal(Part(Blank(), 0, 879), Part(r, 0, 879))
        Assert.Equal(Part(Blank(), 936, &H40FF), Part(r, 936, &H40FF))
    End Sub

    <Fact>
    Public Sub PowerTuning_ValueReachesTheRadio()
        Seed(Blank())
        Handler("Button启动调试_Click")
        WaitFor(Function() publicva.RSR232Stact = 4 And Not publicva.F_PowMsg)
        Assert.Equal(&H80, F.NumericUpDownLP_MF.Value)
        F.NumericUpDownLP_MF.Value = 100
        ' The stand-in rewrites its file on every change; a read in between may find it short or
        ' fail, which counts as not yet.
        WaitFor(Function()
                    Try
                        Dim m() As Byte = Mem()
                        Return m.Length > 1012 AndAlso m(1012) = 100
                    Catch ex As IOException
                        Return False
                    End Try
                End Function)
        Handler("Button退出调试_Click")
        WaitFor(Function() Not F.Timer1.Enabled)
        Dim want() As Byte = Part(Blank(), 1008, 1016)
        want(4) = 100
        Assert.Equal(want, Part(Mem(), 1008, 1016))
    End Sub

    <Fact>
    Public Sub Cancel_EndsATransfer()
        Seed(Blank())
        Using u As New User With {.CancelAt = 200}
            Handler("读频RToolStripMenuItem_Click")
            Assert.False(u.TimedOut)
        End Using
        Assert.InRange(publicva.JianDouValue, 200, 1008)
        Assert.False(F.Timer1.Enabled)
        Assert.False(F.SerialPort1.IsOpen)
    End Sub
End Class

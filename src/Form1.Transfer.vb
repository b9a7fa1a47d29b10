' Drives the serial-port exchange with the radio and carries the form's language switching.
' Timer1_Tick runs once per tick. It first handles an exit request or a finished transfer, then a
' timeout that moves the search on to the next COM port, and otherwise polls RSR232_Receive and
' updates the progress dialogs. When a read finishes, the channel grid and the settings controls
' are filled from fixed offsets in Channel_Data_Byte. The language handlers save the current
' state, switch the UI culture and reload the state. The ApplyResouce overloads walk controls,
' tool strips and drop-down items so that resources are reapplied to each of them by name.
Imports System.ComponentModel
Imports System.Resources
Imports System.Globalization
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim MaxFreq As Double = 47500000.0
    Dim MinFreq As Double = 40000000.0
    ''' <summary>
    ''' Number of grid rows filled on a read; each channel takes 16 bytes of Channel_Data_Byte, so
    ''' channel J starts at J * 16 + C_CHAddress.
    ''' </summary>
    Dim CHANNELNUMBEL As Integer = 16
    Dim F_Freq As Boolean = True
    ''' <summary>
    ''' Single-bit masks for packed flag bytes. Masking a bit and shifting it down by its index
    ''' gives 0 or 1, which the read code uses directly as a combo box item index.
    ''' </summary>
    Dim Bit0 As Byte = 1
    Dim Bit1 As Byte = 2
    Dim Bit2 As Byte = 4
    Dim Bit3 As Byte = 8
    Dim Bit4 As Byte = 16
    Dim Bit5 As Byte = 32
    Dim Bit6 As Byte = 64
    Dim Bit7 As Byte = 128

    ''' <summary>
    ''' Has three exclusive stages, each ending with Exit Sub: handle an exit request or a completed
    ''' transfer, handle an expired countdown, or poll for received data. RSR232Time is decremented
    ''' first, so a value of 1 set anywhere reaches the timeout stage on the very next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Result As Double
        Dim Temp_16BytePos As Integer

        '-------------------------------------------------------------------------------------------------
        Temp_16BytePos = 0                                                                      ' S129
        '-------------------------------------------------------------------------------------------------
        RSR232Time -= 1
        Time_Count += 1
        ' Checked before the completion flag, so an exit request wins even when the transfer has
        ' just ended.
        If F_UARTExit = True Then
            Button启动调试.Enabled = True
            RSR232_OverTime_Exit()
            Exit Sub
        End If
        If F_RSR232_End = True Then
            Button启动调试.Enabled = True
            Select Case UARTComString
                Case "Read"
                    读频提示框.ProgressBar读频.Value = JianDouValue
                    读频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)
                    ' Raised only while the model combo box is set from the data just read.
                    F_FreqRangChangMsg = True
                    RSR232_OverTime_Exit()
                    Dim J As Integer
                    Dim RangeName(2) As String

                    ' The frequency range label is packed as decimal digits in the high and low
                    ' nibbles of bytes 984 to 987; the low nibble of the even bytes is not used.
                    ' For example, byte 985 = &H40 and byte 984 = &H00 give 4*100 + 0*10 + 0 =
                    ' 400, and byte 987 = &H47 with byte 986 = &H00 give 470, so the label is
                    ' "400-470MHz".
                    Temp_16BytePos = 984
                    Result = ((Channel_Data_Byte(Temp_16BytePos + 1) And &HF0) >> 4) * 100            'b57

                    Result += (Channel_Data_Byte(Temp_16BytePos + 1) And &HF) * 10                    'b56

                    Result += (Channel_Data_Byte(Temp_16BytePos + 0) And &HF0) >> 4                   'b55

                    RangeName(0) = CStr(Result)
                    RangeName(0) += "-"

                    Result = ((Channel_Data_Byte(Temp_16BytePos + 3) And &HF0) >> 4) * 100            'b54

                    Result += (Channel_Data_Byte(Temp_16BytePos + 3) And &HF) * 10                    'b53

                    Result += (Channel_Data_Byte(Temp_16BytePos + 2) And &HF0) >> 4                   'b52

                    RangeName(0) += CStr(Result)
                    RangeName(0) += "MHz"
                    ' The label must match a list item exactly. IndexOf returns -1 when nothing
                    ' matches, and setting SelectedIndex to -1 clears the selection.
                    ComboBox机型.SelectedIndex = ComboBox机型.Items.IndexOf(RangeName(0))
                    ' Cleared also when the range was already on screen and so raised no change.
                    F_FreqRangChangMsg = False

                    ' Within each 16-byte channel record, offset 0 holds receive, 4 transmit, 8
                    ' decode tone, 10 encode tone and 12 the flag byte. For J = 2, the flag byte
                    ' is Channel_Data_Byte(32 + C_CHAddress + 12).
                    For J = 0 To CHANNELNUMBEL - 1
                        DataGridView1("Column接收频率", J).Value = Channel_Freq(J * 16 + C_CHAddress)

                        DataGridView1("Column发射频率", J).Value = Channel_Freq(J * 16 + C_CHAddress + 4)
                        F_None = False
                        ' A channel counts as empty only when both the receive and transmit texts
                        ' are empty. It is then handed to Channel_Nop, and none of its other cells
                        ' are filled.
                        If "" = DataGridView1("Column接收频率", J).Value Then
                            If "" = DataGridView1("Column发射频率", J).Value Then
                                F_None = True
                            End If
                        End If
                        If F_None = True Then
                            Channel_Nop(J)
                        Else
                            DataGridView1("Column亚音频解码", J).Value = CTCSSConfig(CTCSS_DCS_Freq(J * 16 + C_CHAddress + 8))
                            DataGridView1("Column亚音频编码", J).Value = CTCSSConfig(CTCSS_DCS_Freq(J * 16 + C_CHAddress + 10))

                            ' Each flag bit picks item 0 when clear and item 1 when set, so every
                            ' one of these columns must list its cleared state first.
                            DataGridView1("Column繁忙禁发", J).Value = Me.Column繁忙禁发.Items(Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit0)
                            DataGridView1("Column宽窄带", J).Value = Me.Column宽窄带.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit2) >> 2)
                            DataGridView1("Column扫描添加", J).Value = Me.Column扫描添加.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit4) >> 4)
                            DataGridView1("Column扰频", J).Value = Me.Column扰频.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit5) >> 5)
                            DataGridView1("Column压扩", J).Value = Me.Column压扩.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit6) >> 6)
                            DataGridView1("ColumnDTMF", J).Value = Me.ColumnDTMF.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit7) >> 7)

                            ' Bit1 overrides bit3. For example, a flag byte of &H0A (bits 1 and 3)
                            ' gives item 2, &H08 gives item 1 and &H00 gives item 0.
                            If (Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit1) Then
                                DataGridView1("Column发射功率", J).Value = Me.Column发射功率.Items(2)
                            Else
                                DataGridView1("Column发射功率", J).Value = Me.Column发射功率.Items((Channel_Data_Byte(J * 16 + C_CHAddress + 12) And Bit3) >> 3)
                            End If
                            ' Not read from the data; every filled channel gets the first squelch
                            ' mode item.
                            DataGridView1("Column静噪模式", J).Value = Me.Column静噪模式.Items(0)
                        End If
                    Next

                    ' An exception in any assignment ends this block and is shown. Every field
                    ' after it keeps its previous value, and the loaded channel table is still shown.
                    Try

                        '********************************************************************************************************'
                        '收发频率

                        Temp_16BytePos = 880
                        ' Bytes 880 to 883 are single-byte values. NumericUpDown.Value throws when
                        ' a byte falls outside the control's Minimum to Maximum range, which ends
                        ' this Try block.
                        NumericUpDown_SQL1_49H_OPEN.Value = Channel_Data_Byte(Temp_16BytePos + 0)
                        NumericUpDown_SQL9_49H_OPEN.Value = Channel_Data_Byte(Temp_16BytePos + 1)

                        NumericUpDown_SQL1_49H_SHUT.Value = Channel_Data_Byte(Temp_16BytePos + 2)
                        NumericUpDown_SQL9_49H_SHUT.Value = Channel_Data_Byte(Temp_16BytePos + 3)

                        ' Two-byte values are stored high byte first. For example, &H01 at offset
                        ' 4 and &H2C at offset 5 give 1 * 256 + 44 = 300.
                        NumericUpDown_SQL1_NOISE_OPEN.Value = Channel_Data_Byte(Temp_16BytePos + 4) * 256 + Channel_Data_Byte(Temp_16BytePos + 5)
                        NumericUpDown_SQL9_NOISE_OPEN.Value = Channel_Data_Byte(Temp_16BytePos + 6) * 256 + Channel_Data_Byte(Temp_16BytePos + 7)

                        NumericUpDown_SQL1_NOISE_SHUT.Value = Channel_Data_Byte(Temp_16BytePos + 8) * 256 + Channel_Data_Byte(Temp_16BytePos + 9)
                        NumericUpDown_SQL9_NOISE_SHUT.Value = Channel_Data_Byte(Temp_16BytePos + 10) * 256 + Channel_Data_Byte(Temp_16BytePos + 11)

                        '校准开关机电压.
                        NumericUpDown_SQL1_49H_OPEN_N.Value = Channel_Data_Byte(Temp_16BytePos + 12)
                        ' Bytes 892 to 903 repeat the layout of 880 to 891 for the second set of
                        ' controls.
                        NumericUpDown_SQL9_49H_OPEN_N.Value = Channel_Data_Byte(Temp_16BytePos + 13)

                        NumericUpDown_SQL1_49H_SHUT_N.Value = Channel_Data_Byte(Temp_16BytePos + 14)
                        NumericUpDown_SQL9_49H_SHUT_N.Value = Channel_Data_Byte(Temp_16BytePos + 15)

                        NumericUpDown_SQL1_NOISE_OPEN_N.Value = Channel_Data_Byte(Temp_16BytePos + 16) * 256 + Channel_Data_Byte(Temp_16BytePos + 17)
                        NumericUpDown_SQL9_NOISE_OPEN_N.Value = Channel_Data_Byte(Temp_16BytePos + 18) * 256 + Channel_Data_Byte(Temp_16BytePos + 19)

                        NumericUpDown_SQL1_NOISE_SHUT_N.Value = Channel_Data_Byte(Temp_16BytePos + 20) * 256 + Channel_Data_Byte(Temp_16BytePos + 21)
                        NumericUpDown_SQL9_NOISE_SHUT_N.Value = Channel_Data_Byte(Temp_16BytePos + 22) * 256 + Channel_Data_Byte(Temp_16BytePos + 23)

                        ' Bytes 904 to 922 are shown as plain decimal text, one byte per box.
                        TextBox待机低压.Text = Channel_Data_Byte(Temp_16BytePos + 24)
                        TextBox待机1级.Text = Channel_Data_Byte(Temp_16BytePos + 25)
                        TextBox待机2级.Text = Channel_Data_Byte(Temp_16BytePos + 26)
                        TextBox发射低压.Text = Channel_Data_Byte(Temp_16BytePos + 27)
                        TextBox发射1级.Text = Channel_Data_Byte(Temp_16BytePos + 28)
                        TextBox发射2级.Text = Channel_Data_Byte(Temp_16BytePos + 29)
                        TextBox发射最高电压.Text = Channel_Data_Byte(Temp_16BytePos + 30)
                        TextBox晶体偏差.Text = Channel_Data_Byte(Temp_16BytePos + 31)
                        TextBox低频率高功率.Text = Channel_Data_Byte(Temp_16BytePos + 32)
                        TextBox中频率高功率.Text = Channel_Data_Byte(Temp_16BytePos + 33)
                        TextBox高频率高功率.Text = Channel_Data_Byte(Temp_16BytePos + 34)
                        TextBox低频率低功率.Text = Channel_Data_Byte(Temp_16BytePos + 35)
                        TextBox中频率低功率.Text = Channel_Data_Byte(Temp_16BytePos + 36)
                        TextBox高频率低功率.Text = Channel_Data_Byte(Temp_16BytePos + 37)
                        TextBox低频率中功率.Text = Channel_Data_Byte(Temp_16BytePos + 38)
                        TextBox中频率中功率.Text = Channel_Data_Byte(Temp_16BytePos + 39)
                        TextBox高频率中功率.Text = Channel_Data_Byte(Temp_16BytePos + 40)
                        TextBox调试VOX等级1级.Text = Channel_Data_Byte(Temp_16BytePos + 41)
                        TextBox调试VOX等级9级.Text = Channel_Data_Byte(Temp_16BytePos + 42)

                        '********************************************************************************************************'
                        'DTMF
                        '发射DTMF
                        Temp_16BytePos = 928
                        ' The start code comes from offset 928 and the end code, further down,
                        ' from offset 992, with the same length argument for both.
                        TextBox发射开始码.Text = Get_DTMF(Temp_16BytePos, 15)

                        '********************************************************************************************************'
                        '子功能
                        Temp_16BytePos = 960
                        ' Byte 960 is packed: bit0 and bit1 are on/off flags, bits 2-3 and bits
                        ' 4-5 are two-bit indexes (0 to 3), and bit6 is a one-bit index. For
                        ' example, &H2D gives key tone on, power save off, voice index 3, PTT ID
                        ' index 2 and scan resume index 0.
                        CheckBox按键音.Checked = (Channel_Data_Byte(Temp_16BytePos) And Bit0)
                        CheckBox省电.Checked = (Channel_Data_Byte(Temp_16BytePos) And Bit1)
                        ComboBox语音报号.SelectedIndex = (Channel_Data_Byte(Temp_16BytePos) And (Bit2 Or Bit3)) >> 2
                        ComboBoxPTT_ID_MODE.SelectedIndex = (Channel_Data_Byte(Temp_16BytePos) And (Bit4 Or Bit5)) >> 4
                        ComboBox扫描恢复.SelectedIndex = (Channel_Data_Byte(Temp_16BytePos) And Bit6) >> 6

                        ComboBox静噪等级.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 1)
                        ComboBox侧键1短按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 2)
                        ComboBox超时禁发.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 3)

                        ' The stored value is one above the list index, so 1 selects item 0. A
                        ' stored 0 gives -1, which clears the selection.
                        ComboBox声控增益.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 4) - 1
                        ComboBox侧键2短按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 5)
                        ' &HFF means no priority channel and maps to item 0. Any other value n
                        ' maps to item n + 1, which keeps item 0 reserved.
                        If (Channel_Data_Byte(Temp_16BytePos + 6) = &HFF) Then
                            ComboBox优先信道.SelectedIndex = 0
                        Else
                            ComboBox优先信道.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 6) + 1
                        End If
                        ComboBox声控延时时间.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 7)

                        ' Long-press and side-key 3 settings sit in bytes 968 to 971.
                        Temp_16BytePos = 968
                        ComboBox侧键1长按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 0)
                        ComboBox侧键2长按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 1)
                        ComboBox侧键3短按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 2)
                        ComboBox侧键3长按.SelectedIndex = Channel_Data_Byte(Temp_16BytePos + 3)

                        Temp_16BytePos = 992
                        TextBox发射结束码.Text = Get_DTMF(Temp_16BytePos, 15)

                    Catch ex As Exception
                        ' Only the message is shown. Nothing is rolled back, and the transfer has
                        ' already been ended above.
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, publicva.Type)
                    End Try
                Case "Write"
                    写频提示框.ProgressBar写频.Value = JianDouValue
                    写频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)
                    ' Sends command byte &H62 to the radio before the link is shut down, as the
                    ' timeout path also does when the port is still open.
                    RSR232_SendCom(&H62)
                    RSR232_OverTime_Exit()
            End Select
            Exit Sub
        End If

        ' Reached when no stage has reloaded the countdown in time.
        If RSR232Time = 0 Then                                              'RSR232Time ，定时器， 一定时间没有STACT，是RSR232TimeMAx*100ms
            ' Counts expirations. Once this passes the number of listed ports, the timer stops and
            ' the user is told that the transfer was interrupted.
            COM_Count += 1
            If COM_Count > COMToolStripMenuItem.ComboBox.Items.Count Then   'COM_Count，ComboBox的Count计数，循环计数
                Timer1.Enabled = False
                Select Case Language
                    Case "en"
                        MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation, publicva.Type)
                    Case "zh-CHS"
                        MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation, publicva.Type)
                    Case "zh-CHT"
                        MsgBox("傳輸中斷請檢測線路連接後重試!!!", MsgBoxStyle.Exclamation, publicva.Type)
                End Select
                If SerialPort1.IsOpen Then RSR232_SendCom(&H62) 'b后是a
                RSR232_OverTime_Exit()
                Exit Sub
            End If
            ' In state 0 the handshake has not been answered, so the search moves to the next
            ' port. In any other state two more ticks are allowed, and each later expiry still
            ' adds to COM_Count toward the same limit.
            Select Case RSR232Stact
                Case 0
                    If SerialPort1.IsOpen = True Then
                        System.Threading.Thread.Sleep(500)
                        Application.DoEvents()                              '串口是开着的话，关掉
                        SerialPort1.Close()
                    End If

                    ' The index wraps around. For example, with three ports the sequence is 1, 2,
                    ' 0, 1, and so on.
                    COM_SelectIndex = COM_SelectIndex + 1                   'COM_SelectIndex，COM端口号，默认1，递增

                    '端口号和名称.
                    If COM_SelectIndex >= COMToolStripMenuItem.ComboBox.Items.Count Then    '端口循环
                        COM_SelectIndex = 0
                    End If
                    COMToolStripMenuItem.ComboBox.SelectedIndex = COM_SelectIndex
                    ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
                    SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text

                    '定时器 和  通信状态.
                    RSR232Time = RSR232_DELAY
                    ' A port that cannot be opened is passed over: the next tick expires and the
                    ' search goes on with the next port.
                    Try
                        SerialPort1.Open()
                    Catch ex As Exception
                        RSR232Time = 1
                        Exit Sub
                    End Try
                    ' The receive flag and state are reset before the first frame goes out, so a
                    ' reply from the new port starts from state 0.
                    F_UART_RX_Stact0 = False
                    RSR232Stact = 0
                    rsr232_Send_Fist()
                Case Else
                    RSR232Time = 2
            End Select
            Exit Sub
        End If

        ' Runs on every tick that neither finishes nor times out; this is where RSR232Stact and
        ' JianDouValue advance.
        RSR232_Receive()
        Select Case RSR232Stact
            Case 0

                ' While still in state 0, the first frame is resent every 128 ticks unless
                ' F_UART_RX_Stact0 shows that a reply has begun.
                If Time_Count >= 128 Then
                    Time_Count = 0
                    If F_UART_RX_Stact0 = True Then
                        Exit Sub
                    End If
                    rsr232_Send_Fist()
                End If
            Case Else
                Select Case UARTComString
                    Case "Read"
                        读频提示框.ProgressBar读频.Value = JianDouValue
                        读频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)
                    Case "Write"
                        写频提示框.ProgressBar写频.Value = JianDouValue
                        写频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)
                    Case "PowDebug"
                        Select Case RSR232Stact
                            ' In state 4 the countdown is reloaded on every tick, so an open debug
                            ' session never times out. F_PowMsg lets the nine power bytes at 1008
                            ' to 1016 load into the controls only once; they are grouped as high,
                            ' low and mid power, each by low, mid and high frequency.
                            Case 4
                                RSR232Time = RSR232_DELAY
                                If F_PowMsg = True Then
                                    Label72.ForeColor = Color.Red
                                    Button启动调试.Enabled = False
                                    Button退出调试.Enabled = True

                                    Temp_16BytePos = 1008

                                    NumericUpDownHP_LF.Value = Channel_Data_Byte(Temp_16BytePos + 0)
                                    NumericUpDownHP_MF.Value = Channel_Data_Byte(Temp_16BytePos + 1)
                                    NumericUpDownHP_HF.Value = Channel_Data_Byte(Temp_16BytePos + 2)

                                    NumericUpDownLP_LF.Value = Channel_Data_Byte(Temp_16BytePos + 3)
                                    NumericUpDownLP_MF.Value = Channel_Data_Byte(Temp_16BytePos + 4)
                                    NumericUpDownLP_HF.Value = Channel_Data_Byte(Temp_16BytePos + 5)

                                    NumericUpDownMP_LF.Value = Channel_Data_Byte(Temp_16BytePos + 6)
                                    NumericUpDownMP_MF.Value = Channel_Data_Byte(Temp_16BytePos + 7)
                                    NumericUpDownMP_HF.Value = Channel_Data_Byte(Temp_16BytePos + 8)

                                    F_PowMsg = False
                                End If
                        End Select
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' （通过委托）关闭对话框,子线程调用的close 
    ''' </summary>    
    ''' <param name="name">对话框名称</param>    
    Delegate Sub DelegateForm(ByVal name As String)
    ''' <summary>
    ''' Invoke runs CloseForm on the thread that owns this form and blocks the caller until it
    ''' returns, so a worker thread can close the dialogs through this method.
    ''' </summary>
    Public Sub FormClose(ByVal name As String)
        Invoke(New DelegateForm(AddressOf CloseForm), name)
    End Sub

    ''' <summary>    
    ''' 关闭窗体(同样可以修改其它控件文本属性)    
    ''' </summary>    
    ''' <param name="name">对话框名称</param>    
    Public Sub CloseForm(ByVal name As String)
        ' Any other name does nothing. Button1 is re-enabled and the progress bar reset to 0
        ' before each dialog closes.
        Select Case name
            Case "读频提示框"
                读频提示框.Button1.Enabled = True
                读频提示框.ProgressBar读频.Value = 0
                读频提示框.Close()
            Case "写频提示框"
                写频提示框.Button1.Enabled = True
                写频提示框.ProgressBar写频.Value = 0
                写频提示框.Close()
        End Select
    End Sub

    ''' <summary>    
    ''' 窗体构造函数
    ''' </summary>    
    Public Sub New()
        ' The culture must be set before InitializeComponent, because the designer code loads
        ' localized resources for CurrentUICulture.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(publicva.Language)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' EndEdit commits any cell still being edited before WriteLine_Text saves the table. Only
    ''' after that is the new language applied and the table read back. The three language handlers
    ''' differ only in the culture name.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("zh-CHS")
        publicva.Language = Thread.CurrentThread.CurrentUICulture.ToString
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("zh-CHS")
        ReadLine_Text("信道表")
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        publicva.Language = Thread.CurrentThread.CurrentUICulture.ToString
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("en")
        ReadLine_Text("信道表")
    End Sub

    Private Sub ToolStripLabel繁_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel繁.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("zh-CHT")
        publicva.Language = Thread.CurrentThread.CurrentUICulture.ToString
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("zh-CHT")
        ReadLine_Text("信道表")
    End Sub

    ''' <summary>
    ''' Handling this event, even with an empty body, stops DataGridView from showing its default
    ''' error dialog for cell values that cannot be shown or parsed.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        '异常信息
    End Sub

    ''' <summary>
    ''' Works depth first: each child gets its resources by Name and is then recursed into. Combo
    ''' box items are read from keys "Name.Items" for index 0 and "Name.Items1", "Name.Items2" and
    ''' so on after that, and the item count never changes.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal control As Control, ByVal res As ComponentResourceManager)
        Dim index As Integer = 0
        Dim count As Integer
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)
            ApplyResouce(c, res)
            ' IsSubclassOf is false for the exact ToolStrip type. So MenuStrip or StatusStrip also
            ' go through the item overload, which reaches drop-down items. A plain ToolStrip gets
            ' only its top-level items, from the TypeOf check below.
            If (c.GetType.IsSubclassOf(GetType(ToolStrip))) Then
                ApplyResouce(CType(c, ToolStrip), res)
            End If

            If TypeOf c Is ComboBox Then
                count = CType(c, ComboBox).Items.Count - 1
                For index = 0 To count
                    If index <> 0 Then
                        CType(c, ComboBox).Items(index) = res.GetString(c.Name & ".Items" & CStr(index))
                    Else
                        CType(c, ComboBox).Items(index) = res.GetString(c.Name & ".Items")
                    End If

                Next
            End If

            ' Grid columns are not in Controls, so each one is applied separately by its Name.
            If TypeOf c Is DataGridView Then

                count = CType(c, DataGridView).Columns.Count - 1
                For index = 0 To count
                    res.ApplyResources(CType(c, DataGridView).Columns(index), CType(c, DataGridView).Columns(index).Name)
                Next
            End If

            If TypeOf c Is ToolStrip Then

                count = CType(c, ToolStrip).Items.Count - 1
                For index = 0 To count
                    res.ApplyResources(CType(c, ToolStrip).Items(index), CType(c, ToolStrip).Items(index).Name)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hands every top-level item to the ToolStripItem overload, which recurses into its
    ''' drop-downs.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)
            Next
        End If
    End Sub

    ''' <summary>
    ''' ToolStripDropDownItem cannot be instantiated itself, so the subclass test matches every menu
    ''' or drop-down item. Nested menus are therefore covered at any depth.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        If (item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem))) Then
            Dim dropitme As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)
            If dropitme.DropDownItems.Count > 0 Then
                For Each subItem As ToolStripItem In dropitme.DropDownItems
                    ApplyResouce(subItem, resources)
                Next
            End If
        End If
    End Sub
End Class

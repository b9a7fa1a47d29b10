' Handles Form1's channel grid, DTMF grid, serial-port picker, load-time defaults and closing
' animation. Form1_Load sizes both grids, resets the option controls through Type_Option_Reset,
' fills the port list through GetSerialPortNames and applies the saved language by calling one of
' the language click handlers. In DataGridView1, Cells_KeyPress (attached in
' EditingControlShowing) filters keys. CellEndEdit then calls Input_Freq_culi to snap a typed
' frequency to a 500 or 625 step in scaled units, and uses the shared flag F_Freq that it sets to
' choose between Channel_Reset and Channel_CLR. The handlers find the edited cell through
' CurrentCell rather than the event arguments, so they rely on the current cell still being the
' one just edited.
Imports System.IO.Ports
Imports System.Resources
Imports System.Threading.Thread


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collapses the window before it closes by repeatedly shrinking Me.Region and repainting. The
    ''' first loop runs five frames (per = 1, 0.75, 0.5, 0.25, 0), narrowing a full-width band
    ''' toward the vertical middle. The second runs 29 frames (per falls by 0.035 from 1 to 0.02),
    ''' narrowing that band horizontally toward the centre.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim per As Double
        Dim M_Size As Size = Me.Size
        per = 1
        Do
            ' DoEvents lets pending messages be processed between frames, since the loop otherwise
            ' holds the UI thread for the whole animation.
            Application.DoEvents()
            ' The top edge is Height*(1-per)/2, so the band stays centred vertically: with a
            ' height of 400 and per = 0.5 it spans y = 100 to 300.
            Me.Region = New Region(New Rectangle(New Point(0, M_Size.Height * (1 - per) / 2), New Size(M_Size.Width, M_Size.Height * per)))
            Me.Refresh()
            per -= 0.25
        Loop Until per < 0
        per = 1
        Do
            Application.DoEvents()
            ' The x offset Width*(1-per)/2 keeps the band centred horizontally. Its height is only
            ' Height*(1-per)*0.01/2, e.g. 400*0.98*0.01/2 = 1.96 pixels at per = 0.02.
            Me.Region = New Region(New Rectangle(New Point(M_Size.Width * (1 - per) / 2, M_Size.Height / 2 - M_Size.Height * (1 - per) * 0.01 / 2 / 2), New Size(M_Size.Width * per, M_Size.Height * (1 - per) * 0.01 / 2)))
            Me.Refresh()
            per -= 0.035
        Loop Until per < 0
        ' The last frame leaves a spot 2% of the width by 2% of the height at the centre.
        Me.Region = New Region(New Rectangle(New Point(M_Size.Width / 2 - M_Size.Width * 0.02 / 2, M_Size.Height / 2 - M_Size.Height * 0.02 / 2), New Size(M_Size.Width * 0.02, M_Size.Height * 0.02)))
        Me.Refresh()
        ' Leaving Cancel False lets the close go ahead once the animation has finished.
        e.Cancel = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DataGridView2 gets 16 rows, which the 0-to-15 loop in Type_Option_Reset relies on.
        Me.DataGridView1.RowCount = CHANNELNUMBEL
        Me.DataGridView2.RowCount = 16
        '设置两个进度条的大小
        读频提示框.ProgressBar读频.Maximum = 1024
        写频提示框.ProgressBar写频.Maximum = 1024
        '初始显示设备类型为th-9000
        ComboBox机型.SelectedIndex = 0
        ' The change handler is called directly after setting the index, so its setup also runs on
        ' load.
        ComboBox机型_SelectedIndexChanged(sender, e)
        ' Setting Parent to Nothing takes these tab pages out of their tab control, hiding them.
        TabPage3.Parent = Nothing
        TabPage5.Parent = Nothing
        TabPage6.Parent = Nothing
        Type_Option_Reset()
        GetSerialPortNames()
        ' GetSerialPortNames always leaves at least one entry (it adds "COM1" to an empty list),
        ' so index 0 is always valid here.
        COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        publicva.COM_Count = 0
        publicva.COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
        ' The PortName setter throws on names it rejects (for example one not starting with
        ' "COM"); the catch falls back to "COM1" while the status label below still shows the
        ' combo text.
        Try
            SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        Catch ex As Exception
            SerialPort1.PortName = "COM1"
        End Try
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        ' If reading the "语言" setting throws, WriteLine_Text is called with the same key, and the
        ' switch below then uses whatever publicva.Language holds.
        Try
            ReadLine_Text("语言")
        Catch ex As Exception '语言设置
            Call WriteLine_Text("语言")
        End Try
        '语言显示
        Select Case publicva.Language
            Case "zh-CHS"
                ToolStripLabel1_Click(sender, e)
            Case "en"
                ToolStripLabel2_Click(sender, e)
            Case "zh-CHT"
                ToolStripLabel繁_Click(sender, e)
            ' Any unrecognised language value is reset to "zh-CHS" before that language's handler
            ' runs.
            Case Else
                publicva.Language = "zh-CHS"
                ToolStripLabel1_Click(sender, e)
        End Select
    End Sub



    '把频率数据计算成存储数据,且保证为5K的倍数
    Sub Input_Freq_culi(ByVal Rx_or_Tx_freq As String)
        Dim i As Integer
        Dim Str1 As String
        Dim Freq_current As Double
        Dim Freq_D As Integer
        Dim Y1 As Integer
        Dim Y3 As Integer
        Dim N_625 As Integer
        Dim N_500 As Integer
        ' Works on the current row of DataGridView1 and the column named by Rx_or_Tx_freq. It sets
        ' F_Freq True only when the value parses and falls within MinFreq..MaxFreq; on any failure
        ' it blanks the cell and shows a message. The value is scaled by 100000 to an integer and
        ' snapped to the nearer of the closest multiple of 625 and the closest multiple of 500.
        i = Me.DataGridView1.CurrentCell.RowIndex
        Try
            Str1 = Me.DataGridView1.Item(Rx_or_Tx_freq, i).Value '如果输入的边缘的数不是5或6.25的倍数,就弹出对话框指导操作,并清空数据
            Freq_current = CDbl(Str1)
            Str1 = String.Format("{0:000.00000}", Freq_current)
            ' Formatting to five decimals and multiplying by 100000 yields an integer, e.g.
            ' "146.52" becomes 14652000. Non-numeric text makes CDbl throw, and an entry above
            ' about 21474 overflows Integer; both land in the catch.
            Freq_D = CDbl(Str1) * 100000
        Catch ex As Exception
            Select Case publicva.Language
                Case "en"
                    MsgBox("Input data format is wrong", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("输入的数据格式不对", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("输入的数据格式不对", MsgBoxStyle.Exclamation, publicva.Type)
            End Select
            F_Freq = False
            Me.DataGridView1.Item(Rx_or_Tx_freq, i).Value = ""
            Exit Sub '发生异常.则停止计算
        End Try
        F_Freq = True
        Y1 = Freq_D Mod 500
        Y3 = Freq_D Mod 625
        '判断范围中错误,弹出对话框说明
        If MaxFreq >= Freq_D And Freq_D >= MinFreq Then
            ' Assigning the Double quotient to an Integer rounds it to the nearest whole number
            ' (ties to even), so 14650310 / 625 = 23440.496 becomes 23440, giving 14650000.
            N_625 = Freq_D / 625
            If Y3 > 1250 Then
                N_625 = N_625 + 1
            End If
            N_625 = N_625 * 625
            ' Likewise 14650310 / 500 = 29300.62 rounds to 29301, giving 14650500.
            N_500 = Freq_D / 500 '将其赋值为500的倍数   频率是用1以下的数表示小数点后几位
            If Y1 > 1000 Then
                N_500 = N_500 + 1
            End If
            N_500 = N_500 * 500
            ' The closer candidate wins, and a tie keeps the 625 multiple. In the example the
            ' distances are 310 and 190, so 14650500 is kept and the cell shows "146.50500".
            If Math.Abs(N_625 - Freq_D) > Math.Abs(N_500 - Freq_D) Then '距离顺当的那个,保留为边缘数
                Freq_D = N_500
            Else
                Freq_D = N_625
            End If
            Me.DataGridView1.Item(Rx_or_Tx_freq, i).Value = String.Format("{0:000.00000}", Freq_D / 100000)
        Else
            Select Case publicva.Language
                Case "en"
                    MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum!!!", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("請在接收頻率和發射頻率框中輸入5K和6.25K的倍數,並在最大值和最小值之間", MsgBoxStyle.Exclamation, publicva.Type)
            End Select
            F_Freq = False
            Me.DataGridView1.Item(Rx_or_Tx_freq, i).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Restores the option controls and DataGridView2 to fixed default selections. Each
    ''' SelectedIndex assumes its combo box already holds enough items. Because everything sits in
    ''' one Try with an empty Catch, the first failing assignment silently skips all that follow it.
    ''' </summary>
    Sub Type_Option_Reset()
        Dim i As Integer
        Try
            Me.TextBox发射开始码.Text = ""
            Me.CheckBox按键音.Checked = True
            Me.CheckBox省电.Checked = True
            Me.ComboBox语音报号.SelectedIndex = 1
            Me.ComboBoxPTT_ID_MODE.SelectedIndex = 0 'pttid模式选择
            Me.ComboBox扫描恢复.SelectedIndex = 0
            Me.ComboBox静噪等级.SelectedIndex = 5
            Me.ComboBox侧键1短按.SelectedIndex = 1
            Me.ComboBox超时禁发.SelectedIndex = 2
            Me.ComboBox声控增益.SelectedIndex = 0
            Me.ComboBox侧键2短按.SelectedIndex = 3
            Me.ComboBox优先信道.SelectedIndex = 0
            Me.ComboBox声控延时时间.SelectedIndex = 1
            Me.ComboBox侧键1长按.SelectedIndex = 0
            Me.ComboBox侧键2长按.SelectedIndex = 0
            Me.ComboBox机型.SelectedIndex = 0
            Me.TextBox发射结束码.Text = ""
            Me.ComboBox侧键3短按.SelectedIndex = 0
            Me.ComboBox侧键3长按.SelectedIndex = 0
            Me.CheckBox声控开关.Checked = False
            Me.ComboBox尾音消除.SelectedIndex = 2
            Me.ComboBox紧急呼叫开关.SelectedIndex = 0
            Me.ComboBox自动联系身份.SelectedIndex = 0
            Me.CheckBox拒绝紧急报警.Checked = False
            Me.CheckBox开机提示音.Checked = True
            Me.CheckBox1750.Checked = False
            Me.ComboBox1750信令.SelectedIndex = 0
            Me.CheckBox耳语.Checked = True
            Me.ComboBox主机发码间隔.SelectedIndex = 0
            Me.ComboBox从机超时时间.SelectedIndex = 0
            Me.ComboBox从机报警间隔.SelectedIndex = 0
            Me.CheckBox侧音.Checked = True
            Me.ComboBox双音码延时时间.SelectedIndex = 0
            Me.ComboBox双音码静音时间.SelectedIndex = 0
            Me.ComboBox首位码延时时间.SelectedIndex = 0
            Me.ComboBox预载波时间.SelectedIndex = 0
            Me.ComboBox特殊码延时.SelectedIndex = 0
            Me.ComboBoxPTTID.SelectedIndex = 0
            Me.ComboBox组码.SelectedIndex = 0
            Me.ComboBox自动复位时间.SelectedIndex = 0
            Me.CheckBox发送ANI.Checked = False
            Me.ComboBoxDTMF工作状态.SelectedIndex = 0
            ' Blanks both DataGridView2 columns for rows 0 to 15, matching the 16 rows set on
            ' load.
            For i = 0 To 15
                Me.DataGridView2.Item("Column别名", i).Value = ""
                Me.DataGridView2.Item("ColumnDTMF码", i).Value = ""
            Next
            Me.TextBox激活.Text = ""
            Me.TextBox遥毙.Text = ""
            Me.TextBox遥晕.Text = ""
            Me.TextBoxPTTID码.Text = ""
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Gives the current row its default settings: the transmit frequency is copied from receive,
    ''' and each option column is set to a fixed item index (0, 1 or 2) of its own list. Each list
    ''' therefore needs at least that many entries. Column信道 is left unchanged.
    ''' </summary>
    Sub Channel_Reset()
        Dim Ch_row As Integer
        Ch_row = Me.DataGridView1.CurrentCell.RowIndex
        Me.DataGridView1.Item("Column发射频率", Ch_row).Value = Me.DataGridView1.Item("Column接收频率", Ch_row).Value
        Me.DataGridView1.Item("Column亚音频解码", Ch_row).Value = Me.Column亚音频解码.Items.Item(0)
        Me.DataGridView1.Item("Column亚音频编码", Ch_row).Value = Me.Column亚音频编码.Items.Item(0)
        Me.DataGridView1.Item("Column繁忙禁发", Ch_row).Value = Me.Column繁忙禁发.Items.Item(1)
        Me.DataGridView1.Item("Column宽窄带", Ch_row).Value = Me.Column宽窄带.Items.Item(1)
        Me.DataGridView1.Item("Column发射功率", Ch_row).Value = Me.Column发射功率.Items.Item(2)
        Me.DataGridView1.Item("Column扫描添加", Ch_row).Value = Me.Column扫描添加.Items.Item(1)
        Me.DataGridView1.Item("Column扰频", Ch_row).Value = Me.Column扰频.Items.Item(1)
        Me.DataGridView1.Item("Column压扩", Ch_row).Value = Me.Column压扩.Items.Item(1)
        Me.DataGridView1.Item("ColumnDTMF", Ch_row).Value = Me.ColumnDTMF.Items.Item(1)
        Me.DataGridView1.Item("Column静噪模式", Ch_row).Value = Me.Column静噪模式.Items.Item(0)
    End Sub

    ''' <summary>
    ''' Blanks the row holding the current cell through Channel_Nop.
    ''' </summary>
    Sub Channel_CLR()
        Dim Ch_No As Integer
        Ch_No = Me.DataGridView1.CurrentCell.RowIndex
        Call Channel_Nop(Ch_No)
    End Sub

    ''' <summary>
    ''' Writes "" into every channel column of row Ch_No except Column信道, which CellEndEdit sets
    ''' separately.
    ''' </summary>
    Sub Channel_Nop(ByVal Ch_No As Integer)
        Me.DataGridView1.Item("Column接收频率", Ch_No).Value = ""
        Me.DataGridView1.Item("Column发射频率", Ch_No).Value = ""
        Me.DataGridView1.Item("Column亚音频解码", Ch_No).Value = ""
        Me.DataGridView1.Item("Column亚音频编码", Ch_No).Value = ""
        Me.DataGridView1.Item("Column繁忙禁发", Ch_No).Value = ""
        Me.DataGridView1.Item("Column宽窄带", Ch_No).Value = ""
        Me.DataGridView1.Item("Column发射功率", Ch_No).Value = ""
        Me.DataGridView1.Item("Column扫描添加", Ch_No).Value = ""
        Me.DataGridView1.Item("Column扰频", Ch_No).Value = ""
        Me.DataGridView1.Item("Column压扩", Ch_No).Value = ""
        Me.DataGridView1.Item("ColumnDTMF", Ch_No).Value = ""
        Me.DataGridView1.Item("Column静噪模式", Ch_No).Value = ""
    End Sub

    ''' <summary>
    ''' Reacts to a finished edit in DataGridView1. An empty receive frequency clears the whole row
    ''' and stops, whatever column was edited; a Nothing value also counts as empty, since VB string
    ''' comparison treats it as "". Column 0 validates receive, column 1 validates transmit, and
    ''' column 2 derives squelch, encode and signalling from the decode tone.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim i As Integer
        Dim Ch As Integer
        Dim c As Integer
        Dim Str1 As String
        i = Me.DataGridView1.CurrentCell.RowIndex
        c = Me.DataGridView1.CurrentCell.ColumnIndex
        Str1 = Me.DataGridView1.Item("Column接收频率", i).Value
        '将动作和一致的放到一起即可,不同的if来完成
        '如果接收频率为空.则将一个通道频率设置为0.0.处理程序不再执行后面的动作
        If "" = Str1 Then
            Channel_CLR()
            Exit Sub
        End If
        Select Case c
            Case 0
                '将接收频率  转换为5K的正数倍
                Call Input_Freq_culi("Column接收频率")
                '发射频率如果为空,则发射和频率一样,并将发射频率转换为5K的倍数.检查有效性
                Str1 = Me.DataGridView1.Item("Column发射频率", i).Value
                ' A valid receive with an empty transmit gets Channel_Reset's defaults. An invalid
                ' receive clears the row in both branches, since Input_Freq_culi has already
                ' blanked the receive cell.
                If "" = Str1 Then
                    If F_Freq Then
                        Call Channel_Reset()
                    Else
                        Channel_CLR()
                    End If
                Else
                    '频率有效即可
                    If (F_Freq) Then
                    Else
                        Call Channel_CLR()
                    End If
                End If
                '频率有效,就从信道数组中取一下数据,并反向表示到数组中
                If (F_Freq) Then
                    ' The snapped receive text is compared with publicva.ChannelFreqTbl at indices
                    ' 0 to 12. A match at Ch picks item Ch + 1 of Column信道; no match picks item 0.
                    For Ch = 0 To 12
                        If (Me.DataGridView1.Item("Column接收频率", i).Value = publicva.ChannelFreqTbl(Ch)) Then
                            Me.DataGridView1.Item("Column信道", i).Value = Me.Column信道.Items.Item(Ch + 1)
                            Exit Sub
                        End If
                    Next
                    Me.DataGridView1.Item("Column信道", i).Value = Me.Column信道.Items.Item(0)
                Else
                    Me.DataGridView1.Item("Column信道", i).Value = Me.Column信道.Items.Item(0)
                End If
            Case 1
                Call Input_Freq_culi("Column发射频率")
            Case 2
                ' Decode item 0 selects squelch item 0; any other decode value selects squelch
                ' item 2.
                If (Me.Column亚音频解码.Items.Item(0) = Me.DataGridView1.Item("Column亚音频解码", i).Value) Then
                    Me.DataGridView1.Item("Column静噪模式", i).Value = Me.Column静噪模式.Items.Item(0)
                Else
                    Me.DataGridView1.Item("Column静噪模式", i).Value = Me.Column静噪模式.Items.Item(2)
                End If
                ' While encode is still item 0 it takes the decode value; an encode already set is
                ' kept.
                If (Me.Column亚音频编码.Items.Item(0) = Me.DataGridView1.Item("Column亚音频编码", i).Value) Then
                    Me.DataGridView1.Item("Column亚音频编码", i).Value = Me.DataGridView1.Item("Column亚音频解码", i).Value
                End If

                If Me.Column亚音频解码.Items.Item(0) <> Me.DataGridView1.Item("Column亚音频解码", i).Value Then
                    ' The decode text is compared with publicva.CTCSSTBL at indices 0 to 37,
                    ' formatted with one decimal. The first match picks Column信令 item Ch + 1; with
                    ' no match Column信令 keeps its value.
                    For Ch = 0 To 37
                        If (Me.DataGridView1.Item("Column亚音频解码", i).Value = String.Format("{0:###.0}", publicva.CTCSSTBL(Ch))) Then
                            Me.DataGridView1.Item("Column信令", i).Value = Me.Column信令.Items.Item(Ch + 1)
                            Exit For
                        End If
                    Next
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Clicking any cell of a row without a receive frequency moves to column 0 and opens it for
    ''' editing, so receive must be entered first. Convert.ToString turns a Nothing value into "".
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        i = Me.DataGridView1.CurrentCell.RowIndex
        '如果接收频率为空,则值可以写入联系人名称
        If "" = Convert.ToString(Me.DataGridView1.Item("Column接收频率", i).Value) Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(i).Cells(0)
            Me.DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Columns 0 and 1 are edited through a text box, and every typed character passes through
        ' Cells_KeyPress. The same text editing control serves other text columns and the handler
        ' stays attached, so Cells_KeyPress checks the column again.
        If Me.DataGridView1.CurrentCell.ColumnIndex < 2 Then
            '这里是取出了这个为当前单元格为控件的第一个控件,而不是这个控件.完全是为了取出控件的属性而已
            '因为只有当前单元格为combox或者textbox.所以就只能取出此控件来
            Dim TB As DataGridViewTextBoxEditingControl = e.Control
            ' The grid reuses one editing control, so the handler is taken off before it is added.
            RemoveHandler TB.KeyPress, AddressOf Cells_KeyPress
            AddHandler TB.KeyPress, AddressOf Cells_KeyPress
            '为手动输入的时候添加限制
        Else
            If DataGridView1.CurrentCellAddress.X = 2 Or DataGridView1.CurrentCellAddress.X = 3 Then
                Dim c As ComboBox = CType(e.Control, ComboBox)
                ' DropDown lets a tone be typed as well as picked, and MaxLength 5 limits what is
                ' typed.
                c.DropDownStyle = ComboBoxStyle.DropDown
                c.MaxLength = 5
                RemoveHandler c.KeyPress, AddressOf Cells_KeyPress
                AddHandler c.KeyPress, AddressOf Cells_KeyPress
            End If

        End If
    End Sub

    Private Sub Cells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Column 8 accepts digits, '.', backspace, upper-case letters and + - / ? *; lower-case
        ' letters and all other keys are swallowed by setting Handled.
        If Me.DataGridView1.CurrentCell.ColumnIndex = 8 Then '如果是单元格为第9单元格的话（有两个）
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "." Or Char.IsLetter(e.KeyChar) Or e.KeyChar = "+" Or e.KeyChar = "-" Or e.KeyChar = "/" Or e.KeyChar = "?" Or e.KeyChar = "*" Then

                If Char.IsLower(e.KeyChar) Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If

                'DTMF码只有大写字母
            Else
                e.Handled = True
            End If
        Else
            '数值编辑框只能输入数字和小数点
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "."c Then
                ' In the frequency columns backspace always passes, and a fourth character is
                ' turned into '.'. A '.' is then accepted only if none exists yet: typing 1 4 6 5
                ' gives "146.", and a further 5 gives "146.5". If the first three characters
                ' already hold a dot, the fourth keystroke is swallowed.
                If Me.DataGridView1.CurrentCell.ColumnIndex < 2 Then
                    Dim t As TextBox = sender
                    If e.KeyChar = ChrW(Keys.Back) Then
                        e.Handled = False
                        Exit Sub
                    End If
                    If t.Text.Length = 3 Then
                        e.KeyChar = "."c
                    End If

                    If e.KeyChar = "."c Then
                        If InStr(t.Text, ".") = 0 Then
                            e.Handled = False
                        Else
                            e.Handled = True
                        End If
                    Else
                        e.Handled = False
                    End If
                End If
            ElseIf Me.DataGridView1.CurrentCell.ColumnIndex < 2 And Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If

            If Me.DataGridView1.CurrentCell.ColumnIndex = 2 Or Me.DataGridView1.CurrentCell.ColumnIndex = 3 Then
                If e.KeyChar = "D" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "N" Or e.KeyChar = "I" Or e.KeyChar = "."c Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
        End If

    End Sub

    Private Sub DataGridView2_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        ' As with DataGridView1, the handler is removed before being added so it is attached only
        ' once to the reused editor.
        If Me.DataGridView2.CurrentCell.ColumnIndex = 1 Then '针对别名列
            '因为只有当前单元格为combox或者textbox.所以就只能取出此控件来
            Dim TB As DataGridViewTextBoxEditingControl = e.Control
            RemoveHandler TB.KeyPress, AddressOf AliasCells_KeyPress
            AddHandler TB.KeyPress, AddressOf AliasCells_KeyPress
        End If
    End Sub

    Private Sub AliasCells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The column check is repeated because the reused text editor keeps this handler while
        ' other text columns of DataGridView2 are edited.
        If Me.DataGridView2.CurrentCell.ColumnIndex = 1 Then '别名列    可以输入数字0-9  *  #  "A"---"D", A=ABC, B=PQRS, C=DEF, D=GHI, *=JKL,  #=MNO
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking a row whose Column别名 is empty moves to the first column and starts editing. A
    ''' never-filled cell has Value Nothing, so ToString throws and the catch makes the same move.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Dim i As Integer
        i = Me.DataGridView2.CurrentCell.RowIndex

        '如果接收频率为空,则值可以写入联系人名称
        Try
            If "" = Me.DataGridView2.Item("Column别名", i).Value.ToString Then
                Me.DataGridView2.CurrentCell = Me.DataGridView2.Rows(i).Cells(0)
                Me.DataGridView2.BeginEdit(True)
                '结束后便取到最后一个单元格得值,而不是现在的单元格的值
            End If
        Catch ex As Exception
            Me.DataGridView2.CurrentCell = Me.DataGridView2.Rows(i).Cells(0)
            Me.DataGridView2.BeginEdit(True)
        End Try
    End Sub

    ''' <summary>
    ''' Blanking Column别名 also blanks ColumnDTMF码 on that row; a Nothing value counts as empty in
    ''' the comparison.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        Dim Str1 As String
        Dim i As Integer
        i = Me.DataGridView2.CurrentCell.RowIndex
        Str1 = Me.DataGridView2.Item("Column别名", i).Value
        If "" = Str1 Then
            Me.DataGridView2.Item("ColumnDTMF码", i).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Appends the port names found without clearing the list, so callers that rebuild it must
    ''' clear it first. "COM1" is added only when no port is found, so the list is never empty.
    ''' </summary>
    Sub GetSerialPortNames()
        Dim strPort As String
        For Each strPort In My.Computer.Ports.SerialPortNames
            COMToolStripMenuItem.ComboBox.Items.Add(strPort)
        Next
        If (COMToolStripMenuItem.ComboBox.Items.Count < 1) Then
            COMToolStripMenuItem.ComboBox.Items.Add("COM1")
        End If
    End Sub

    Private Sub COMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.Click
        ' The earlier port is selected again when its name is still found in the new list.
        Dim comItemText As String = COMToolStripMenuItem.ComboBox.Text
        COMToolStripMenuItem.ComboBox.Items.Clear()
        GetSerialPortNames()
        Dim comItemPos As Integer = COMToolStripMenuItem.ComboBox.FindStringExact(comItemText)
        ' A port that is no longer listed falls back to the first entry, and
        ' publicva.COM_SelectIndex is updated in both cases.
        If -1 = comItemPos Then
            COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        Else
            COMToolStripMenuItem.ComboBox.SelectedIndex = comItemPos
        End If
        publicva.COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
    End Sub

    ''' <summary>
    ''' The chosen port is applied only when the pointer leaves the menu item. If the setter throws,
    ''' SerialPort1 falls back to "COM1" while the label keeps showing the combo text.
    ''' </summary>
    Private Sub COMToolStripMenuItem_MouseLeave(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.MouseLeave
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        Try
            SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        Catch ex As Exception
            SerialPort1.PortName = "COM1"
        End Try
    End Sub


    ''' <summary>
    ''' Draws the frame in black by hand. A short stroke runs from x 1 to 8 at y 7, and the title
    ''' starts at x 6. The top line resumes 8 pixels past the measured title width, and the left,
    ''' bottom and right edges sit at 1, Height - 2 and Width - 2.
    ''' </summary>
    Private Sub GroupBox侧键2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox侧键2.Paint
        e.Graphics.DrawString(Me.GroupBox侧键2.Text, Me.GroupBox侧键2.Font, Brushes.Black, 6, 0) '画出标头信息
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '画线
        '7 是设置标题位置，表示线开始出现的位置
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(Me.GroupBox侧键2.Text, Me.GroupBox侧键2.Font).Width + 8, 7, Me.GroupBox侧键2.Width - 2, 7) '画线
        '在标题后 画线
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, Me.GroupBox侧键2.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, Me.GroupBox侧键2.Height - 2, Me.GroupBox侧键2.Width - 2, Me.GroupBox侧键2.Height - 2)
        e.Graphics.DrawLine(Pens.Black, Me.GroupBox侧键2.Width - 2, 7, Me.GroupBox侧键2.Width - 2, Me.GroupBox侧键2.Height - 2)
        '-2是避让边框的
    End Sub


End Class

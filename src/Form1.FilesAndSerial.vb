' Saves the whole form to a text file with one value per line and loads it back, and runs the
' serial exchange that reads or writes the radio's memory one block at a time. WriteLine_Text and
' ReadLine_Text must walk the controls in exactly the same order, because nothing in the file
' names a field. RSR232_Start opens the port, resets the shared publicva state, enables Timer1 and
' sends the handshake. From there RSR232_Receive moves from state 0 (password) to 1 (first block)
' to 2 (each answered block), calling RSR232_SendBlock and GetAddress until F_RSR232_End is set.
' RSR232_Exit stops the timer and closes the port.
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the channel grid and then every setting, one per line. "信道表" is created under the
    ''' startup folder and "语言" stores only publicva.Language and returns. Any other name is opened
    ''' as a path, and both of these overwrite an existing file. Each line here has a twin at the
    ''' same position in ReadLine_Text, so a field added here must be added there at the same spot.
    ''' </summary>
    Sub WriteLine_Text(ByVal File_Name As String)
        Dim Add As Integer = 0
        ' True only when both frequency cells of the row are empty.
        Dim Channel_Null As Boolean = False
        Dim Channel As Integer
        Dim Channel_Str As String
        Dim sw As StreamWriter
        If File_Name = "信道表" Then
            sw = File.CreateText(Application.StartupPath & "\信道表")
        ElseIf File_Name = "语言" Then '文本值覆盖方法
            System.IO.File.WriteAllText(Application.StartupPath & ("语言"), publicva.Language)
            Exit Sub
        Else
            sw = New StreamWriter(File_Name)
        End If

        For Add = 0 To CHANNELNUMBEL - 1
            Channel_Str = DataGridView1.Item("Column接收频率", Add).Value
            ' In VB string comparison a cell that was never filled (Nothing) equals "", so an
            ' untouched cell counts as empty.
            If "" = Channel_Str Then
                Channel_Str = DataGridView1.Item("Column发射频率", Add).Value
                If "" = Channel_Str Then
                    Channel_Null = True
                Else
                    Channel_Null = False
                End If
            Else
                Channel_Null = False
            End If

            ' An empty row is written as raw cell text. The reader only checks the first two lines
            ' for emptiness and skips the other ten, but those ten lines still keep the 12-line
            ' stride.
            If Channel_Null Then
                sw.WriteLine(DataGridView1.Item("Column接收频率", Add).Value)
                sw.WriteLine(DataGridView1.Item("Column发射频率", Add).Value)
                sw.WriteLine(DataGridView1.Item("Column亚音频解码", Add).Value)    '4
                sw.WriteLine(DataGridView1.Item("Column亚音频编码", Add).Value)   '5
                sw.WriteLine(DataGridView1.Item("Column繁忙禁发", Add).Value)     '6
                sw.WriteLine(DataGridView1.Item("Column宽窄带", Add).Value)       '7
                sw.WriteLine(DataGridView1.Item("Column发射功率", Add).Value)     '8
                sw.WriteLine(DataGridView1.Item("Column扫描添加", Add).Value)    '9
                sw.WriteLine(DataGridView1.Item("Column扰频", Add).Value)   '10
                sw.WriteLine(DataGridView1.Item("Column压扩", Add).Value)   '11
                sw.WriteLine(DataGridView1.Item("ColumnDTMF", Add).Value)    '12
                sw.WriteLine(DataGridView1.Item("Column静噪模式", Add).Value)  '13
            Else
                sw.WriteLine(DataGridView1.Item("Column接收频率", Add).Value)
                sw.WriteLine(DataGridView1.Item("Column发射频率", Add).Value)
                ' The two tone columns are stored as their text, not as an item index.
                ' ReadLine_Text maps the off words back to item 0 and passes both through
                ' CTCSSConfig.
                sw.WriteLine(DataGridView1.Item("Column亚音频解码", Add).Value)    '4
                sw.WriteLine(DataGridView1.Item("Column亚音频编码", Add).Value)   '5
                ' Option columns are stored as their position in the column's Items list, not
                ' their display text, so the file loads in any UI language. A value not found in
                ' Items is written as -1.
                sw.WriteLine(Me.Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", Add).Value))      '6
                sw.WriteLine(Me.Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", Add).Value))      '7
                sw.WriteLine(Me.Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", Add).Value))      '8
                sw.WriteLine(Me.Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", Add).Value))      '9
                sw.WriteLine(Me.Column扰频.Items.IndexOf(DataGridView1.Item("Column扰频", Add).Value))    '10
                sw.WriteLine(Me.Column压扩.Items.IndexOf(DataGridView1.Item("Column压扩", Add).Value))    '11
                sw.WriteLine(Me.ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", Add).Value))     '12
                sw.WriteLine(Me.Column静噪模式.Items.IndexOf(DataGridView1.Item("Column静噪模式", Add).Value))   '13 
            End If
        Next
        ' The settings block: text boxes are written as their text, check boxes as "True"/"False"
        ' and combo boxes as SelectedIndex, which is -1 when nothing is selected.
        sw.WriteLine(TextBox发射开始码.Text)
        sw.WriteLine(TextBox写频密码.Text)
        sw.WriteLine(CheckBox按键音.Checked)
        sw.WriteLine(CheckBox省电.Checked)
        sw.WriteLine(ComboBox语音报号.SelectedIndex)
        sw.WriteLine(ComboBoxPTT_ID_MODE.SelectedIndex)
        sw.WriteLine(ComboBox扫描恢复.SelectedIndex)
        sw.WriteLine(ComboBox静噪等级.SelectedIndex)
        sw.WriteLine(ComboBox侧键1短按.SelectedIndex)
        sw.WriteLine(ComboBox超时禁发.SelectedIndex)
        sw.WriteLine(ComboBox声控增益.SelectedIndex)
        sw.WriteLine(ComboBox侧键2短按.SelectedIndex)
        sw.WriteLine(ComboBox优先信道.SelectedIndex)
        sw.WriteLine(ComboBox声控延时时间.SelectedIndex)
        sw.WriteLine(ComboBox侧键1长按.SelectedIndex)
        sw.WriteLine(ComboBox侧键2长按.SelectedIndex)
        sw.WriteLine(ComboBox机型.SelectedIndex)
        sw.WriteLine(TextBox发射结束码.Text)

        ' NumericUpDown values are decimals written through ToString, so they read back through
        ' the same implicit conversion under the same culture.
        sw.WriteLine(NumericUpDownLP_LF.Value)
        sw.WriteLine(NumericUpDownLP_MF.Value)
        sw.WriteLine(NumericUpDownLP_HF.Value)
        sw.WriteLine(NumericUpDownMP_LF.Value)
        sw.WriteLine(NumericUpDownMP_MF.Value)
        sw.WriteLine(NumericUpDownMP_HF.Value)
        sw.WriteLine(NumericUpDownHP_LF.Value)
        sw.WriteLine(NumericUpDownHP_MF.Value)
        sw.WriteLine(NumericUpDownHP_HF.Value)

        ' Status-strip labels are stored as well, so loading a file also restores what they show.
        sw.WriteLine(ToolStripStatusLabel最后编程日期.Text)
        sw.WriteLine(CheckBox声控开关.Checked)
        sw.WriteLine(CheckBox信道播报.Checked)
        sw.WriteLine(CheckBox自动联系.Checked)
        sw.WriteLine(ComboBox尾音消除.SelectedIndex) '2
        sw.WriteLine(ComboBox紧急呼叫开关.SelectedIndex) '6
        sw.WriteLine(ComboBox自动联系身份.SelectedIndex)
        sw.WriteLine(CheckBox拒绝紧急报警.Checked)
        sw.WriteLine(CheckBox开机提示音.Checked)
        sw.WriteLine(CheckBox1750.Checked)
        sw.WriteLine(ComboBox1750信令.SelectedIndex) '7
        sw.WriteLine(CheckBox耳语.Checked)
        sw.WriteLine(ComboBox主机发码间隔.SelectedIndex)
        sw.WriteLine(ComboBox从机超时时间.SelectedIndex)
        sw.WriteLine(ComboBox从机报警间隔.SelectedIndex)
        sw.WriteLine(ToolStripStatusLabel频率范围.Text)
        sw.WriteLine(CheckBox侧音.Checked)
        sw.WriteLine(ComboBox双音码延时时间.SelectedIndex)
        sw.WriteLine(ComboBox双音码静音时间.SelectedIndex)
        sw.WriteLine(ComboBox首位码延时时间.SelectedIndex)
        sw.WriteLine(ComboBox预载波时间.SelectedIndex)
        sw.WriteLine(ComboBox特殊码延时.SelectedIndex)
        sw.WriteLine(ComboBoxPTTID.SelectedIndex)
        sw.WriteLine(ComboBox组码.SelectedIndex)
        sw.WriteLine(ComboBox自动复位时间.SelectedIndex)
        sw.WriteLine(CheckBox发送ANI.Checked)
        sw.WriteLine(ComboBoxDTMF工作状态.SelectedIndex)
        sw.WriteLine(ToolStripStatusLabel版本.Text)
        sw.WriteLine(ToolStripStatusLabel序列号.Text)


        ' Exactly 16 rows of DataGridView2 (Channel 0 to 15), two lines each, giving 32 lines.
        Channel = 0
        While (Channel <= 15)
            sw.WriteLine(DataGridView2.Item("Column别名", Channel).Value)
            sw.WriteLine(DataGridView2.Item("ColumnDTMF码", Channel).Value)
            Channel = Channel + 1
        End While

        ' Three groups of five text boxes follow, each group led by its frequency box.
        ' ReadLine_Text reads them back in the same order.
        sw.WriteLine(TextBox低频率.Text)
        sw.WriteLine(TextBox低频率高功率.Text)
        sw.WriteLine(TextBox低频率中功率.Text)
        sw.WriteLine(TextBox低频率低功率.Text)
        sw.WriteLine(TextBox13.Text)

        sw.WriteLine(TextBox中频率.Text)
        sw.WriteLine(TextBox中频率高功率.Text)
        sw.WriteLine(TextBox中频率中功率.Text)
        sw.WriteLine(TextBox中频率低功率.Text)
        sw.WriteLine(TextBox12.Text)

        sw.WriteLine(TextBox高频率.Text)
        sw.WriteLine(TextBox高频率高功率.Text)
        sw.WriteLine(TextBox高频率中功率.Text)
        sw.WriteLine(TextBox高频率低功率.Text)
        sw.WriteLine(TextBox11.Text)

        ' The numbered text boxes are written in this exact order (4, 3, 2, 1, then 10, then 5, 8,
        ' 7, 6, then 9), and the reader expects that order, not numeric order.
        sw.WriteLine(TextBox4.Text)
        sw.WriteLine(TextBox3.Text)
        sw.WriteLine(TextBox2.Text)
        sw.WriteLine(TextBox1.Text)

        sw.WriteLine(TextBox10.Text)

        sw.WriteLine(TextBox5.Text)
        sw.WriteLine(TextBox8.Text)
        sw.WriteLine(TextBox7.Text)
        sw.WriteLine(TextBox6.Text)

        sw.WriteLine(TextBox9.Text)

        ' Tuning values for squelch and VOX levels 1 and 9, then the voltage thresholds.
        sw.WriteLine(TextBox调试静噪等级1级.Text)
        sw.WriteLine(TextBox调试静噪等级9级.Text)
        sw.WriteLine(TextBox调试VOX等级1级.Text)
        sw.WriteLine(TextBox调试VOX等级9级.Text)

        sw.WriteLine(TextBox待机低压.Text)
        sw.WriteLine(TextBox待机1级.Text)
        sw.WriteLine(TextBox待机2级.Text)
        sw.WriteLine(TextBox发射低压.Text)
        sw.WriteLine(TextBox发射1级.Text)
        sw.WriteLine(TextBox发射2级.Text)
        sw.WriteLine(TextBox发射最高电压.Text)

        ' Wide and narrow deviation and amplitude values, then the crystal offset, stored as raw
        ' text with no checking here.
        sw.WriteLine(TextBox宽频偏.Text)
        sw.WriteLine(TextBox宽4095MHZ频偏.Text)
        sw.WriteLine(TextBox宽4550MHZ频偏.Text)
        sw.WriteLine(TextBox窄频偏.Text)
        sw.WriteLine(TextBox窄4095MHZ频偏.Text)
        sw.WriteLine(TextBox窄4550MHZ频偏.Text)
        sw.WriteLine(TextBox宽DTMF幅度.Text)
        sw.WriteLine(TextBox窄DTMF幅度.Text)
        sw.WriteLine(TextBox宽1750幅度.Text)
        sw.WriteLine(TextBox窄1750幅度.Text)
        sw.WriteLine(TextBox宽CTC频偏.Text)
        sw.WriteLine(TextBox窄CTC频偏.Text)
        sw.WriteLine(TextBox宽DCS频偏.Text)
        sw.WriteLine(TextBox窄DCS频偏.Text)
        sw.WriteLine(TextBox晶体偏差.Text)
        ' Debug switches and gain values that belong to the tuning pages.
        sw.WriteLine(CheckBox启用调试模式.Checked)
        sw.WriteLine(CheckBox启用读SQL数据.Checked)
        sw.WriteLine(CheckBox整机快捷键.Checked)
        sw.WriteLine(CheckBox写频快捷键Alt.Checked)
        sw.WriteLine(NumericUpDown_pow_gain.Value)
        sw.WriteLine(NumericUpDown_pga_gain.Value)
        sw.WriteLine(NumericUpDown_gain_tx.Value)
        sw.WriteLine(NumericUpDown_voice_gain_tx.Value)
        sw.WriteLine(NumericUpDown_40H.Value)
        sw.WriteLine(NumericUpDown_voice_gain_rx.Value)
        sw.WriteLine(CheckBox_41H_14BIT.Checked)

        ' Two sets of eight squelch open/shut values. The second set's control names end in _N,
        ' and the reader keeps this split.
        sw.WriteLine(NumericUpDown_SQL1_49H_OPEN.Value)
        sw.WriteLine(NumericUpDown_SQL1_49H_SHUT.Value)
        sw.WriteLine(NumericUpDown_SQL1_NOISE_OPEN.Value)
        sw.WriteLine(NumericUpDown_SQL1_NOISE_SHUT.Value)
        sw.WriteLine(NumericUpDown_SQL9_49H_OPEN.Value)
        sw.WriteLine(NumericUpDown_SQL9_49H_SHUT.Value)
        sw.WriteLine(NumericUpDown_SQL9_NOISE_OPEN.Value)
        sw.WriteLine(NumericUpDown_SQL9_NOISE_SHUT.Value)

        sw.WriteLine(NumericUpDown_SQL1_49H_OPEN_N.Value)
        sw.WriteLine(NumericUpDown_SQL1_49H_SHUT_N.Value)
        sw.WriteLine(NumericUpDown_SQL1_NOISE_OPEN_N.Value)
        sw.WriteLine(NumericUpDown_SQL1_NOISE_SHUT_N.Value)
        sw.WriteLine(NumericUpDown_SQL9_49H_OPEN_N.Value)
        sw.WriteLine(NumericUpDown_SQL9_49H_SHUT_N.Value)
        sw.WriteLine(NumericUpDown_SQL9_NOISE_OPEN_N.Value)
        sw.WriteLine(NumericUpDown_SQL9_NOISE_SHUT_N.Value)

        ' Two groups of ten squelch-detector values, first the _w controls and then the _n ones,
        ' each group starting with its two check boxes.
        sw.WriteLine(CheckBoxsq_fm_modu_w.Checked)
        sw.WriteLine(CheckBoxsq_pkdet_w.Checked)
        sw.WriteLine(NumericUpDownpkdet_th_h_w.Value)
        sw.WriteLine(NumericUpDownpkdet_th_l_w.Value)
        sw.WriteLine(NumericUpDownrssi3_th_h_w.Value)
        sw.WriteLine(NumericUpDownrssi3_th_l_w.Value)
        sw.WriteLine(NumericUpDownnoise2_th_h_w.Value)
        sw.WriteLine(NumericUpDownnnoise2_th_l_w.Value)
        sw.WriteLine(NumericUpDownmodu_th_h_w.Value)
        sw.WriteLine(NumericUpDownwnmodu_th_l_w.Value)

        sw.WriteLine(CheckBoxsq_fm_modu_n.Checked)
        sw.WriteLine(CheckBoxsq_pkdet_n.Checked)
        sw.WriteLine(NumericUpDownpkdet_th_h_n.Value)
        sw.WriteLine(NumericUpDownpkdet_th_l_n.Value)
        sw.WriteLine(NumericUpDownrssi3_th_h_n.Value)
        sw.WriteLine(NumericUpDownrssi3_th_l_n.Value)
        sw.WriteLine(NumericUpDownnoise2_th_h_n.Value)
        sw.WriteLine(NumericUpDownnnoise2_th_l_n.Value)
        sw.WriteLine(NumericUpDownmodu_th_h_n.Value)
        sw.WriteLine(NumericUpDownwnmodu_th_l_n.Value)
        ' These two side-key-3 indexes are the final lines of the file, and ReadLine_Text reads
        ' them last.
        sw.WriteLine(ComboBox侧键3短按.SelectedIndex)
        sw.WriteLine(ComboBox侧键3长按.SelectedIndex)
        ' Closing flushes the StreamWriter's buffer to disk, so it must run before the file is
        ' read again.
        sw.Close()
    End Sub

    ''' <summary>
    ''' Reads back what WriteLine_Text wrote, line by line in the same order. "语言" reads the
    ''' language code (and throws when the file is absent), "信道表" the table kept across a
    ''' language switch, any other name a .dac file. Option columns come back by item index, so
    ''' they show in the current language.
    ''' </summary>
    Sub ReadLine_Text(ByVal File_Name As String)
        Dim Add As Integer
        Dim Channel As Integer
        Dim Item As Integer
        ' Twelve slots, one per line of a channel block, indexed 0 to 11 in the order the writer
        ' used.
        Dim Line(11) As String
        Dim sr As StreamReader
        If File_Name = "信道表" Then
            sr = File.OpenText(Application.StartupPath & "\信道表")
        ElseIf File_Name = "语言" Then
            publicva.Language = System.IO.File.ReadAllText(Application.StartupPath & ("语言"))
            Exit Sub
        Else
            sr = New StreamReader(File_Name)
        End If

        ' All 12 lines are read before anything is checked, so the stream stays aligned even for
        ' rows that are skipped.
        For Add = 0 To CHANNELNUMBEL - 1
            For Item = 0 To 11
                Line(Item) = sr.ReadLine()
            Next
            If "" = Line(0) And "" = Line(1) Then
                Channel_Nop(Add)
            Else
                DataGridView1.Item("Column接收频率", Add).Value = Line(0)
                DataGridView1.Item("Column发射频率", Add).Value = Line(1)
                ' A tone saved under another language's off word is item 0 here.
                For Item = 2 To 3
                    If Line(Item) = "OFF" Or Line(Item) = "关" Or Line(Item) = "關" Then
                        ' Both tone columns take item 0 of Column亚音频解码, so the decode column's off
                        ' word is also used for the encode column.
                        Line(Item) = Column亚音频解码.Items(0)
                    End If
                Next
                ' The tone text is run through CTCSSConfig before it is stored in the cell.
                DataGridView1.Item("Column亚音频解码", Add).Value = CTCSSConfig(Line(2))
                DataGridView1.Item("Column亚音频编码", Add).Value = CTCSSConfig(Line(3))
                ' The stored index text is converted implicitly to an Integer index. For example
                ' "2" selects the third item. Non-numeric text or an index outside Items throws,
                ' and the load stops at that line.
                DataGridView1.Item("Column繁忙禁发", Add).Value = Me.Column繁忙禁发.Items(Line(4))
                DataGridView1.Item("Column宽窄带", Add).Value = Me.Column宽窄带.Items(Line(5))
                DataGridView1.Item("Column发射功率", Add).Value = Me.Column发射功率.Items(Line(6))
                DataGridView1.Item("Column扫描添加", Add).Value = Me.Column扫描添加.Items(Line(7))
                DataGridView1.Item("Column扰频", Add).Value = Me.Column扰频.Items(Line(8))
                DataGridView1.Item("Column压扩", Add).Value = Me.Column压扩.Items(Line(9))
                DataGridView1.Item("ColumnDTMF", Add).Value = Me.ColumnDTMF.Items(Line(10))
                DataGridView1.Item("Column静噪模式", Add).Value = Me.Column静噪模式.Items(Line(11))
            End If
        Next
        ' From here each ReadLine consumes exactly the line the writer produced at the same
        ' position. Skipping or reordering one line shifts every field after it.
        TextBox发射开始码.Text = sr.ReadLine()
        TextBox写频密码.Text = sr.ReadLine()
        ' "True"/"False" text becomes Boolean through VB's implicit string conversion.
        CheckBox按键音.Checked = sr.ReadLine()
        CheckBox省电.Checked = sr.ReadLine()
        ' Text such as "3" becomes SelectedIndex 3. "-1" clears the selection, and an index
        ' outside the list throws ArgumentOutOfRangeException.
        ComboBox语音报号.SelectedIndex = sr.ReadLine()
        ComboBoxPTT_ID_MODE.SelectedIndex = sr.ReadLine()
        ComboBox扫描恢复.SelectedIndex = sr.ReadLine()
        ComboBox静噪等级.SelectedIndex = sr.ReadLine()
        ComboBox侧键1短按.SelectedIndex = sr.ReadLine()
        ComboBox超时禁发.SelectedIndex = sr.ReadLine()
        ComboBox声控增益.SelectedIndex = sr.ReadLine()
        ComboBox侧键2短按.SelectedIndex = sr.ReadLine()
        ComboBox优先信道.SelectedIndex = sr.ReadLine()
        ComboBox声控延时时间.SelectedIndex = sr.ReadLine()
        ComboBox侧键1长按.SelectedIndex = sr.ReadLine()
        ComboBox侧键2长按.SelectedIndex = sr.ReadLine()
        ComboBox机型.SelectedIndex = sr.ReadLine()
        TextBox发射结束码.Text = sr.ReadLine()

        ' A value outside the control's Minimum..Maximum range makes NumericUpDown.Value throw
        ' ArgumentOutOfRangeException.
        NumericUpDownLP_LF.Value = sr.ReadLine()
        NumericUpDownLP_MF.Value = sr.ReadLine()
        NumericUpDownLP_HF.Value = sr.ReadLine()
        NumericUpDownMP_LF.Value = sr.ReadLine()
        NumericUpDownMP_MF.Value = sr.ReadLine()
        NumericUpDownMP_HF.Value = sr.ReadLine()
        NumericUpDownHP_LF.Value = sr.ReadLine()
        NumericUpDownHP_MF.Value = sr.ReadLine()
        NumericUpDownHP_HF.Value = sr.ReadLine()

        ToolStripStatusLabel最后编程日期.Text = sr.ReadLine()
        CheckBox声控开关.Checked = sr.ReadLine()
        CheckBox信道播报.Checked = sr.ReadLine()
        CheckBox自动联系.Checked = sr.ReadLine()
        ComboBox尾音消除.SelectedIndex = sr.ReadLine()
        ComboBox紧急呼叫开关.SelectedIndex = sr.ReadLine()
        ComboBox自动联系身份.SelectedIndex = sr.ReadLine()
        CheckBox拒绝紧急报警.Checked = sr.ReadLine()
        CheckBox开机提示音.Checked = sr.ReadLine()
        CheckBox1750.Checked = sr.ReadLine()
        ComboBox1750信令.SelectedIndex = sr.ReadLine()
        CheckBox耳语.Checked = sr.ReadLine()
        ComboBox主机发码间隔.SelectedIndex = sr.ReadLine()
        ComboBox从机超时时间.SelectedIndex = sr.ReadLine()
        ComboBox从机报警间隔.SelectedIndex = sr.ReadLine()
        ToolStripStatusLabel频率范围.Text = sr.ReadLine()
        CheckBox侧音.Checked = sr.ReadLine()
        ComboBox双音码延时时间.SelectedIndex = sr.ReadLine()
        ComboBox双音码静音时间.SelectedIndex = sr.ReadLine()
        ComboBox首位码延时时间.SelectedIndex = sr.ReadLine()
        ComboBox预载波时间.SelectedIndex = sr.ReadLine()
        ComboBox特殊码延时.SelectedIndex = sr.ReadLine()
        ComboBoxPTTID.SelectedIndex = sr.ReadLine()
        ComboBox组码.SelectedIndex = sr.ReadLine()
        ComboBox自动复位时间.SelectedIndex = sr.ReadLine()
        CheckBox发送ANI.Checked = sr.ReadLine()
        ComboBoxDTMF工作状态.SelectedIndex = sr.ReadLine()
        ToolStripStatusLabel版本.Text = sr.ReadLine()
        ToolStripStatusLabel序列号.Text = sr.ReadLine()


        ' Reads back the same 16 × 2 lines of DataGridView2 that WriteLine_Text wrote.
        Channel = 0
        While (Channel <= 15)
            DataGridView2.Item("Column别名", Channel).Value = sr.ReadLine()
            DataGridView2.Item("ColumnDTMF码", Channel).Value = sr.ReadLine()
            Channel = Channel + 1
        End While

        TextBox低频率.Text = sr.ReadLine()
        TextBox低频率高功率.Text = sr.ReadLine()
        TextBox低频率中功率.Text = sr.ReadLine()
        TextBox低频率低功率.Text = sr.ReadLine()
        TextBox13.Text = sr.ReadLine()

        TextBox中频率.Text = sr.ReadLine()
        TextBox中频率高功率.Text = sr.ReadLine()
        TextBox中频率中功率.Text = sr.ReadLine()
        TextBox中频率低功率.Text = sr.ReadLine()
        TextBox12.Text = sr.ReadLine()

        TextBox高频率.Text = sr.ReadLine()
        TextBox高频率高功率.Text = sr.ReadLine()
        TextBox高频率中功率.Text = sr.ReadLine()
        TextBox高频率低功率.Text = sr.ReadLine()
        TextBox11.Text = sr.ReadLine()

        ' The same unusual text-box order as the writer: 4, 3, 2, 1, then 10, then 5, 8, 7, 6,
        ' then 9.
        TextBox4.Text = sr.ReadLine()
        TextBox3.Text = sr.ReadLine()
        TextBox2.Text = sr.ReadLine()
        TextBox1.Text = sr.ReadLine()

        TextBox10.Text = sr.ReadLine()

        TextBox5.Text = sr.ReadLine()
        TextBox8.Text = sr.ReadLine()
        TextBox7.Text = sr.ReadLine()
        TextBox6.Text = sr.ReadLine()

        TextBox9.Text = sr.ReadLine()

        TextBox调试静噪等级1级.Text = sr.ReadLine()
        TextBox调试静噪等级9级.Text = sr.ReadLine()
        TextBox调试VOX等级1级.Text = sr.ReadLine()
        TextBox调试VOX等级9级.Text = sr.ReadLine()

        TextBox待机低压.Text = sr.ReadLine()
        TextBox待机1级.Text = sr.ReadLine()
        TextBox待机2级.Text = sr.ReadLine()
        TextBox发射低压.Text = sr.ReadLine()
        TextBox发射1级.Text = sr.ReadLine()
        TextBox发射2级.Text = sr.ReadLine()
        TextBox发射最高电压.Text = sr.ReadLine()

        TextBox宽频偏.Text = sr.ReadLine()
        TextBox宽4095MHZ频偏.Text = sr.ReadLine()
        TextBox宽4550MHZ频偏.Text = sr.ReadLine()
        TextBox窄频偏.Text = sr.ReadLine()
        TextBox窄4095MHZ频偏.Text = sr.ReadLine()
        TextBox窄4550MHZ频偏.Text = sr.ReadLine()
        TextBox宽DTMF幅度.Text = sr.ReadLine()
        TextBox窄DTMF幅度.Text = sr.ReadLine()
        TextBox宽1750幅度.Text = sr.ReadLine()
        TextBox窄1750幅度.Text = sr.ReadLine()
        TextBox宽CTC频偏.Text = sr.ReadLine()
        TextBox窄CTC频偏.Text = sr.ReadLine()
        TextBox宽DCS频偏.Text = sr.ReadLine()
        TextBox窄DCS频偏.Text = sr.ReadLine()
        TextBox晶体偏差.Text = sr.ReadLine()
        CheckBox启用调试模式.Checked = sr.ReadLine()
        CheckBox启用读SQL数据.Checked = sr.ReadLine()
        CheckBox整机快捷键.Checked = sr.ReadLine()
        CheckBox写频快捷键Alt.Checked = sr.ReadLine()
        NumericUpDown_pow_gain.Value = sr.ReadLine()
        NumericUpDown_pga_gain.Value = sr.ReadLine()
        NumericUpDown_gain_tx.Value = sr.ReadLine()
        NumericUpDown_voice_gain_tx.Value = sr.ReadLine()
        NumericUpDown_40H.Value = sr.ReadLine()
        NumericUpDown_voice_gain_rx.Value = sr.ReadLine()
        CheckBox_41H_14BIT.Checked = sr.ReadLine()

        ' First the eight plain squelch values, then the eight _N ones, as written.
        NumericUpDown_SQL1_49H_OPEN.Value = sr.ReadLine()
        NumericUpDown_SQL1_49H_SHUT.Value = sr.ReadLine()
        NumericUpDown_SQL1_NOISE_OPEN.Value = sr.ReadLine()
        NumericUpDown_SQL1_NOISE_SHUT.Value = sr.ReadLine()
        NumericUpDown_SQL9_49H_OPEN.Value = sr.ReadLine()
        NumericUpDown_SQL9_49H_SHUT.Value = sr.ReadLine()
        NumericUpDown_SQL9_NOISE_OPEN.Value = sr.ReadLine()
        NumericUpDown_SQL9_NOISE_SHUT.Value = sr.ReadLine()

        NumericUpDown_SQL1_49H_OPEN_N.Value = sr.ReadLine()
        NumericUpDown_SQL1_49H_SHUT_N.Value = sr.ReadLine()
        NumericUpDown_SQL1_NOISE_OPEN_N.Value = sr.ReadLine()
        NumericUpDown_SQL1_NOISE_SHUT_N.Value = sr.ReadLine()
        NumericUpDown_SQL9_49H_OPEN_N.Value = sr.ReadLine()
        NumericUpDown_SQL9_49H_SHUT_N.Value = sr.ReadLine()
        NumericUpDown_SQL9_NOISE_OPEN_N.Value = sr.ReadLine()
        NumericUpDown_SQL9_NOISE_SHUT_N.Value = sr.ReadLine()

        ' The _w group of ten, then the _n group of ten.
        CheckBoxsq_fm_modu_w.Checked = sr.ReadLine()
        CheckBoxsq_pkdet_w.Checked = sr.ReadLine()
        NumericUpDownpkdet_th_h_w.Value = sr.ReadLine()
        NumericUpDownpkdet_th_l_w.Value = sr.ReadLine()
        NumericUpDownrssi3_th_h_w.Value = sr.ReadLine()
        NumericUpDownrssi3_th_l_w.Value = sr.ReadLine()
        NumericUpDownnoise2_th_h_w.Value = sr.ReadLine()
        NumericUpDownnnoise2_th_l_w.Value = sr.ReadLine()
        NumericUpDownmodu_th_h_w.Value = sr.ReadLine()
        NumericUpDownwnmodu_th_l_w.Value = sr.ReadLine()

        CheckBoxsq_fm_modu_n.Checked = sr.ReadLine()
        CheckBoxsq_pkdet_n.Checked = sr.ReadLine()
        NumericUpDownpkdet_th_h_n.Value = sr.ReadLine()
        NumericUpDownpkdet_th_l_n.Value = sr.ReadLine()
        NumericUpDownrssi3_th_h_n.Value = sr.ReadLine()
        NumericUpDownrssi3_th_l_n.Value = sr.ReadLine()
        NumericUpDownnoise2_th_h_n.Value = sr.ReadLine()
        NumericUpDownnnoise2_th_l_n.Value = sr.ReadLine()
        NumericUpDownmodu_th_h_n.Value = sr.ReadLine()
        NumericUpDownwnmodu_th_l_n.Value = sr.ReadLine()
        ComboBox侧键3短按.SelectedIndex = sr.ReadLine()
        ComboBox侧键3长按.SelectedIndex = sr.ReadLine()
        ' Releases the file so it can be written again, for example by WriteLine_Text to "信道表".
        sr.Close()
    End Sub

    ''' <summary>
    ''' Starts a transfer. com is the command byte (&amp;H52 'R' or &amp;H57 'W' as tested elsewhere
    ''' here), and page and add give the start position as page × 256 + add. On failure it returns
    ''' early, leaving F_COM_TrueOrFlase True so the caller can tell nothing was started.
    ''' </summary>
    Public Sub RSR232_Start(ByVal com As Byte, ByVal page As Byte, ByVal add As Byte)
        Dim MS As String
        ' Cleared first, so a True value afterwards can only mean the port failed to open in this
        ' call.
        publicva.F_COM_TrueOrFlase = False
        Try
            If SerialPort1.IsOpen = False Then
                SerialPort1.Open()
            End If
        Catch ex As System.Exception
            ' The message follows publicva.Language. A value other than "en", "zh-CHS" or "zh-CHT"
            ' shows no box, but the flag is still set.
            MS = publicva.Language
            If MS = "en" Then   '如果为英文
                MsgBox("Can not open serial port, check whether the port is occupied by other programs!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, publicva.Type)
            ElseIf MS = "zh-CHS" Then '如果为简体中文
                MsgBox("无法打开串口,请检查端口是否被其它程序占用!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, publicva.Type)
            ElseIf MS = "zh-CHT" Then
                MsgBox("無法打開串口，請檢查端口是否被其它程序占用!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, publicva.Type)
            End If
            publicva.F_COM_TrueOrFlase = True   '串口无法打开
            Exit Sub
        End Try
        ' Leftover bytes from an earlier session are dropped so the first byte RSR232_Receive sees
        ' belongs to this handshake.
        SerialPort1.DiscardInBuffer()   '丢弃接收的内容
        publicva.F_RSR232_End = False
        publicva.COM_Count = 0
        ' Timer1 drives the rest of the exchange; RSR232Time is the countdown it works against,
        ' and every complete answer in RSR232_Receive reloads it.
        Timer1.Enabled = True
        publicva.RSR232Time = publicva.RSR232_DELAY
        publicva.Time_Count = 0
        ' The start position expressed in blocks. For example, if RSR232_BYTE were 16, page 1
        ' address 0 gives 256 / 16 = 16.
        publicva.ChannelNo = (page * 256 + add) / publicva.RSR232_BYTE

        ' JianDouValue counts bytes moved so far; RSR232_Receive adds RSR232ByteJS for each
        ' finished block.
        publicva.JianDouValue = 0
        ' State 0 means the next awaited answer is the reply to the handshake.
        publicva.RSR232Stact = 0
        publicva.F_UART_RX_Stact0 = False
        publicva.UART_RX_Index = 0
        publicva.RSR232Com = com
        publicva.RSR232Page = page
        publicva.RSR232Add = add
        ' The default block length. State 1 in RSR232_Receive may replace it with 10 for
        ' "PowDebug".
        publicva.RSR232ByteJS = publicva.RSR232_BYTE
        publicva.Rsr232Received_JS = 1  '接收累加值
        ' The password is taken from the text box now, because state 0 sends it as soon as the
        ' handshake is answered.
        GetWriteParrword()
        publicva.F_UARTExit = False
        ' The handshake goes out last, after all state is reset, so an early reply cannot meet
        ' stale counters.
        rsr232_Send_Fist()
    End Sub

    ''' <summary>
    ''' The receive side, polled from Timer1_Tick (Mono never raises DataReceived). It gathers the
    ''' awaited answer in Rsr232ReceivedBuffe: one ACK byte (&amp;H06) in states 0 and 1 and after a
    ''' 'W' block, the echoed header and RSR232ByteJS data bytes after an 'R' request. A complete
    ''' answer reloads RSR232Time and sends what comes next. State 4 (power tuning) keeps the buffer.
    ''' </summary>
    Sub RSR232_Receive()
        ' By default one byte is awaited, the &H06 acknowledgement.
        Dim need As Integer = 1
        ' The memory offset of the block in flight, the same offset RSR232_SendBlock used for it.
        Dim pos As Integer = publicva.RSR232Page * 256 + publicva.RSR232Add
        If publicva.RSR232Stact = 4 Then Exit Sub
        ' A read answer echoes the 4-byte header before the data. For example, with RSR232ByteJS
        ' 10 the answer is 14 bytes.
        If publicva.RSR232Stact = 2 And publicva.RSR232Com = &H52 Then need = publicva.RSR232ByteJS + 4
        ' Read may return fewer bytes than asked for. UART_RX_Index keeps the count across ticks,
        ' so a partial answer is completed on a later call.
        Do While publicva.UART_RX_Index < need AndAlso SerialPort1.BytesToRead > 0
            publicva.UART_RX_Index += SerialPort1.Read(publicva.Rsr232ReceivedBuffe, publicva.UART_RX_Index, need - publicva.UART_RX_Index)
            ' What does not start with the awaited first byte is dropped.
            If publicva.Rsr232ReceivedBuffe(0) <> If(need = 1, &H6, &H52) Then publicva.UART_RX_Index = 0
        Loop
        ' The answer is still incomplete; the next tick continues it.
        If publicva.UART_RX_Index < need Then Exit Sub
        ' Reset before acting, so the next answer starts filling at index 0.
        publicva.UART_RX_Index = 0
        ' A complete answer reloads the countdown, so only silence in the middle of the exchange
        ' runs it down.
        publicva.RSR232Time = publicva.RSR232_DELAY
        Select Case publicva.RSR232Stact
            Case 0  ' handshake answered: send the password; a wrong one gets no answer
                publicva.F_UART_RX_Stact0 = True
                ' The password goes into the first 8 bytes of the shared send buffer in
                ' PutParrword's layout.
                PutParrword(publicva.UARTParrword, publicva.Rsr232SendBuffe, 0)
                SerialPort1.Write(publicva.Rsr232SendBuffe, 0, 8)
                publicva.RSR232Stact = 1
            Case 1  ' password accepted: first block
                ' The power block is read as one frame of 10 data bytes, so the tuning handlers
                ' can send it back with their code in byte 13.
                If publicva.UARTComString = "PowDebug" Then publicva.RSR232ByteJS = 10
                publicva.RSR232Stact = 2
                RSR232_SendBlock()
            Case 2  ' block answered
                If publicva.RSR232Com = &H52 Then
                    ' The data after the 4-byte header is stored at the same offset in
                    ' Channel_Data_Byte, so the buffer mirrors the radio's memory map.
                    Array.Copy(publicva.Rsr232ReceivedBuffe, 4, publicva.Channel_Data_Byte, pos, publicva.RSR232ByteJS)
                    ' In power tuning the single block is kept. F_PowMsg is raised and state 4
                    ' makes later calls return at once.
                    If publicva.UARTComString = "PowDebug" Then
                        publicva.F_PowMsg = True
                        publicva.RSR232Stact = 4
                        Exit Sub
                    End If
                    ' Advances page and address and may set F_RSR232_End. It runs before the next
                    ' send, so the next request already uses the new address.
                    GetAddress("读频")
                Else
                    GetAddress("写频")
                End If
                publicva.JianDouValue += publicva.RSR232ByteJS
                ' Once GetAddress sets F_RSR232_End, no further request is sent and state stays 2,
                ' so finishing is left to the code that tests the flag.
                If Not publicva.F_RSR232_End Then RSR232_SendBlock()
        End Select
    End Sub

    ''' <summary>
    ''' Sends the request for the current block: command, page, address, length and, for 'W', the
    ''' block's bytes from Channel_Data_Byte. The password change's block at C_CHSaveTabAddress
    ''' carries UARTNewParrword.
    ''' </summary>
    Sub RSR232_SendBlock()
        Dim pos As Integer = publicva.RSR232Page * 256 + publicva.RSR232Add
        Dim n As Integer = 4
        ' Before a block at C_CHSaveTabAddress is sent, the new password overwrites those 8 bytes
        ' of Channel_Data_Byte, so a 'W' frame carries it.
        If pos = publicva.C_CHSaveTabAddress Then PutParrword(publicva.UARTNewParrword, publicva.Channel_Data_Byte, pos)
        publicva.Rsr232SendBuffe(0) = publicva.RSR232Com
        publicva.Rsr232SendBuffe(1) = publicva.RSR232Page
        publicva.Rsr232SendBuffe(2) = publicva.RSR232Add
        ' This 4-byte header is what an 'R' answer echoes back ahead of its data.
        publicva.Rsr232SendBuffe(3) = publicva.RSR232ByteJS
        ' Only a write (&H57) carries data. For example, a 16-byte write block makes a 20-byte
        ' frame, while a read request stays 4 bytes.
        If publicva.RSR232Com = &H57 Then
            Array.Copy(publicva.Channel_Data_Byte, pos, publicva.Rsr232SendBuffe, 4, publicva.RSR232ByteJS)
            n += publicva.RSR232ByteJS
        End If
        SerialPort1.Write(publicva.Rsr232SendBuffe, 0, n)
    End Sub

    ''' <summary>
    ''' A password as the radio keeps it: 8 bytes, one per character, the rest &amp;HFF.
    ''' </summary>
    Sub PutParrword(ByVal s As String, ByVal buf() As Byte, ByVal pos As Integer)
        For i As Integer = 0 To 7
            ' Only the low byte of each character is kept, and anything past 8 characters is
            ' ignored. For example "1234" becomes 31 32 33 34 FF FF FF FF.
            If i < Len(s) Then buf(pos + i) = AscW(s(i)) And &HFF Else buf(pos + i) = &HFF
        Next
    End Sub

    ''' <summary>
    ''' Sends the fixed 8-byte opening frame that state 0 of RSR232_Receive expects to be answered
    ''' with &amp;H06. Only the last byte varies, chosen by F_Debugging.
    ''' </summary>
    Sub rsr232_Send_Fist()
        publicva.Rsr232SendBuffe(0) = &H2
        publicva.Rsr232SendBuffe(1) = &H4C    'L
        publicva.Rsr232SendBuffe(2) = &H52
        publicva.Rsr232SendBuffe(3) = &H4F
        publicva.Rsr232SendBuffe(4) = &H47
        publicva.Rsr232SendBuffe(5) = &H52
        publicva.Rsr232SendBuffe(6) = &H41    'A
        If publicva.F_Debugging Then
            publicva.Rsr232SendBuffe(7) = &H5D    ']
        Else
            publicva.Rsr232SendBuffe(7) = &H4D    'M
        End If
        SerialPort1.Write(publicva.Rsr232SendBuffe, 0, 8)
    End Sub

    ''' <summary>
    ''' Ends the link through RSR232_Exit, then closes the prompt form that matches the command:
    ''' "读频提示框" for 'R' and "写频提示框" for 'W'. Any other command closes no form.
    ''' </summary>
    Sub RSR232_OverTime_Exit()

        RSR232_Exit()
        Select Case publicva.RSR232Com
            Case &H52 'R (读频)
                FormClose("读频提示框")
            Case &H57 'W (写频)
                FormClose("写频提示框")
        End Select
    End Sub

    ''' <summary>
    ''' Sends a single byte. It reuses byte 0 of the shared send buffer, overwriting whatever frame
    ''' was last built there.
    ''' </summary>
    Sub RSR232_SendCom(ByVal CloseCom As Byte)
        publicva.Rsr232SendBuffe(0) = CloseCom
        SerialPort1.Write(publicva.Rsr232SendBuffe, 0, 1)
    End Sub

    ''' <summary>
    ''' Returns every counter and flag to its starting value, so the next RSR232_Start begins at
    ''' page 0, address 0, in state 0, with the timer stopped.
    ''' </summary>
    Sub RSR232_Exit()
        Timer1.Enabled = False
        publicva.F_RSR232_End = False
        publicva.RSR232Time = publicva.RSR232_DELAY
        publicva.Time_Count = 0
        publicva.RSR232Stact = 0
        publicva.RSR232Page = 0
        publicva.RSR232Add = 0
        publicva.Rsr232Received_JS = 1 '接收累加值
        If SerialPort1.IsOpen Then
            Try
                SerialPort1.Close()
            Catch ex As System.Exception
                ' If the first Close throws, the code waits 500 ms and pumps messages, then tries
                ' once more. A second failure is raised from inside the Catch to the caller.
                Thread.Sleep(500)
                System.Windows.Forms.Application.DoEvents()
                SerialPort1.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copied once per session at start, so editing the text box during a transfer does not change
    ''' the password that is sent.
    ''' </summary>
    Sub GetWriteParrword()
        publicva.UARTParrword = TextBox写频密码.Text
    End Sub

    ''' <summary>
    ''' Moves page and address forward by one block, carrying into the page. For example, page 0,
    ''' address 240 and 16 bytes give 256, which becomes page 1, address 0. It sets F_RSR232_End
    ''' when the new offset reaches the limit, so the block at the limit itself is never requested.
    ''' </summary>
    Sub GetAddress(ByVal UARTCOM As String)
        Dim JSID As Integer
        ' In debugging the command is ignored. F_DebuggingType alone picks the limit: 1016 when
        ' set, 936 otherwise.
        If publicva.F_Debugging Then
            JSID = publicva.RSR232Add
            JSID = JSID + publicva.RSR232ByteJS
            If JSID >= 256 Then
                publicva.RSR232Page = publicva.RSR232Page + JSID \ 256
                publicva.RSR232Add = JSID Mod 256
            Else
                publicva.RSR232Add = JSID
            End If
            If publicva.F_DebuggingType Then
                If (publicva.RSR232Page * 256 + publicva.RSR232Add) >= 1016 Then
                    publicva.F_RSR232_End = True
                End If
            Else
                If (publicva.RSR232Page * 256 + publicva.RSR232Add) >= 936 Then
                    publicva.F_RSR232_End = True
                End If
            End If
        Else
            ' Outside debugging, a read ends at 1016. For example, with 8-byte blocks from 0 that
            ' is 127 blocks, ending at page 3, address 248.
            Select Case UARTCOM
                Case "读频"
                    JSID = publicva.RSR232Add
                    JSID = JSID + publicva.RSR232ByteJS
                    If JSID >= 256 Then
                        publicva.RSR232Page = publicva.RSR232Page + JSID \ 256
                        publicva.RSR232Add = JSID Mod 256
                    Else
                        publicva.RSR232Add = JSID
                    End If
                    If (publicva.RSR232Page * 256 + publicva.RSR232Add) >= 1016 Then
                        publicva.F_RSR232_End = True
                    End If
                Case "写频"
                    JSID = publicva.RSR232Add
                    JSID = JSID + publicva.RSR232ByteJS
                    If JSID >= 256 Then
                        publicva.RSR232Page = publicva.RSR232Page + JSID \ 256
                        publicva.RSR232Add = JSID Mod 256
                    Else
                        publicva.RSR232Add = JSID
                    End If
                    ' For a write, F_AllWriet True raises the limit from 1016 to 1032. A UARTCOM
                    ' other than these two cases moves nothing and never sets the end flag.
                    If (publicva.F_AllWriet = False) Then '全片写入
                        If ((publicva.RSR232Page * 256 + publicva.RSR232Add) >= 1016) Then
                            publicva.F_RSR232_End = True
                        End If
                    Else
                        If ((publicva.RSR232Page * 256 + publicva.RSR232Add) >= 1032) Then
                            publicva.F_RSR232_End = True
                        End If
                    End If
            End Select
        End If
    End Sub

End Class

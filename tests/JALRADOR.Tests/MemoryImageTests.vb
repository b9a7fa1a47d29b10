''' <summary>
''' Channel_Data_Write against the read decode at the end of Timer1_Tick: a screen written to
''' Channel_Data_Byte and decoded back must come back the same.
''' </summary>
Public Class MemoryImageTests
    ''' <summary>
    ''' Snapshot compares these twelve channel columns. From index 4 on they are option columns,
    ''' which SetRow fills by list index.
    ''' </summary>
    Shared ReadOnly Cols() As String = {"Column接收频率", "Column发射频率", "Column亚音频解码", "Column亚音频编码", "Column繁忙禁发", "Column宽窄带",
                                        "Column发射功率", "Column扫描添加", "Column扰频", "Column压扩", "ColumnDTMF", "Column静噪模式"}

    ' Every control the decode fills, besides the channel table.
    Private Shared Function Fields(ByVal f As Form1) As Control()
        ' SetFields numbers these controls by position, so reordering them changes the value each
        ' one gets.
        Return {f.NumericUpDown_SQL1_49H_OPEN, f.NumericUpDown_SQL9_49H_OPEN, f.NumericUpDown_SQL1_49H_SHUT, f.NumericUpDown_SQL9_49H_SHUT,
                f.NumericUpDown_SQL1_NOISE_OPEN, f.NumericUpDown_SQL9_NOISE_OPEN, f.NumericUpDown_SQL1_NOISE_SHUT, f.NumericUpDown_SQL9_NOISE_SHUT,
                f.NumericUpDown_SQL1_49H_OPEN_N, f.NumericUpDown_SQL9_49H_OPEN_N, f.NumericUpDown_SQL1_49H_SHUT_N, f.NumericUpDown_SQL9_49H_SHUT_N,
                f.NumericUpDown_SQL1_NOISE_OPEN_N, f.NumericUpDown_SQL9_NOISE_OPEN_N, f.NumericUpDown_SQL1_NOISE_SHUT_N, f.NumericUpDown_SQL9_NOISE_SHUT_N,
                f.TextBox待机低压, f.TextBox待机1级, f.TextBox待机2级, f.TextBox发射低压, f.TextBox发射1级, f.TextBox发射2级, f.TextBox发射最高电压,
                f.TextBox晶体偏差, f.TextBox低频率高功率, f.TextBox中频率高功率, f.TextBox高频率高功率, f.TextBox低频率低功率, f.TextBox中频率低功率,
                f.TextBox高频率低功率, f.TextBox低频率中功率, f.TextBox中频率中功率, f.TextBox高频率中功率, f.TextBox调试VOX等级1级, f.TextBox调试VOX等级9级,
                f.CheckBox按键音, f.CheckBox省电, f.ComboBox语音报号, f.ComboBoxPTT_ID_MODE, f.ComboBox扫描恢复, f.ComboBox静噪等级, f.ComboBox侧键1短按,
                f.ComboBox超时禁发, f.ComboBox声控增益, f.ComboBox侧键2短按, f.ComboBox优先信道, f.ComboBox声控延时时间, f.ComboBox侧键1长按,
                f.ComboBox侧键2长按, f.ComboBox侧键3短按, f.ComboBox侧键3长按, f.ComboBox机型,
                f.NumericUpDownHP_LF, f.NumericUpDownHP_MF, f.NumericUpDownHP_HF, f.NumericUpDownLP_LF, f.NumericUpDownLP_MF, f.NumericUpDownLP_HF,
                f.NumericUpDownMP_LF, f.NumericUpDownMP_MF, f.NumericUpDownMP_HF}
    End Function

    ' Gives every field a value that depends on seed; seeds 1 and 2 differ in every field.
    Private Shared Sub SetFields(ByVal f As Form1, ByVal seed As Integer)
        Dim i As Integer = 0
        ' The model goes first: a new range may clear the table. The flag skips its prompt.
        publicva.F_FreqRangChangMsg = True
        ' The list holds at least four models, so seed 1 picks model 1 and seed 2 picks model 2.
        f.ComboBox机型.SelectedIndex = seed Mod f.ComboBox机型.Items.Count
        For Each c As Control In Fields(f)
            i += 1
            If TypeOf c Is NumericUpDown Then
                ' For the first control (i = 1), seed 1 gives 110 and seed 2 gives 207 when
                ' Maximum allows. Mod (Maximum + 1) keeps any result at or below Maximum.
                CType(c, NumericUpDown).Value = (seed * 97 + i * 13) Mod (CType(c, NumericUpDown).Maximum + 1)
            ElseIf TypeOf c Is TextBox Then
                ' Text boxes get 0 to 255. For the first one, TextBox待机低压 at i = 17, seed 1 gives
                ' 48 and seed 2 gives 79.
                c.Text = CStr((seed * 31 + i) Mod 256)
            ElseIf TypeOf c Is CheckBox Then
                ' Check box states alternate with i, and seeds 1 and 2 give opposite states.
                CType(c, CheckBox).Checked = (seed + i) Mod 2 = 0
            ElseIf c IsNot f.ComboBox机型 Then
                ' The model box is skipped because it was already set first.
                CType(c, ComboBox).SelectedIndex = (seed + i) Mod CType(c, ComboBox).Items.Count
            End If
        Next
        ' Seed 1 fills the start code with fifteen characters and the end code with *#. Seed 2
        ' gives a short start code and an empty end code.
        f.TextBox发射开始码.Text = If(seed = 1, "0123456789ABCD*", "#1")
        f.TextBox发射结束码.Text = If(seed = 1, "*#", "")
    End Sub

    ' The screen as text: the table, then every field.
    Private Shared Function Snapshot(ByVal f As Form1) As List(Of String)
        Dim s As New List(Of String)
        For r As Integer = 0 To 15
            For Each c As String In Cols
                ' CStr turns Nothing into an empty string, so unset and empty cells compare equal.
                s.Add(r & " " & c & " " & CStr(f.DataGridView1(c, r).Value))
            Next
        Next
        For Each c As Control In Fields(f)
            If TypeOf c Is NumericUpDown Then
                s.Add(c.Name & " " & CType(c, NumericUpDown).Value)
            ElseIf TypeOf c Is CheckBox Then
                s.Add(c.Name & " " & CType(c, CheckBox).Checked)
            ElseIf TypeOf c Is ComboBox Then
                ' Combo boxes are recorded by SelectedIndex, so the language of the item text does
                ' not matter.
                s.Add(c.Name & " " & CType(c, ComboBox).SelectedIndex)
            Else
                s.Add(c.Name & " " & c.Text)
            End If
        Next
        s.Add(f.TextBox发射开始码.Text)
        s.Add(f.TextBox发射结束码.Text)
        Return s
    End Function

    Private Shared Sub SetRow(ByVal f As Form1, ByVal r As Integer, ByVal rx As String, ByVal tx As String, ByVal dec As String, ByVal enc As String, ByVal items() As Integer)
        f.DataGridView1("Column接收频率", r).Value = rx
        f.DataGridView1("Column发射频率", r).Value = tx
        f.DataGridView1("Column亚音频解码", r).Value = dec
        f.DataGridView1("Column亚音频编码", r).Value = enc
        For i As Integer = 4 To 11
            ' items holds one list index per option column, in Cols order from Column繁忙禁发 on.
            f.DataGridView1(Cols(i), r).Value = CType(f.DataGridView1.Columns(Cols(i)), DataGridViewComboBoxColumn).Items(items(i - 4))
        Next
    End Sub

    Private Shared Function Image(ByVal pos As Integer, ByVal count As Integer) As Byte()
        Dim b(count - 1) As Byte
        ' Copies count bytes from pos in Channel_Data_Byte, the image that Channel_Data_Write
        ' fills and the decode reads.
        Array.Copy(publicva.Channel_Data_Byte, pos, b, 0, count)
        Return b
    End Function

    Private Shared Sub Tick(ByVal f As Form1)
        ' Timer1_Tick is not public, so it is called through reflection with a Nothing sender.
        GetType(Form1).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ' A finished read runs the decode; state 4 of power debug then loads the power block.
    Private Shared Sub Decode(ByVal f As Form1)
        publicva.F_UARTExit = False
        publicva.JianDouValue = 0
        publicva.RSR232Time = 10
        publicva.RSR232Com = &H52
        publicva.UARTComString = "Read"
        publicva.F_RSR232_End = True
        Tick(f)
        publicva.UARTComString = "PowDebug"
        publicva.RSR232Stact = 4
        publicva.F_PowMsg = True
        Tick(f)
        ' The state and command string go back to 0 and Read so later ticks start plain.
        publicva.RSR232Stact = 0
        publicva.UARTComString = "Read"
    End Sub

    <Fact>
    Sub FullScreen_RoundTrip()
        Dim f As Form1 = MainForm()
        SetFields(f, 1)
        For r As Integer = 0 To 15
            ' Channel_Nop empties all 16 rows, so rows not set below are empty in the expected
            ' snapshot.
            f.Channel_Nop(r)
        Next
        SetRow(f, 0, "446.00625", "446.00625", "67.0", "D023N", {0, 1, 2, 0, 1, 0, 1, 0})
        SetRow(f, 1, "462.56250", "467.56250", "D754I", "254.1", {1, 0, 1, 1, 0, 1, 0, 0})
        ' 123.4 is not in the lists; the decode adds it.
        SetRow(f, 2, "400.00000", "", f.Column亚音频解码.Items(0), "123.4", {1, 1, 0, 0, 0, 1, 1, 0})
        Dim expected As List(Of String) = Snapshot(f)

        f.Channel_Data_Write()
        ' After the write, bytes 16 to 27 and 40 to 43 of the image must hold exactly these
        ' values.
        Assert.Equal(New Byte() {&H25, &H6, &H60, &H44, &H25, &H6, &H60, &H44, &H70, &H6, &H23, &H80}, Image(16, 12))
        Assert.Equal(New Byte() {&H54, &HC7, &H41, &H25}, Image(40, 4))

        ' Seed 2, new rows 1 and 5 and an emptied row 0 change the screen, so only a full decode
        ' brings back the earlier snapshot.
        SetFields(f, 2)
        SetRow(f, 1, "410.00000", "410.00000", "D023N", "67.0", {0, 0, 0, 0, 0, 0, 0, 0})
        SetRow(f, 5, "450.00000", "450.00000", "67.0", "67.0", {0, 0, 0, 0, 0, 0, 0, 0})
        f.Channel_Nop(0)
        Decode(f)

        Assert.Equal(expected, Snapshot(f))
        ' The first range again, so that a later New has no range change to ask about.
        publicva.F_FreqRangChangMsg = True
        f.ComboBox机型.SelectedIndex = 0
    End Sub

    <Fact>
    Sub EmptyChannel_And_NoTone_RoundTrip()
        Dim f As Form1 = MainForm()
        Dim off As String = f.Column亚音频解码.Items(0)
        f.Channel_Nop(0)
        SetRow(f, 1, "446.01875", "446.01875", off, off, {1, 1, 1, 1, 1, 1, 1, 0})
        ' Presetting bytes 16 to 47 lets the checks tell the bytes the write sets from the bytes
        ' it leaves alone.
        For i As Integer = 16 To 47
            publicva.Channel_Data_Byte(i) = &H5A
        Next

        f.Channel_Data_Write()
        ' Empty: both frequencies FF, the rest of the record untouched. No tone: FF FF.
        Assert.All(Image(16, 8), Sub(b) Assert.Equal(CByte(&HFF), b))
        Assert.All(Image(24, 8), Sub(b) Assert.Equal(CByte(&H5A), b))
        Assert.All(Image(40, 4), Sub(b) Assert.Equal(CByte(&HFF), b))
        Assert.All(Image(45, 3), Sub(b) Assert.Equal(CByte(&H5A), b))

        ' Row 0 gets values and row 1 gets tones, so the decode must empty row 0 and set row 1's
        ' tones back to off.
        SetRow(f, 0, "450.00000", "450.00000", "67.0", "67.0", {0, 0, 0, 0, 0, 0, 0, 0})
        f.DataGridView1("Column亚音频解码", 1).Value = "D023N"
        f.DataGridView1("Column亚音频编码", 1).Value = "67.0"
        Decode(f)

        For Each c As String In Cols
            Assert.Equal("", CStr(f.DataGridView1(c, 0).Value))
        Next
        Assert.Equal(off, f.DataGridView1("Column亚音频解码", 1).Value)
        Assert.Equal(off, f.DataGridView1("Column亚音频编码", 1).Value)
    End Sub
End Class

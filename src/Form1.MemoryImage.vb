Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Memory image layout, as the read at the end of Timer1_Tick decodes it. Numbers are BCD,
    ' least significant byte first, so they read as hex digits: a frequency is 4 bytes in 10 Hz
    ' units (446.00625 MHz is 44600625, bytes 25 06 60 44), FF FF FF FF when empty.
    ' A tone is 2 bytes, 4 digits: CTCSS is its tenths of Hz, below 8000 (67.0 is 0670, bytes
    ' 70 06); DCS is 8 (N) or C (I) then the 3 code digits (D023N is 8023, bytes 23 80; D754I
    ' is C754); FFFF is no tone.
    ' A DTMF code is one digit a byte, its place in DTMF_Keys (0-9, A-D as hex, * 14, # 15),
    ' ended by FF.
    Const DTMF_Keys As String = "0123456789ABCD*#"

    ''' <summary>
    ''' The 4 bytes at pos as table text (000.00000), or "" when they hold no BCD number.
    ''' </summary>
    Function Channel_Freq(ByVal pos As Integer) As String
        Dim s As String = Get_Hex(pos, 4)
        If s Like "########" Then
            Return String.Format("{0:000.00000}", CLng(s) / 100000)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' The 2 bytes at pos as tone text ("67.0", "D023N", "D023I"), or the tone lists' off word.
    ''' </summary>
    Function CTCSS_DCS_Freq(ByVal pos As Integer) As String
        Dim s As String = Get_Hex(pos, 2)
        If s Like "[0-7]###" Then
            Return CInt(s.Substring(0, 3)) & "." & s.Substring(3)
        ElseIf s Like "8###" Then
            Return "D" & s.Substring(1) & "N"
        ElseIf s Like "C###" Then
            Return "D" & s.Substring(1) & "I"
        End If
        Return Column亚音频解码.Items(0)
    End Function

    ''' <summary>
    ''' Up to count DTMF digits from pos, stopping at the first byte that is not a digit (FF).
    ''' </summary>
    Function Get_DTMF(ByVal pos As Integer, ByVal count As Integer) As String
        Dim i As Integer
        Dim s As String = ""
        For i = 0 To count - 1
            If Channel_Data_Byte(pos + i) > 15 Then Exit For
            s &= DTMF_Keys(Channel_Data_Byte(pos + i))
        Next
        Return s
    End Function

    ''' <summary>
    ''' Builds Channel_Data_Byte from the screen: the exact inverse of the read decode in Timer1_Tick
    ''' and of the power block state 4 loads. Bytes the decode does not read keep their values.
    ''' </summary>
    Sub Channel_Data_Write()
        Dim J As Integer, i As Integer, pos As Integer, pw As Integer, v As Integer
        Dim flags As Integer
        Dim rx As String, tx As String

        ' Model range at 984: lower then upper limit, 2 bytes each in 100 kHz units.
        If ComboBox机型.SelectedIndex >= 0 Then
            Put_Hex(984, ComboBox机型.Text.Substring(0, 3) & "0")
            Put_Hex(986, ComboBox机型.Text.Substring(4, 3) & "0")
        End If

        ' Channel records. An empty channel writes only its two FF frequencies.
        For J = 0 To CHANNELNUMBEL - 1
            pos = J * 16 + C_CHAddress
            rx = DataGridView1("Column接收频率", J).Value
            tx = DataGridView1("Column发射频率", J).Value
            Put_Freq(pos, rx)
            Put_Freq(pos + 4, tx)
            If "" = rx And "" = tx Then Continue For
            Put_Hex(pos + 8, Tone_Hex(CStr(DataGridView1("Column亚音频解码", J).Value)))
            Put_Hex(pos + 10, Tone_Hex(CStr(DataGridView1("Column亚音频编码", J).Value)))
            flags = (Cell_Index(Column繁忙禁发, J) And 1) Or
                    ((Cell_Index(Column宽窄带, J) And 1) << 2) Or
                    ((Cell_Index(Column扫描添加, J) And 1) << 4) Or
                    ((Cell_Index(Column扰频, J) And 1) << 5) Or
                    ((Cell_Index(Column压扩, J) And 1) << 6) Or
                    ((Cell_Index(ColumnDTMF, J) And 1) << 7)
            ' Power item 2 is Bit1, and Bit3 is then not read; items 0 and 1 are Bit3.
            pw = Cell_Index(Column发射功率, J)
            If pw = 2 Then
                flags = flags Or Bit1 Or (Channel_Data_Byte(pos + 12) And Bit3)
            Else
                flags = flags Or ((pw And 1) << 3)
            End If
            Channel_Data_Byte(pos + 12) = flags
        Next

        ' Calibration block at 880: four single bytes then four 16-bit values high byte first,
        ' twice, then 19 text boxes of one byte each.
        Dim Bytes() As NumericUpDown = {NumericUpDown_SQL1_49H_OPEN, NumericUpDown_SQL9_49H_OPEN, NumericUpDown_SQL1_49H_SHUT, NumericUpDown_SQL9_49H_SHUT,
                                        NumericUpDown_SQL1_49H_OPEN_N, NumericUpDown_SQL9_49H_OPEN_N, NumericUpDown_SQL1_49H_SHUT_N, NumericUpDown_SQL9_49H_SHUT_N}
        Dim Words() As NumericUpDown = {NumericUpDown_SQL1_NOISE_OPEN, NumericUpDown_SQL9_NOISE_OPEN, NumericUpDown_SQL1_NOISE_SHUT, NumericUpDown_SQL9_NOISE_SHUT,
                                        NumericUpDown_SQL1_NOISE_OPEN_N, NumericUpDown_SQL9_NOISE_OPEN_N, NumericUpDown_SQL1_NOISE_SHUT_N, NumericUpDown_SQL9_NOISE_SHUT_N}
        Dim Texts() As TextBox = {TextBox待机低压, TextBox待机1级, TextBox待机2级, TextBox发射低压, TextBox发射1级, TextBox发射2级,
                                  TextBox发射最高电压, TextBox晶体偏差, TextBox低频率高功率, TextBox中频率高功率, TextBox高频率高功率,
                                  TextBox低频率低功率, TextBox中频率低功率, TextBox高频率低功率, TextBox低频率中功率, TextBox中频率中功率,
                                  TextBox高频率中功率, TextBox调试VOX等级1级, TextBox调试VOX等级9级}
        For i = 0 To 7
            pos = 880 + (i \ 4) * 12
            Channel_Data_Byte(pos + (i Mod 4)) = CInt(Bytes(i).Value) And &HFF
            Channel_Data_Byte(pos + 4 + (i Mod 4) * 2) = (CInt(Words(i).Value) >> 8) And &HFF
            Channel_Data_Byte(pos + 5 + (i Mod 4) * 2) = CInt(Words(i).Value) And &HFF
        Next
        ' A box that holds no number from 0 to 255 leaves its byte as it is.
        For i = 0 To Texts.Length - 1
            If Integer.TryParse(Texts(i).Text, v) AndAlso v >= 0 AndAlso v <= 255 Then
                Channel_Data_Byte(904 + i) = v
            End If
        Next

        ' DTMF start and end codes, 15 digits each.
        Put_DTMF(928, TextBox发射开始码.Text)
        Put_DTMF(992, TextBox发射结束码.Text)

        ' Options at 960 (bit 7 is not read) and the list indexes after it.
        Channel_Data_Byte(960) = (Channel_Data_Byte(960) And Bit7) Or
                                 If(CheckBox按键音.Checked, Bit0, 0) Or If(CheckBox省电.Checked, Bit1, 0) Or
                                 ((ComboBox语音报号.SelectedIndex And 3) << 2) Or
                                 ((ComboBoxPTT_ID_MODE.SelectedIndex And 3) << 4) Or
                                 ((ComboBox扫描恢复.SelectedIndex And 1) << 6)
        Channel_Data_Byte(961) = ComboBox静噪等级.SelectedIndex And &HFF
        Channel_Data_Byte(962) = ComboBox侧键1短按.SelectedIndex And &HFF
        Channel_Data_Byte(963) = ComboBox超时禁发.SelectedIndex And &HFF
        Channel_Data_Byte(964) = (ComboBox声控增益.SelectedIndex + 1) And &HFF
        Channel_Data_Byte(965) = ComboBox侧键2短按.SelectedIndex And &HFF
        ' Item 0 is no priority channel (FF); item n+1 is channel n.
        Channel_Data_Byte(966) = (ComboBox优先信道.SelectedIndex - 1) And &HFF
        Channel_Data_Byte(967) = ComboBox声控延时时间.SelectedIndex And &HFF
        Channel_Data_Byte(968) = ComboBox侧键1长按.SelectedIndex And &HFF
        Channel_Data_Byte(969) = ComboBox侧键2长按.SelectedIndex And &HFF
        Channel_Data_Byte(970) = ComboBox侧键3短按.SelectedIndex And &HFF
        Channel_Data_Byte(971) = ComboBox侧键3长按.SelectedIndex And &HFF

        ' Power calibration at 1008: high, low, mid power, each low, mid, high frequency.
        Dim Pow() As NumericUpDown = {NumericUpDownHP_LF, NumericUpDownHP_MF, NumericUpDownHP_HF,
                                      NumericUpDownLP_LF, NumericUpDownLP_MF, NumericUpDownLP_HF,
                                      NumericUpDownMP_LF, NumericUpDownMP_MF, NumericUpDownMP_HF}
        For i = 0 To 8
            Channel_Data_Byte(1008 + i) = CInt(Pow(i).Value) And &HFF
        Next
    End Sub

    ''' <summary>
    ''' The count bytes from pos as hex digits, the last byte first.
    ''' </summary>
    Private Function Get_Hex(ByVal pos As Integer, ByVal count As Integer) As String
        Dim i As Integer
        Dim s As String = ""
        For i = count - 1 To 0 Step -1
            s &= Channel_Data_Byte(pos + i).ToString("X2")
        Next
        Return s
    End Function

    ''' <summary>
    ''' Stores hex digits (an even number of them) from pos, the last two first.
    ''' </summary>
    Private Sub Put_Hex(ByVal pos As Integer, ByVal digits As String)
        Dim i As Integer
        For i = 0 To digits.Length \ 2 - 1
            Channel_Data_Byte(pos + i) = Convert.ToByte(digits.Substring(digits.Length - 2 * i - 2, 2), 16)
        Next
    End Sub

    Private Sub Put_Freq(ByVal pos As Integer, ByVal text As String)
        If "" = text Then
            Put_Hex(pos, "FFFFFFFF")
        Else
            Put_Hex(pos, CLng(CDbl(text) * 100000).ToString("00000000"))
        End If
    End Sub

    ''' <summary>
    ''' Tone text as its 4 hex digits; the off word and anything else that is no tone give FFFF.
    ''' </summary>
    Private Function Tone_Hex(ByVal text As String) As String
        Dim v As Double
        If text Like "D###[NI]" Then
            Return If(text.EndsWith("N"), "8", "C") & text.Substring(1, 3)
        End If
        If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v) AndAlso v >= 0 AndAlso v < 799.95 Then
            Return CInt(v * 10).ToString("0000")
        End If
        Return "FFFF"
    End Function

    Private Function Cell_Index(ByVal col As DataGridViewComboBoxColumn, ByVal row As Integer) As Integer
        Return col.Items.IndexOf(DataGridView1(col.Name, row).Value)
    End Function

    ''' <summary>
    ''' Writes the first 15 characters of text from pos, a character that is no DTMF digit as FF,
    ''' and fills the rest of the 15 bytes with FF.
    ''' </summary>
    Private Sub Put_DTMF(ByVal pos As Integer, ByVal text As String)
        Dim i As Integer
        text = text.ToUpper
        For i = 0 To 14
            If i < text.Length Then
                Channel_Data_Byte(pos + i) = DTMF_Keys.IndexOf(text(i)) And &HFF
            Else
                Channel_Data_Byte(pos + i) = &HFF
            End If
        Next
    End Sub
End Class

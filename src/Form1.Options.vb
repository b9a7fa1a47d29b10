' Drives the radio's options page: password-gated panels, read and write jobs, DTMF key filters,
' model frequency range, tone columns and output-power tuning. Each job button sets the shared
' fields F_Debugging, F_DebuggingType, UARTCom and UARTComString, commits pending grid edits with
' EndEdit, and then opens a modal dialog. The grid's tone columns keep the decode and encode
' drop-down lists in step, adding any new tone to both. Power tuning needs Button启动调试 first, which
' sets UARTComString to "PowDebug". After that, each NumericUpDown change or click sends a frame
' through SerialPort1 only while RSR232Stact is 4.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '当前机型对应的频率参数
    '密码确认
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Compares against a fixed literal. A match shows both hidden group boxes and a miss hides
        ' them. For a Language other than the three listed, no message appears but visibility is
        ' still set.
        If TextBox密码.Text = "771081" Then
            Select Case Language
                Case "en"
                    MsgBox("Congratulations to you, I'm feeling lucky !!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("恭喜你，手气不错哦!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHT"
                    MsgBox("恭喜你，手氣不錯哦!!!", MsgBoxStyle.Exclamation, Type)
            End Select
            GroupBox7.Visible = True
            GroupBox5.Visible = True
        Else
            Select Case Language
                Case "en"
                    MsgBox("Password is incorrect , please re- enter!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("密码错误，请重输入!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHT"
                    MsgBox("密碼錯誤請重輸入!!!", MsgBoxStyle.Exclamation, Type)
            End Select
            GroupBox7.Visible = False
            GroupBox5.Visible = False
        End If
        ' Cleared on both branches, so each attempt has to be typed again.
        TextBox密码.Text = ""
    End Sub

    Private Sub Button参数读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参数读频.Click
        ' Same settings as the write button below except UARTComString. F_DebuggingType False,
        ' unlike Button2, which sets it True.
        F_Debugging = True
        F_DebuggingType = False                                                                                                                                               '指定写频模式为读写
        UARTCom = &H80
        UARTComString = "Read"
        ' EndEdit pushes any cell still being edited into the grid, so a half-typed value is
        ' included in the job.
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        读频提示框.ShowDialog()
    End Sub

    Private Sub Button参数写频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参数写频.Click
        F_Debugging = True
        F_DebuggingType = False                                                                                                                                               '指定写频模式为读写
        UARTCom = &H80
        UARTComString = "Write"
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        写频提示框.ShowDialog()
    End Sub

    Private Sub TextBoxPTTID码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPTTID码.KeyPress
        ' Lets through digits, '#', '*', A–D in either case and backspace, and setting Handled to
        ' True drops every other key. Char.IsDigit also accepts non-ASCII Unicode digits. Text
        ' pasted in does not raise KeyPress and is not filtered.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox遥晕_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox遥晕.KeyPress
        ' Same DTMF key filter as TextBoxPTTID码.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox遥毙_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox遥毙.KeyPress
        ' Same DTMF key filter as TextBoxPTTID码.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox激活_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox激活.KeyPress
        ' Same DTMF key filter as TextBoxPTTID码.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''修改ComboBox机型下拉框
    Private Sub ComboBox机型_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox机型.SelectedIndexChanged
        Dim myStr As String
        Dim txt_Value As Double
        ' Characters 0–2 and 4–6 of the model text are read as MHz and scaled by 100000. For text
        ' starting "400-470", Min becomes 40000000 and Max becomes 47000000. Text shorter than 7
        ' characters or non-numeric in those places throws here.
        Dim MaxFreq_temp As Integer = CDbl(ComboBox机型.Text.Substring(4, 3)) * 100000
        Dim MinFreq_temp As Integer = CDbl(ComboBox机型.Text.Substring(0, 3)) * 100000
        '频段相同，不进行改变
        If MaxFreq_temp = MaxFreq And MinFreq_temp = MinFreq Then Exit Sub
        Dim MSG As MsgBoxResult
        ' One-shot flag: when set, the prompt is skipped and treated as Yes, and the flag is reset
        ' so the next change asks again.
        If F_FreqRangChangMsg Then
            F_FreqRangChangMsg = False
            MSG = MsgBoxResult.Yes
        Else
            Select Case Language
                Case "en"
                    myStr = "Failed to respond, Clr Data!!!"
                Case "zh-CHS"
                    myStr = "频段不同，清除数据！"
                Case "zh-CHT"
                    myStr = "频段不同，清除数据！"
            End Select
            MSG = MsgBox(myStr, vbYesNo, Type)
        End If
        ' On No, MaxFreq and MinFreq keep the old range even though the combo box now shows the
        ' new model.
        If MSG = MsgBoxResult.Yes Then
            ToolStripStatusLabel频率范围.Text = ComboBox机型.Text
            MaxFreq = MaxFreq_temp
            MinFreq = MinFreq_temp
            Try
                ' Each channel's receive frequency is scaled the same way. For example, "435.125"
                ' gives 43512500, which fits 40000000–47000000.
                For i = 0 To CHANNELNUMBEL - 1
                    If "" <> DataGridView1("Column接收频率", i).Value Then
                        txt_Value = DataGridView1("Column接收频率", i).Value * 100000
                        ' The first channel outside the new range clears all CHANNELNUMBEL
                        ' channels through Channel_Nop and stops. Channels in range are left
                        ' untouched.
                        If MaxFreq < txt_Value Or txt_Value < MinFreq Then
                            For j = 0 To CHANNELNUMBEL - 1
                                Channel_Nop(j)
                            Next
                            Exit Sub
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try

        End If

    End Sub
    ''' <summary>
    ''' 读写信道数据后的格式检查和处理程序
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        ' Row of the cell being validated, used to write the normalized tone back into the same
        ' row.
        Dim TEMP_Row As Integer = DataGridView1.CurrentCell.RowIndex
        Dim ToneValue As Double
        Dim DataStrValue As String
        '判断当前列是否是下拉框的项目
        If Not (DataGridView1.CurrentCell.ColumnIndex = 2 Or DataGridView1.CurrentCell.ColumnIndex = 3) Then Exit Sub
        ' Empty input and the first entry of the encode list are accepted as they are.
        If e.FormattedValue = "" Or Column亚音频编码.Items.IndexOf(e.FormattedValue) = 0 Then Exit Sub
        ' A digital code must be exactly 5 characters, start with "D" and end with "N" or "I", for
        ' example "D023N". Anything else is left unchanged.
        If e.FormattedValue.Substring(0, 1) = "D" Then
            DataStrValue = e.FormattedValue
            If DataStrValue.Length <> 5 Then
                Exit Sub
            End If
            If DataStrValue.Substring(0, 1) <> "D" Then
                Exit Sub
            End If
            If DataStrValue.Substring(4, 1) = "N" Or DataStrValue.Substring(4, 1) = "I" Then
            Else
                Exit Sub
            End If
        Else
            Try
                ' Anything that does not convert to a number is left unchanged.
                ToneValue = e.FormattedValue
            Catch ex As Exception
                Exit Sub
            End Try
            ' Only 15–254.1 is normalized. Inside that range "{0:###.0}" gives one decimal, so 100
            ' becomes "100.0" and 88.5 stays "88.5".
            If ToneValue > 254.1 Or ToneValue < 15 Then
                DataStrValue = Column亚音频解码.Items.Item(0)
                Exit Sub
            Else
                DataStrValue = String.Format("{0:###.0}", ToneValue)
            End If
        End If
        '新输入的值没在列表里，将新的数据存储入cbb下拉框
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then

            ' A combo-box cell accepts only values in its Items list. The normalized text is added
            ' to both lists and written into the cell, so the same tone can be chosen in either
            ' column.
            If Column亚音频解码.Items.Contains(e.FormattedValue) = False Then
                If Column亚音频解码.Items.Contains(DataStrValue) = False Then Column亚音频解码.Items.Add(DataStrValue)
                DataGridView1("Column亚音频解码", TEMP_Row).Value = DataStrValue
                If Column亚音频编码.Items.Contains(DataStrValue) = False Then
                    Column亚音频编码.Items.Add(DataStrValue)
                End If

            End If
        End If
        ' Mirror of the decode branch for the encode column.
        If DataGridView1.CurrentCell.ColumnIndex = 3 Then
            If (Column亚音频编码.Items.Contains(e.FormattedValue) = False) Then
                If Column亚音频编码.Items.Contains(DataStrValue) = False Then Column亚音频编码.Items.Add(DataStrValue)
                DataGridView1("Column亚音频编码", TEMP_Row).Value = DataStrValue
                If Column亚音频解码.Items.Contains(DataStrValue) = False Then
                    Column亚音频解码.Items.Add(DataStrValue)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the tone to the decode list and, in that case only, to the encode list, then returns
    ''' the text unchanged. A tone already in the decode list is not checked against the encode
    ''' list. With no As clause the result is typed Object.
    ''' </summary>
    Function CTCSSConfig(ByVal temp As String)
        If Column亚音频解码.Items.Contains(temp) = False Then
            Column亚音频解码.Items.Add(temp)
            If Column亚音频编码.Items.Contains(temp) = False Then
                Column亚音频编码.Items.Add(temp)
            End If
        End If
        Return (temp)
    End Function
    ''修改  写频保存
    Private Sub Button修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button修改.Click
        ' Normal user write: F_Debugging False and command &H82, where the parameter buttons use
        ' &H80.
        F_Debugging = False
        ' Unlike the parameter read and write buttons, this leaves F_DebuggingType at whatever it
        ' was last set to. "Write" makes the end of the job close the dialog like a write.
        UARTCom = &H82      '指定写频模式为写入
        UARTComString = "Write"
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        写频提示框.ShowDialog()
    End Sub

    Private Sub ComboBox侧键1短按_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox侧键1短按.SelectedIndexChanged
    End Sub

    Private Sub ComboBox侧键1长按_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox侧键1长按.SelectedIndexChanged
    End Sub

    Private Sub ComboBox侧键2短按_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox侧键2短按.SelectedIndexChanged
    End Sub

    Private Sub ComboBox侧键2长按_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox侧键2长按.SelectedIndexChanged
    End Sub
    'Debug 写入  写频保存
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only button that sets F_DebuggingType True. Otherwise matches Button参数写频.
        F_Debugging = True
        F_DebuggingType = True '指定写频模式为写入
        UARTCom = &H80
        UARTComString = "Write"
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        写频提示框.ShowDialog()
    End Sub
    ''' <summary>
    ''' 门限值1
    ''' </summary>
    Private Sub NumericUpDown_SQL9_49H_SHUT_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_SQL9_49H_SHUT.ValueChanged
    End Sub
    ''' <summary>
    ''' 静噪2门限
    ''' </summary>
    Private Sub NumericUpDownnoise2_th_h_w_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownnoise2_th_h_w.ValueChanged
    End Sub
    ''DTMF码的起始/结束数字ABCD

    Private Sub TextBox发射开始码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox发射开始码.KeyPress
        ' Same DTMF key filter as TextBoxPTTID码.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox发射结束码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox发射结束码.KeyPress
        ' Same DTMF key filter as TextBoxPTTID码.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = vbBack Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 调试模式输入密码按钮
    ''' </summary>
    Private Sub ButtonDebugMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDebugMode.Click
        ' A match shows GroupBox9 and any miss hides it. The entry box is cleared afterwards
        ' either way.
        If TextBoxDebugParrword.Text = "LS338A" Then
            Select Case Language
                Case "en"
                    MsgBox("Parrword OK！", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("密码正确！", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHT"
                    MsgBox("密码正确！", MsgBoxStyle.Exclamation, Type)
            End Select
            GroupBox9.Visible = True
        Else
            Select Case Language
                Case "en"
                    MsgBox("Parrword ERROR！", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("密码错误！", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHT"
                    MsgBox("密码错误！", MsgBoxStyle.Exclamation, Type)
            End Select
            GroupBox9.Visible = False
        End If
        TextBoxDebugParrword.Text = ""
    End Sub

    ''' <summary>
    ''' 调试模式下的读数
    ''' </summary>
    Private Sub Button启动调试_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button启动调试.Click
        ' The power ValueChanged handlers send only while UARTComString equals "PowDebug", so this
        ' must be set before the start call.
        UARTComString = "PowDebug"
        RSR232_Start(&H52, &H3, &HF0)
    End Sub

    Private Sub NumericUpDownLP_LF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLP_LF.MouseClick
        ' ValueChanged fires only when the value changes. Calling it on click resends the current
        ' value.
        NumericUpDownLP_LF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownLP_MF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLP_MF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownLP_MF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownLP_HF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLP_HF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownLP_HF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownMP_LF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownMP_LF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownMP_LF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownMP_MF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownMP_MF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownMP_MF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownMP_HF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownMP_HF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownMP_HF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownHP_LF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHP_LF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownHP_LF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownHP_MF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHP_MF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownHP_MF_ValueChanged(sender, e)
    End Sub

    Private Sub NumericUpDownHP_HF_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHP_HF.MouseClick
        ' Resends the current value on click, as for NumericUpDownLP_LF.
        NumericUpDownHP_HF_ValueChanged(sender, e)
    End Sub
    ''' <summary>
    ''' 输出功率调试
    ''' </summary>
    Private Sub NumericUpDownLP_LF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLP_LF.ValueChanged
        ' While F_PowMsg is set, value changes are ignored and nothing is sent.
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            ' Sends only when RSR232Stact is 4. In any other state the new value is kept in the
            ' control but not sent.
            If RSR232Stact = 4 Then

                ' Label72 is set red and the other eight are set black, so it is the only one of
                ' these nine labels shown in red.
                Label72.ForeColor = Color.Red

                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black


                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black

                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                ' The frame is built in the receive buffer, so every byte this does not set keeps
                ' what the last exchange left there.
                Rsr232ReceivedBuffe(0) = &H67
                ' The control's Decimal value is narrowed into byte 7.
                Rsr232ReceivedBuffe(7) = NumericUpDownLP_LF.Value
                Rsr232ReceivedBuffe(13) = &H3
                ' Length comes from byte 3 plus 4, so byte 3 must already hold the payload length.
                ' For example, a 10 there sends 14 bytes.
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub
End Class

' Sends live power-tuning changes to the device over SerialPort1, and handles leaving debug mode
' and starting a full write. Each of the eight NumericUpDown handlers rewrites one byte of the
' shared Rsr232ReceivedBuffe frame, turns its own label red and the rest black, and transmits the
' frame. Sending happens only while UARTComString is "PowDebug", RSR232Stact is 4 and F_PowMsg is
' clear. The frame, state variables and flags all live in the publicva module, so what gets sent
' depends on what earlier code left in the buffer. The write-all button switches UARTComString
' away from "PowDebug", which stops these live sends.
Imports System
Imports System.Threading
Imports System.IO.Ports
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the LP_MF value into slot 8 with selector 4. Every slot handler keeps the selector
    ''' equal to its slot minus 4, so slots 4 to 12 map to selectors 0 to 8: HP_LF is slot 4 with
    ''' selector 0, and MP_HF is slot 12 with selector 8.
    ''' </summary>
    Private Sub NumericUpDownLP_MF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLP_MF.ValueChanged
        ' While F_PowMsg is True, value changes send nothing, so code that fills these controls
        ' from device data can set it first to avoid echoing each value back.
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            ' RSR232Stact value 4 is the only state in which a tuning frame is sent; in any other
            ' state the change stays local to the control.
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Red
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                ' The received-data buffer doubles as the outgoing frame. Only byte 0, one value
                ' slot and byte 13 are rewritten, so the other slots keep whatever was last stored
                ' there and go out unchanged.
                Rsr232ReceivedBuffe(0) = &H67
                ' CByte raises OverflowException for values outside 0 to 255 and rounds fractions,
                ' so the control's Minimum and Maximum must keep values within a byte.
                Rsr232ReceivedBuffe(8) = CByte(NumericUpDownLP_MF.Value)
                Rsr232ReceivedBuffe(13) = &H4
                ' Frame length is byte 3 plus 4. If byte 3 holds 10, then 14 bytes (indices 0 to
                ' 13) are written, just enough to include the selector at byte 13. Write runs on
                ' the UI thread and throws if SerialPort1 is not open.
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If

        End If
    End Sub

    Private Sub NumericUpDownLP_HF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLP_HF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Red
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(9) = CByte(NumericUpDownLP_HF.Value)
                Rsr232ReceivedBuffe(13) = &H5
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves debug mode. It sends command 98 through RSR232_SendCom, swaps which debug button is
    ''' enabled, raises F_UARTExit and clears every label highlight.
    ''' </summary>
    Private Sub Button退出调试_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button退出调试.Click
        Call RSR232_SendCom(98)
        Button启动调试.Enabled = True
        Button退出调试.Enabled = False
        F_UARTExit = True
        ' Label72 is reset here, as in every tuning handler in this file, and none of them ever
        ' sets it red.
        Label72.ForeColor = Color.Black
        Label73.ForeColor = Color.Black
        Label80.ForeColor = Color.Black
        Label83.ForeColor = Color.Black
        Label82.ForeColor = Color.Black
        Label81.ForeColor = Color.Black
        Label86.ForeColor = Color.Black
        Label85.ForeColor = Color.Black
        Label84.ForeColor = Color.Black
    End Sub



    Private Sub NumericUpDownMP_LF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownMP_LF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Red
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(10) = CByte(NumericUpDownMP_LF.Value)
                Rsr232ReceivedBuffe(13) = &H6
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    Private Sub NumericUpDownMP_MF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownMP_MF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Red
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(11) = CByte(NumericUpDownMP_MF.Value)
                Rsr232ReceivedBuffe(13) = &H7
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    Private Sub NumericUpDownMP_HF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownMP_HF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Red
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(12) = CByte(NumericUpDownMP_HF.Value)
                Rsr232ReceivedBuffe(13) = &H8
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    Private Sub NumericUpDownHP_LF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHP_LF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Red
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(4) = CByte(NumericUpDownHP_LF.Value)
                ' Selector 0 is still written explicitly, because byte 13 otherwise keeps the
                ' selector from the previous handler.
                Rsr232ReceivedBuffe(13) = &H0
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    Private Sub NumericUpDownHP_MF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHP_MF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Red
                Label84.ForeColor = Color.Black
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(5) = CByte(NumericUpDownHP_MF.Value)
                Rsr232ReceivedBuffe(13) = &H1
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    Private Sub NumericUpDownHP_HF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHP_HF.ValueChanged
        If F_PowMsg Then
            Exit Sub
        End If
        If UARTComString = "PowDebug" Then
            If RSR232Stact = 4 Then
                Label72.ForeColor = Color.Black
                Label73.ForeColor = Color.Black
                Label80.ForeColor = Color.Black
                Label83.ForeColor = Color.Black
                Label82.ForeColor = Color.Black
                Label81.ForeColor = Color.Black
                Label86.ForeColor = Color.Black
                Label85.ForeColor = Color.Black
                Label84.ForeColor = Color.Red
                Rsr232ReceivedBuffe(0) = &H67
                Rsr232ReceivedBuffe(6) = CByte(NumericUpDownHP_HF.Value)
                Rsr232ReceivedBuffe(13) = &H2
                SerialPort1.Write(Rsr232ReceivedBuffe, 0, Rsr232ReceivedBuffe(3) + 4)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets F_AllWriet, command &amp;H80 and mode "Write" before opening the modal 写频提示框 dialog.
    ''' Changing UARTComString away from "PowDebug" also silences the live tuning handlers above.
    ''' </summary>
    Private Sub ButtonAll_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAll_Write.Click
        F_AllWriet = True
        UARTCom = &H80
        UARTComString = "Write"
        ' EndEdit commits any cell still being edited in both grids, so their current values are
        ' in place before the dialog opens. Without it, a half-typed cell would stay uncommitted.
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        写频提示框.ShowDialog()

    End Sub

End Class

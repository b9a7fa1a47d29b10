' Turns two key presses on the form into existing button handlers, each gated by its own checkbox
' and by 写频提示框.Button1 being enabled, and starts 写频提示框.Timer1 just before the handler runs.
Imports System.Math
Imports System.Drawing.Color
Partial Public Class Form1
    Private Sub Form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F8 Then
            If CheckBox整机快捷键.Checked = True Then
                If 写频提示框.Button1.Enabled = True Then
                    写频提示框.Timer1.Enabled = True
                    ButtonAll_Write_Click(sender, e)
                End If
            End If
        End If
        ' Pressing either Ctrl key on its own reports ControlKey, so Ctrl starts
        ' ToolStripButton4_Click whatever the Alt in the checkbox name suggests.
        If e.KeyCode = Keys.ControlKey Then
            If CheckBox写频快捷键Alt.Checked = True Then
                If 写频提示框.Button1.Enabled = True Then
                    写频提示框.Timer1.Enabled = True
                    ToolStripButton4_Click(sender, e)
                End If
            End If
        End If
    End Sub
End Class

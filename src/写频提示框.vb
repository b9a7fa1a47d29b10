' Starts a serial transfer through Form1 and tracks it on a progress bar, picking the command and
' range from shared flags such as UARTCom and F_Debugging. It fades in when shown and out when
' closing; Button1 or one Timer1 tick starts a transfer, and Button2 aborts through
' Form1.RSR232_Exit.
Imports System.Threading
Public Class 写频提示框
    ''' <summary>
    ''' Re-enables Button1 and clears progress so the next start begins from zero.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.RSR232_Exit()
        Button1.Enabled = True
        ProgressBar写频.Value = 0
        Me.Close()
    End Sub

    Private Sub 写频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Fades out in 0.1 opacity steps every 50 ms, with DoEvents keeping messages flowing.
        Dim i As Double = 1
        Do
            Thread.Sleep(50)

            Application.DoEvents()


            Me.Opacity = i
            Me.Refresh()
            i = (i - 0.1)
        Loop Until i < 0
        e.Cancel = False

    End Sub

    Private Sub 写频提示框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Byte:    0000"

        Me.Opacity = 0
        Me.Refresh()

    End Sub

    Private Sub 写频提示框_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim i As Double = 0
        Do
            Thread.Sleep(50)

            Application.DoEvents()


            Me.Opacity = i
            Me.Refresh()
            i = (i + 0.1)
        Loop Until i > 1


    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Channel_Data_Write()
        ' In debugging mode the range is 1024 or 80 steps, depending on F_DebuggingType; otherwise
        ' only "Write" starts a transfer, over 1016 steps, or 1032 when F_AllWriet is set.
        If (UARTCom = &H80) Then
            If F_Debugging = True Then
                If F_DebuggingType = True Then
                    Form1.RSR232_Start(87, 0, 0)
                    ProgressBar写频.Maximum = 1024

                Else
                    Form1.RSR232_Start(87, 3, 112)
                    ProgressBar写频.Maximum = 80
                End If
                UARTCom = &H80

            Else
                Select Case UARTComString
                    Case "Read"

                    Case "Write"
                        Form1.RSR232_Start(87, 0, 0)
                        ProgressBar写频.Maximum = 1016
                        If F_AllWriet = True Then
                            ProgressBar写频.Maximum = 1032

                        End If

                    Case "PowDebug"

                End Select
                UARTCom = &H80
            End If
        ElseIf (UARTCom = &H82) Then
            ' UARTCom &H82 sends &H40 instead, over 16 steps, and copies the new password text
            ' from Form1.
            Form1.RSR232_Start(87, &H40, 0) '发送写频命令
            ProgressBar写频.Maximum = 16
            UARTNewParrword = Form1.TextBox写频新密码.Text

        End If

        ' If F_COM_TrueOrFlase is set, the dialog closes at once with Button1 still enabled.
        If F_COM_TrueOrFlase = True Then
            Me.Close()
            Exit Sub
        End If

        Button1.Enabled = False
        ProgressBar写频.Value = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Button1_Click(sender, e)
    End Sub
End Class

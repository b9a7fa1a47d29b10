' Read-side twin of the write dialog: Button1 starts a transfer through Form1 with command 82,
' Button2 aborts through Form1.RSR232_Exit, and the form fades in and out in 40 ms steps.
Imports System.Threading
Public Class 读频提示框
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Re-enables Button1 and clears progress for the next attempt.
        Form1.RSR232_Exit()
        Button1.Enabled = True
        ProgressBar读频.Value = 0
        Me.Close()
    End Sub

    Private Sub 读频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim i As Double = 1
        Do
            Thread.Sleep(40)
            Application.DoEvents()
            Me.Opacity = i
            Me.Refresh()
            i = (i - 0.1)
        Loop Until i < 0
        e.Cancel = False
    End Sub

    Private Sub 读频提示框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Byte:    0000"

        ' Starts transparent so the Shown handler's loop can raise opacity from 0 past 1.
        Me.Opacity = 0
        Me.Refresh()

    End Sub

    Private Sub 读频提示框_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim i As Double = 0

        Do
            Thread.Sleep(40)


            Application.DoEvents()


            Me.Opacity = i
            Me.Refresh()
            i = (i + 0.1)
        Loop Until i > 1

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Channel_Data_Write()
        ' Debugging mode uses arguments 3 and 112 over 80 steps; otherwise it uses 0 and 0 over
        ' 1016. UARTCom &H82 starts nothing.
        If (UARTCom = &H80) Then
            If F_Debugging = True Then
                Form1.RSR232_Start(82, 3, 112) '发送读频命令
                ProgressBar读频.Maximum = 80
                UARTCom = &H80

            Else
                Form1.RSR232_Start(82, 0, 0) '发送读频命令
                ProgressBar读频.Maximum = 1016
                UARTCom = &H80

            End If
        ElseIf (UARTCom = &H82) Then

        End If

        ' A set F_COM_TrueOrFlase closes the dialog at once, leaving Button1 enabled.
        If F_COM_TrueOrFlase = True Then
            Me.Close()
            Exit Sub
        End If

        Button1.Enabled = False
        ProgressBar读频.Value = 0
    End Sub



End Class

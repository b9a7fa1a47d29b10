' Handles the main form's menu and toolbar commands and draws its custom visuals. The GroupBox
' paint handlers redraw each frame as black lines with a gap for the caption, and the RowPostPaint
' handlers number grid rows from 1. The read and write menu items set the shared fields
' F_Debugging, UARTCom and UARTComString, commit any pending grid edits, and then open a modal
' dialog. Open and save use file dialogs limited to .dac files and pass the chosen path to
' ReadLine_Text or WriteLine_Text. Each toolbar button forwards to a menu item through
' PerformClick, so both routes run the same code.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the caption at x=6, y=0 in black, then a one-pixel frame with its top edge at y=7,
    ''' inset to Width-2 and Height-2 so it stays inside the control; the next four handlers repeat
    ''' this drawing for their own group boxes.
    ''' </summary>
    Private Sub GroupBox侧键1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox侧键1.Paint
        e.Graphics.DrawString(GroupBox侧键1.Text, GroupBox侧键1.Font, Brushes.Black, 6, 0)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '上横线的左边
        ' The right part of the top line starts 8 pixels past the measured caption width, leaving
        ' a gap for the text. For example, a caption 40 pixels wide makes this segment run from
        ' x=48 to Width-2, while the left segment covers x=1 to 8.
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox侧键1.Text, GroupBox侧键1.Font).Width + 8, 7, GroupBox侧键1.Width - 2, 7) '上横线的右边
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox侧键1.Height - 2) '左竖线
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox侧键1.Height - 2, GroupBox侧键1.Width - 2, GroupBox侧键1.Height - 2) '下横线
        e.Graphics.DrawLine(Pens.Black, GroupBox侧键1.Width - 2, 7, GroupBox侧键1.Width - 2, GroupBox侧键1.Height - 2) '右竖线
    End Sub
    Private Sub GroupBox侧键_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox侧键.Paint
        e.Graphics.DrawString(GroupBox侧键.Text, GroupBox侧键.Font, Brushes.Black, 6, 0)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '上横线的左边
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox侧键.Text, GroupBox侧键.Font).Width + 8, 7, GroupBox侧键.Width - 2, 7) '上横线的右边
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox侧键.Height - 2) '左竖线
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox侧键.Height - 2, GroupBox侧键.Width - 2, GroupBox侧键.Height - 2) '下横线
        e.Graphics.DrawLine(Pens.Black, GroupBox侧键.Width - 2, 7, GroupBox侧键.Width - 2, GroupBox侧键.Height - 2) '右竖线
    End Sub
    Private Sub GroupBoxDTMF_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBoxDTMF.Paint
        e.Graphics.DrawString(GroupBoxDTMF.Text, GroupBoxDTMF.Font, Brushes.Black, 6, 0)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '上横线的左边
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBoxDTMF.Text, GroupBoxDTMF.Font).Width + 8, 7, GroupBoxDTMF.Width - 2, 7) '上横线的右边
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBoxDTMF.Height - 2) '左竖线
        e.Graphics.DrawLine(Pens.Black, 1, GroupBoxDTMF.Height - 2, GroupBoxDTMF.Width - 2, GroupBoxDTMF.Height - 2) '下横线
        e.Graphics.DrawLine(Pens.Black, GroupBoxDTMF.Width - 2, 7, GroupBoxDTMF.Width - 2, GroupBoxDTMF.Height - 2) '右竖线
    End Sub
    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        e.Graphics.DrawString(GroupBox1.Text, GroupBox1.Font, Brushes.Black, 6, 0)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '上横线的左边
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox1.Text, GroupBox1.Font).Width + 8, 7, GroupBox1.Width - 2, 7) '上横线的右边
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox1.Height - 2) '左竖线
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox1.Height - 2, GroupBox1.Width - 2, GroupBox1.Height - 2) '下横线
        e.Graphics.DrawLine(Pens.Black, GroupBox1.Width - 2, 7, GroupBox1.Width - 2, GroupBox1.Height - 2) '右竖线
    End Sub
    ''' <summary>
    ''' Draws the same black frame as GroupBox侧键1, using this box's own size and caption.
    ''' </summary>
    Private Sub GroupBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox2.Paint
        e.Graphics.DrawString(GroupBox2.Text, GroupBox1.Font, Brushes.Black, 6, 0)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7) '上横线的左边
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox2.Text, GroupBox2.Font).Width + 8, 7, GroupBox2.Width - 2, 7) '上横线的右边
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox2.Height - 2) '左竖线
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox2.Height - 2, GroupBox2.Width - 2, GroupBox2.Height - 2) '下横线
        e.Graphics.DrawLine(Pens.Black, GroupBox2.Width - 2, 7, GroupBox2.Width - 2, GroupBox2.Height - 2) '右竖线
    End Sub
    Private Sub GroupBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub
    ''' <summary>
    ''' Runs after each row is painted and draws a 1-based row number over the row's left edge, in
    ''' the row-header foreground colour.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim NumberBrush As Drawing.Brush = New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
        ' RowIndex is zero-based, so the first row (index 0) shows "1". The text sits 10 pixels
        ' right of and 5 pixels below the row's top-left corner.
        e.Graphics.DrawString((e.RowIndex + 1).ToString, DataGridView1.DefaultCellStyle.Font, NumberBrush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        ' A new brush is created on every row paint, so it is disposed here to release its GDI
        ' handle.
        NumberBrush.Dispose()
    End Sub

    ''' <summary>
    ''' Same row numbering as DataGridView1, using DataGridView2's colours and font.
    ''' </summary>
    Private Sub DataGridView2_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Dim NumberBrush As Drawing.Brush = New SolidBrush(DataGridView2.RowHeadersDefaultCellStyle.ForeColor)
        e.Graphics.DrawString((e.RowIndex + 1).ToString, DataGridView2.DefaultCellStyle.Font, NumberBrush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        NumberBrush.Dispose()
    End Sub

    Private Sub 读频RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读频RToolStripMenuItem.Click
        ' These shared fields are set before the dialog opens, so they already hold this command's
        ' values while the modal dialog runs.
        F_Debugging = False
        UARTCom = &H80
        UARTComString = "Read"
        ' EndEdit commits any cell that is still being edited, so the grid data includes the
        ' user's last change before the dialog opens.
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        读频提示框.ShowDialog()
    End Sub

    Private Sub 关于TCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于TCToolStripMenuItem.Click
        AboutBox关于.ShowDialog()
    End Sub

    Private Sub 写频WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写频WToolStripMenuItem.Click
        F_Debugging = False
        ' Only the write path clears F_AllWriet; the read handler leaves it as it is.
        F_AllWriet = False
        UARTCom = &H80
        UARTComString = "Write"
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        写频提示框.ShowDialog()
    End Sub

    ''' <summary>
    ''' Commits pending edits first, so an in-progress cell edit is not left open over the reset
    ''' data. It then calls Type_Option_Reset once and Channel_Nop once for each channel index.
    ''' </summary>
    Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        Type_Option_Reset()
        ' The loop runs from 0 to CHANNELNUMBEL-1, so each channel index is passed exactly once.
        For i As Integer = 0 To CHANNELNUMBEL - 1 Step 1
            Channel_Nop(i)
        Next
    End Sub

    ''' <summary>
    ''' Only DataGridView1 gets EndEdit here. The dialog starts empty, shows only .dac files, and
    ''' loads the chosen file through ReadLine_Text.
    ''' </summary>
    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click
        DataGridView1.EndEdit()
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        ' Reuses the save dialog's last path as the starting folder. If that assignment throws,
        ' the dialog starts at C:\ instead.
        Try
            OpenFileDialog1.InitialDirectory = SaveFileDialog1.FileName  '设置初始化目录为当前目录
        Catch ex As Exception
            OpenFileDialog1.InitialDirectory = "C:\"
        End Try
        ' RestoreDirectory makes the dialog reset the process's current directory after it closes,
        ' so later relative paths are not affected by where the user browsed.
        OpenFileDialog1.RestoreDirectory = True
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        ' Nothing is loaded unless the user confirms with OK; cancelling leaves the current data
        ' unchanged.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ReadLine_Text(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the open handler: it commits edits in DataGridView1 and seeds the starting folder
    ''' from the open dialog's last path, falling back to C:\ if that throws.
    ''' </summary>
    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        DataGridView1.EndEdit()
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Title = "保存"
        SaveFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        Try
            SaveFileDialog1.InitialDirectory = OpenFileDialog1.FileName   '设置初始化目录为当前目录
        Catch ex As Exception
            SaveFileDialog1.InitialDirectory = "C:\"
        End Try
        SaveFileDialog1.FilterIndex = 1
        ' CreatePrompt asks before creating a new file, and OverwritePrompt asks before replacing
        ' an existing one. The file is written only after the user confirms with OK.
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True '检查已存在的文件名 

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '得到文件名
            WriteLine_Text(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        ' Close raises the form's closing events rather than ending the process directly.
        Close()
    End Sub

    ''' <summary>
    ''' PerformClick raises the menu item's Click event, so the toolbar buttons run exactly the same
    ''' handler code as the menu items.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        新建NToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        打开OToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        保存SToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        写频WToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        读频RToolStripMenuItem.PerformClick()
    End Sub


End Class

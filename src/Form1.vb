' Declares one part of the partial Form1 class: the Windows Forms controls the form holds. They
' include a menu strip, a tool strip and a status strip, open and save file dialogs, a timer, and
' a tab control with a data grid and groups of check boxes and combo boxes. Each control is a
' Friend WithEvents field, so any part of the class can bind handlers to it with Handles clauses,
' and other code in the assembly can reach it.
Imports System.IO.Ports
Imports System.io


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them moves its
    ''' Handles-bound handlers from the old instance to the new one. Until a control is assigned,
    ''' the field is Nothing and no handler runs.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读频RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写频WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于TCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Unlike the other menu entries, this is a ToolStripComboBox hosted in the menu, so it holds a
    ''' list of choices and a selected text rather than acting as a clickable item.
    ''' </summary>
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' A click on a toolbar button raises only that button's own Click event, so any behaviour it
    ''' shares with a menu item depends on the handlers bound to each.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' ShowDialog on these dialogs returns a DialogResult and exposes the chosen path in FileName;
    ''' neither dialog opens or writes a file by itself.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread while Enabled is true, so its handlers
    ''' can touch these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox省电 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox按键音 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox超时禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox声控增益 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox静噪等级 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl嵌入信息 As System.Windows.Forms.TabControl
    Friend WithEvents ComboBox紧急呼叫开关 As System.Windows.Forms.ComboBox
    Friend WithEvents Label紧急呼叫开关 As System.Windows.Forms.Label
    Friend WithEvents ComboBox尾音消除 As System.Windows.Forms.ComboBox
    Friend WithEvents Label尾音消除 As System.Windows.Forms.Label
    Friend WithEvents CheckBox拒绝紧急报警 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox声控开关 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox声控延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDTMF As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox双音码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双音码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox首位码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label首位码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox双音码静音时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双音码静音时间 As System.Windows.Forms.Label

End Class

''' <summary>
''' Drives the main window through its menus, buttons and cells and checks what the user sees: start
''' state, option lists, the About box, saving and reopening, the kept language, channel editing,
''' the model-range prompt, the engineering unlock and the port refresh. Tests share the form from
''' MainForm(), and Restart makes the next call build and load a new window. Actions that may open a
''' message box run inside Answering with the reply to give, and its result is compared with 0 or 1.
''' </summary>
Public Class MainWindowTests

    ' Disposes the default instance, as closing the program does, and lets the next MainForm()
    ' start a new one with the language the program has at start.
    Private Shared Function Restart() As Form1
        Global.JALRADOR.My.MyProject.Forms.Form1 = Nothing
        ' The language test finds zh-CHT after Restart, so the loaded window takes its language
        ' from the saved setting, not from this en.
        publicva.Language = "en"
        Return MainForm()
    End Function

    <Fact>
    Sub Starts_with_sixteen_channels_and_the_first_model()
        Dim f As Form1 = MainForm()
        Assert.Equal(16, f.DataGridView1.RowCount)
        Assert.Equal(0, f.ComboBox机型.SelectedIndex)
        Assert.Equal("400-475MHz", f.ComboBox机型.Text)
    End Sub

    <Fact>
    Sub Every_option_list_is_filled()
        Dim f As Form1 = MainForm()
        Dim boxes As New List(Of ComboBox)
        ' walk recurses into each child's Controls, so combo boxes inside group boxes and tab
        ' pages are found too.
        Dim walk As Action(Of Control) = Sub(c)
                                             For Each child As Control In c.Controls
                                                 If TypeOf child Is ComboBox Then boxes.Add(child)
                                                 walk(child)
                                             Next
                                         End Sub
        walk(f)
        ' A page taken out of the window is no longer reached from the form, so these pages are
        ' walked on their own.
        For Each tab As TabPage In {f.TabPage3, f.TabPage5, f.TabPage6}
            walk(tab)
        Next
        Assert.NotEmpty(boxes)
        For Each box In boxes
            Assert.True(box.Items.Count > 0, box.Name)
            For Each item In box.Items
                Assert.False(String.IsNullOrEmpty(item), box.Name)
            Next
        Next
        Assert.Equal(17, f.ComboBox优先信道.Items.Count)
        Assert.Equal(10, f.ComboBox静噪等级.Items.Count)
    End Sub

    <Fact>
    Sub About_shows_the_version()
        Dim f As Form1 = MainForm()
        Dim shown As String = Nothing
        ' The menu click returns only once the About box has closed. So while it is open, this
        ' Timer's Tick polls every 200 ms, copies the version label once the box is visible and
        ' closes it, which lets PerformClick return to the assertion.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim box = Global.JALRADOR.My.MyProject.Forms.AboutBox关于
                               If box.Visible Then
                                   t.Stop()
                                   shown = box.LabelVersion.Text
                                   box.Close()
                               End If
                           End Sub
        t.Start()
        f.关于TCToolStripMenuItem.PerformClick()
        Assert.Equal("V 1.0.4", shown)
    End Sub

    <Fact>
    Sub Save_new_open_gives_back_channels_and_options()
        Dim f As Form1 = MainForm()
        Dim file As String = Path.GetTempFileName()
        f.新建NToolStripMenuItem.PerformClick()
        f.DataGridView1.Item("Column接收频率", 2).Value = "435.12500"
        f.DataGridView1.Item("Column发射频率", 2).Value = "436.00000"
        f.DataGridView1.Item("Column亚音频解码", 2).Value = "88.5"
        ' The encode cell holds the text CTCSSConfig makes from 123.4, so the stored value is in
        ' the form's own format.
        f.DataGridView1.Item("Column亚音频编码", 2).Value = f.CTCSSConfig("123.4")
        f.DataGridView1.Item("Column繁忙禁发", 2).Value = f.Column繁忙禁发.Items(0)
        f.DataGridView1.Item("Column宽窄带", 2).Value = f.Column宽窄带.Items(1)
        f.DataGridView1.Item("Column发射功率", 2).Value = f.Column发射功率.Items(2)
        f.DataGridView1.Item("Column扫描添加", 2).Value = f.Column扫描添加.Items(0)
        f.DataGridView1.Item("Column扰频", 2).Value = f.Column扰频.Items(1)
        f.DataGridView1.Item("Column压扩", 2).Value = f.Column压扩.Items(0)
        f.DataGridView1.Item("ColumnDTMF", 2).Value = f.ColumnDTMF.Items(1)
        f.DataGridView1.Item("Column静噪模式", 2).Value = f.Column静噪模式.Items(2)
        f.ComboBox静噪等级.SelectedIndex = 7
        f.CheckBox按键音.Checked = False
        f.NumericUpDownHP_MF.Value = 77
        f.TextBox发射开始码.Text = "123#"
        f.DataGridView2.Item("Column别名", 4).Value = "AB"
        f.WriteLine_Text(file)
        ' Row 2 is captured as one value per column, so the reopened row must match it cell by
        ' cell.
        Dim saved As Object() = Row(f, 2)

        f.新建NToolStripMenuItem.PerformClick()
        ' HP_MF is zeroed after New, so reading 77 back shows the value came from the file.
        f.NumericUpDownHP_MF.Value = 0
        Assert.Equal("", f.DataGridView1.Item("Column接收频率", 2).Value)
        f.ReadLine_Text(file)

        Assert.Equal(saved, Row(f, 2))
        Assert.Equal("", f.DataGridView1.Item("Column接收频率", 3).Value)
        Assert.Equal(7, f.ComboBox静噪等级.SelectedIndex)
        Assert.False(f.CheckBox按键音.Checked)
        Assert.Equal(77D, f.NumericUpDownHP_MF.Value)
        Assert.Equal("123#", f.TextBox发射开始码.Text)
        Assert.Equal("AB", f.DataGridView2.Item("Column别名", 4).Value)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Sub Language_is_kept_across_a_restart_and_keeps_the_table()
        ' The setting file name is appended straight to the startup path, with no separator.
        ' Deleting it first means the file checked below is the one written at start.
        Dim setting As String = Application.StartupPath & "语言"
        IO.File.Delete(setting)
        Dim f As Form1 = Restart()
        Assert.Equal("en", publicva.Language)
        Assert.True(IO.File.Exists(setting))

        f.新建NToolStripMenuItem.PerformClick()
        f.DataGridView1.Item("Column接收频率", 0).Value = "440.00000"
        f.DataGridView1.Item("Column发射频率", 0).Value = "440.00000"
        f.DataGridView1.Item("Column亚音频解码", 0).Value = f.Column亚音频解码.Items(0)
        f.DataGridView1.Item("Column亚音频编码", 0).Value = "D023N"
        For Each c As DataGridViewComboBoxColumn In {f.Column繁忙禁发, f.Column宽窄带, f.Column发射功率, f.Column扫描添加, f.Column扰频, f.Column压扩, f.ColumnDTMF, f.Column静噪模式}
            f.DataGridView1.Item(c.Name, 0).Value = c.Items(1)
        Next
        f.ToolStripLabel繁.PerformClick()
        Assert.Equal("zh-CHT", publicva.Language)
        Assert.Equal("440.00000", f.DataGridView1.Item("Column接收频率", 0).Value)
        Assert.Equal("關", f.DataGridView1.Item("Column亚音频解码", 0).Value)
        Assert.Equal("D023N", f.DataGridView1.Item("Column亚音频编码", 0).Value)
        Assert.Equal("窄帶", f.DataGridView1.Item("Column宽窄带", 0).Value)

        Restart()
        ' Restart set en, yet the new window comes up in zh-CHT, read back from the setting file.
        Assert.Equal("zh-CHT", publicva.Language)
        MainForm().ToolStripLabel2.PerformClick()
        Assert.Equal("en", publicva.Language)
    End Sub

    ' Types text into a cell and ends the edit, as the user's typing and Enter do.
    Private Shared Sub Type(f As Form1, column As String, r As Integer, text As String)
        ' BeginEdit, the editing control and EndEdit make the grid run its end-of-edit handling,
        ' as typed input does.
        f.DataGridView1.CurrentCell = f.DataGridView1.Item(column, r)
        f.DataGridView1.BeginEdit(True)
        f.DataGridView1.EditingControl.Text = text
        f.DataGridView1.EndEdit()
    End Sub

    <Fact>
    Sub Channel_editing_snaps_fills_checks_the_range_and_follows_the_tone()
        Dim f As Form1 = MainForm()
        f.新建NToolStripMenuItem.PerformClick()
        ' 430.0123 comes back as 430.01250, a multiple of the 0.00625 step that 446.00625 also
        ' fits. The transmit cell copies the receive cell, and power takes the third entry.
        Assert.Equal(0, Answering(DialogResult.OK, Sub()
                                                       Type(f, "Column接收频率", 0, "430.0123")
                                                       Type(f, "Column接收频率", 1, "446.00625")
                                                       ' Typing 88.5 as the decode tone also sets the
                                                       ' encode tone to 88.5 and squelch mode to the third
                                                       ' entry.
                                                       Type(f, "Column亚音频解码", 0, "88.5")
                                                   End Sub))
        Assert.Equal("430.01250", f.DataGridView1.Item("Column接收频率", 0).Value)
        Assert.Equal("430.01250", f.DataGridView1.Item("Column发射频率", 0).Value)
        Assert.Equal(f.Column发射功率.Items(2), f.DataGridView1.Item("Column发射功率", 0).Value)
        Assert.Equal(f.Column信道.Items(0), f.DataGridView1.Item("Column信道", 0).Value)
        Assert.Equal(f.Column信道.Items(1), f.DataGridView1.Item("Column信道", 1).Value)
        Assert.Equal(f.Column静噪模式.Items(2), f.DataGridView1.Item("Column静噪模式", 0).Value)
        Assert.Equal("88.5", f.DataGridView1.Item("Column亚音频编码", 0).Value)

        ' Outside the model range (400-475MHz): the message, and the whole row is emptied.
        Assert.Equal(1, Answering(DialogResult.OK, Sub() Type(f, "Column接收频率", 1, "500")))
        Assert.Equal("", f.DataGridView1.Item("Column接收频率", 1).Value)
        Assert.Equal("", f.DataGridView1.Item("Column发射频率", 1).Value)
        Assert.Equal("", f.DataGridView1.Item("Column发射功率", 1).Value)
    End Sub

    <Fact>
    Sub A_new_model_range_asks_then_clears_every_channel_or_keeps_the_old_range()
        Dim f As Form1 = MainForm()
        f.新建NToolStripMenuItem.PerformClick()
        ' False lets the model change ask before clearing; SetFields sets it True to skip the
        ' prompt.
        publicva.F_FreqRangChangMsg = False
        f.DataGridView1.Item("Column接收频率", 3).Value = "470.00000"
        f.DataGridView1.Item("Column接收频率", 5).Value = "435.00000"
        Dim range As String = f.ToolStripStatusLabel频率范围.Text

        Assert.Equal(1, Answering(DialogResult.No, Sub() f.ComboBox机型.SelectedIndex = 2))
        Assert.Equal(range, f.ToolStripStatusLabel频率范围.Text)
        Assert.Equal("470.00000", f.DataGridView1.Item("Column接收频率", 3).Value)

        ' Answering Yes moves to 450-520MHz and empties all 16 receive cells. Row 3 at 470 MHz is
        ' cleared even though it lies inside the new range.
        Assert.Equal(1, Answering(DialogResult.Yes, Sub() f.ComboBox机型.SelectedIndex = 3))
        Assert.Equal("450-520MHz", f.ToolStripStatusLabel频率范围.Text)
        For i As Integer = 0 To 15
            Assert.Equal("", f.DataGridView1.Item("Column接收频率", i).Value)
        Next
        Answering(DialogResult.Yes, Sub() f.ComboBox机型.SelectedIndex = 0)
    End Sub

    <Fact>
    Sub Engineering_unlock_shows_the_groups_only_for_the_right_entry()
        Dim f As Form1 = MainForm()
        f.TabControl嵌入信息.SelectedTab = f.TabPage4
        ' GroupBox5's page is taken out of the window at load, so the box is read on its own.
        f.GroupBox5.Parent = Nothing
        ' The right entry comes a second time so the groups must reappear after a wrong entry and
        ' an empty entry have hidden them.
        For Each entry As String In {"771081", "771080", "771081", ""}
            f.TextBox密码.Text = entry
            Assert.Equal(1, Answering(DialogResult.OK, Sub() f.Button1.PerformClick()))
            Assert.Equal(entry = "771081", f.GroupBox7.Visible)
            Assert.Equal(entry = "771081", f.GroupBox5.Visible)
            Assert.Equal("", f.TextBox密码.Text)
        Next
        f.GroupBox5.Parent = f.TabPage5
        f.TabControl嵌入信息.SelectedIndex = 0
    End Sub

    <Fact>
    Sub Refreshing_the_port_list_keeps_the_chosen_port()
        Dim f As Form1 = MainForm()
        Dim ports As ComboBox = f.COMToolStripMenuItem.ComboBox
        f.COMToolStripMenuItem.PerformClick()
        ' A port that has gone since the last refresh stood before the chosen one.
        ports.Items.Insert(0, "/dev/jalrador-gone")
        ' The chosen port sits behind the inserted gone port, so when the refresh drops that port
        ' its index falls by one. That is why the check compares text first and then the stored
        ' index.
        ports.SelectedIndex = ports.Items.Count - 1
        Dim chosen As String = ports.Text
        f.COMToolStripMenuItem.PerformClick()
        Assert.Equal(chosen, ports.Text)
        Assert.Equal(ports.SelectedIndex, publicva.COM_SelectIndex)
        ports.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Values come out in column order, so Assert.Equal on two arrays compares the rows cell by
    ''' cell.
    ''' </summary>
    Private Shared Function Row(f As Form1, r As Integer) As Object()
        Dim values As New List(Of Object)
        For Each c As DataGridViewColumn In f.DataGridView1.Columns
            values.Add(f.DataGridView1.Item(c.Index, r).Value)
        Next
        Return values.ToArray()
    End Function
End Class

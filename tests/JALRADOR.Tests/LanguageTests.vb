''' <summary>
''' Checks that switching language from the toolbar relabels labels, menus and option lists while
''' the channel table keeps its contents. The test fills row 3 of a new table and switches to
''' Simplified, then Traditional Chinese. After each switch, AssertRowKept compares the row count,
''' frequencies, tones and the eight option cells, each against its list's second item in the
''' current language. The Finally block switches back to English even when an assertion fails, so
''' the language change does not carry into later tests.
''' </summary>
Public Class LanguageTests

    <Fact>
    Sub Chinese_buttons_translate_the_window_and_keep_the_table()
        Dim f As Form1 = MainForm()
        Dim options As DataGridViewComboBoxColumn() = {f.Column繁忙禁发, f.Column宽窄带, f.Column发射功率, f.Column扫描添加, f.Column扰频, f.Column压扩, f.ColumnDTMF, f.Column静噪模式}
        f.新建NToolStripMenuItem.PerformClick()
        f.DataGridView1.Item("Column接收频率", 3).Value = "435.12500"
        f.DataGridView1.Item("Column发射频率", 3).Value = "436.00000"
        f.DataGridView1.Item("Column亚音频解码", 3).Value = "88.5"
        f.DataGridView1.Item("Column亚音频编码", 3).Value = "D023N"
        For Each c In options
            ' Items(1) is each list's second entry; for the band column, that is the narrow entry
            ' the checks expect in each language.
            f.DataGridView1.Item(c.Name, 3).Value = c.Items(1)
        Next
        Dim rows As Integer = f.DataGridView1.RowCount
        Try
            f.ToolStripLabel1.PerformClick()
            Assert.Equal("zh-CHS", publicva.Language)
            Assert.Equal("紧急呼叫开关", f.Label紧急呼叫开关.Text)
            Assert.Equal("帮助(&H)", f.帮助HToolStripMenuItem.Text)
            Assert.Equal("本地报警", f.ComboBox紧急呼叫开关.Items(1))
            AssertRowKept(f, rows, options, "窄带")

            f.ToolStripLabel繁.PerformClick()
            Assert.Equal("zh-CHT", publicva.Language)
            Assert.Equal("緊急呼叫開關", f.Label紧急呼叫开关.Text)
            Assert.Equal("幫助(&H)", f.帮助HToolStripMenuItem.Text)
            Assert.Equal("本地報警", f.ComboBox紧急呼叫开关.Items(1))
            AssertRowKept(f, rows, options, "窄帶")
        Finally
            f.ToolStripLabel2.PerformClick()
        End Try
        Assert.Equal("Emergency call", f.Label紧急呼叫开关.Text)
        Assert.Equal("Local alarm", f.ComboBox紧急呼叫开关.Items(1))
        AssertRowKept(f, rows, options, "Narrow")
    End Sub

    ' The row set above, with every option shown in the list's current language.
    Private Shared Sub AssertRowKept(f As Form1, rows As Integer, options As DataGridViewComboBoxColumn(), narrow As String)
        Assert.Equal(rows, f.DataGridView1.RowCount)
        Assert.Equal("435.12500", f.DataGridView1.Item("Column接收频率", 3).Value)
        Assert.Equal("436.00000", f.DataGridView1.Item("Column发射频率", 3).Value)
        Assert.Equal("88.5", f.DataGridView1.Item("Column亚音频解码", 3).Value)
        Assert.Equal("D023N", f.DataGridView1.Item("Column亚音频编码", 3).Value)
        Assert.Equal(narrow, f.DataGridView1.Item("Column宽窄带", 3).Value)
        For Each c In options
            Assert.Equal(c.Items(1), f.DataGridView1.Item(c.Name, 3).Value)
        Next
        ' Row 4 must stay empty, so a switch that shifted or copied rows would fail here.
        Assert.Equal("", f.DataGridView1.Item("Column接收频率", 4).Value)
    End Sub
End Class

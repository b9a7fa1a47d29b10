Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeChannelTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ComboBox自动复位时间.Items.AddRange(New Object() {resources.GetString("ComboBox自动复位时间.Items"), resources.GetString("ComboBox自动复位时间.Items1"), resources.GetString("ComboBox自动复位时间.Items2"), resources.GetString("ComboBox自动复位时间.Items3"), resources.GetString("ComboBox自动复位时间.Items4"), resources.GetString("ComboBox自动复位时间.Items5"), resources.GetString("ComboBox自动复位时间.Items6"), resources.GetString("ComboBox自动复位时间.Items7"), resources.GetString("ComboBox自动复位时间.Items8"), resources.GetString("ComboBox自动复位时间.Items9")})
        resources.ApplyResources(Me.ComboBox自动复位时间, "ComboBox自动复位时间")
        Me.ComboBox自动复位时间.Name = "ComboBox自动复位时间"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBox特殊码延时
        '
        Me.ComboBox特殊码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox特殊码延时.FormattingEnabled = True
        Me.ComboBox特殊码延时.Items.AddRange(New Object() {resources.GetString("ComboBox特殊码延时.Items"), resources.GetString("ComboBox特殊码延时.Items1"), resources.GetString("ComboBox特殊码延时.Items2"), resources.GetString("ComboBox特殊码延时.Items3"), resources.GetString("ComboBox特殊码延时.Items4"), resources.GetString("ComboBox特殊码延时.Items5"), resources.GetString("ComboBox特殊码延时.Items6"), resources.GetString("ComboBox特殊码延时.Items7"), resources.GetString("ComboBox特殊码延时.Items8"), resources.GetString("ComboBox特殊码延时.Items9")})
        resources.ApplyResources(Me.ComboBox特殊码延时, "ComboBox特殊码延时")
        Me.ComboBox特殊码延时.Name = "ComboBox特殊码延时"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ComboBox预载波时间
        '
        Me.ComboBox预载波时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox预载波时间.FormattingEnabled = True
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1"), resources.GetString("ComboBox预载波时间.Items2"), resources.GetString("ComboBox预载波时间.Items3"), resources.GetString("ComboBox预载波时间.Items4"), resources.GetString("ComboBox预载波时间.Items5"), resources.GetString("ComboBox预载波时间.Items6"), resources.GetString("ComboBox预载波时间.Items7"), resources.GetString("ComboBox预载波时间.Items8"), resources.GetString("ComboBox预载波时间.Items9")})
        resources.ApplyResources(Me.ComboBox预载波时间, "ComboBox预载波时间")
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'TextBoxPTTID码
        '
        Me.TextBoxPTTID码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBoxPTTID码, "TextBoxPTTID码")
        Me.TextBoxPTTID码.Name = "TextBoxPTTID码"
        '
        'LabelPTTID码
        '
        resources.ApplyResources(Me.LabelPTTID码, "LabelPTTID码")
        Me.LabelPTTID码.Name = "LabelPTTID码"
        '
        'ComboBoxPTTID
        '
        Me.ComboBoxPTTID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID.FormattingEnabled = True
        Me.ComboBoxPTTID.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID.Items"), resources.GetString("ComboBoxPTTID.Items1"), resources.GetString("ComboBoxPTTID.Items2"), resources.GetString("ComboBoxPTTID.Items3")})
        resources.ApplyResources(Me.ComboBoxPTTID, "ComboBoxPTTID")
        Me.ComboBoxPTTID.Name = "ComboBoxPTTID"
        '
        'CheckBox侧音
        '
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.Checked = True
        Me.CheckBox侧音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        '
        'LabelPTTID
        '
        resources.ApplyResources(Me.LabelPTTID, "LabelPTTID")
        Me.LabelPTTID.Name = "LabelPTTID"
        '
        'ComboBox双音码延时时间
        '
        Me.ComboBox双音码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双音码延时时间.FormattingEnabled = True
        Me.ComboBox双音码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码延时时间.Items"), resources.GetString("ComboBox双音码延时时间.Items1"), resources.GetString("ComboBox双音码延时时间.Items2"), resources.GetString("ComboBox双音码延时时间.Items3")})
        resources.ApplyResources(Me.ComboBox双音码延时时间, "ComboBox双音码延时时间")
        Me.ComboBox双音码延时时间.Name = "ComboBox双音码延时时间"
        '
        'Label双音码延时时间
        '
        resources.ApplyResources(Me.Label双音码延时时间, "Label双音码延时时间")
        Me.Label双音码延时时间.Name = "Label双音码延时时间"
        '
        'ComboBox首位码延时时间
        '
        Me.ComboBox首位码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox首位码延时时间.FormattingEnabled = True
        Me.ComboBox首位码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox首位码延时时间.Items"), resources.GetString("ComboBox首位码延时时间.Items1"), resources.GetString("ComboBox首位码延时时间.Items2"), resources.GetString("ComboBox首位码延时时间.Items3"), resources.GetString("ComboBox首位码延时时间.Items4"), resources.GetString("ComboBox首位码延时时间.Items5"), resources.GetString("ComboBox首位码延时时间.Items6"), resources.GetString("ComboBox首位码延时时间.Items7"), resources.GetString("ComboBox首位码延时时间.Items8"), resources.GetString("ComboBox首位码延时时间.Items9")})
        resources.ApplyResources(Me.ComboBox首位码延时时间, "ComboBox首位码延时时间")
        Me.ComboBox首位码延时时间.Name = "ComboBox首位码延时时间"
        '
        'Label首位码延时时间
        '
        resources.ApplyResources(Me.Label首位码延时时间, "Label首位码延时时间")
        Me.Label首位码延时时间.Name = "Label首位码延时时间"
        '
        'ComboBox双音码静音时间
        '
        Me.ComboBox双音码静音时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双音码静音时间.FormattingEnabled = True
        Me.ComboBox双音码静音时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码静音时间.Items"), resources.GetString("ComboBox双音码静音时间.Items1"), resources.GetString("ComboBox双音码静音时间.Items2"), resources.GetString("ComboBox双音码静音时间.Items3")})
        resources.ApplyResources(Me.ComboBox双音码静音时间, "ComboBox双音码静音时间")
        Me.ComboBox双音码静音时间.Name = "ComboBox双音码静音时间"
        '
        'Label双音码静音时间
        '
        resources.ApplyResources(Me.Label双音码静音时间, "Label双音码静音时间")
        Me.Label双音码静音时间.Name = "Label双音码静音时间"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox监听)
        Me.GroupBox3.Controls.Add(Me.Label监听)
        Me.GroupBox3.Controls.Add(Me.CheckBox扫描)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.Label扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描回复信道模式)
        Me.GroupBox2.Controls.Add(Me.Label双监控信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox双监控信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox主信道)
        Me.GroupBox2.Controls.Add(Me.Label主信道)
        Me.GroupBox2.Controls.Add(Me.Label扫描回复信道模式)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ComboBox扫描指定信道
        '
        Me.ComboBox扫描指定信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描指定信道.FormattingEnabled = True
        Me.ComboBox扫描指定信道.Items.AddRange(New Object() {resources.GetString("ComboBox扫描指定信道.Items"), resources.GetString("ComboBox扫描指定信道.Items1"), resources.GetString("ComboBox扫描指定信道.Items2"), resources.GetString("ComboBox扫描指定信道.Items3"), resources.GetString("ComboBox扫描指定信道.Items4"), resources.GetString("ComboBox扫描指定信道.Items5"), resources.GetString("ComboBox扫描指定信道.Items6"), resources.GetString("ComboBox扫描指定信道.Items7"), resources.GetString("ComboBox扫描指定信道.Items8"), resources.GetString("ComboBox扫描指定信道.Items9"), resources.GetString("ComboBox扫描指定信道.Items10"), resources.GetString("ComboBox扫描指定信道.Items11"), resources.GetString("ComboBox扫描指定信道.Items12"), resources.GetString("ComboBox扫描指定信道.Items13"), resources.GetString("ComboBox扫描指定信道.Items14"), resources.GetString("ComboBox扫描指定信道.Items15")})
        resources.ApplyResources(Me.ComboBox扫描指定信道, "ComboBox扫描指定信道")
        Me.ComboBox扫描指定信道.Name = "ComboBox扫描指定信道"
        '
        'Label扫描指定信道
        '
        resources.ApplyResources(Me.Label扫描指定信道, "Label扫描指定信道")
        Me.Label扫描指定信道.Name = "Label扫描指定信道"
        '
        'ComboBox扫描回复信道模式
        '
        Me.ComboBox扫描回复信道模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描回复信道模式.FormattingEnabled = True
        Me.ComboBox扫描回复信道模式.Items.AddRange(New Object() {resources.GetString("ComboBox扫描回复信道模式.Items"), resources.GetString("ComboBox扫描回复信道模式.Items1"), resources.GetString("ComboBox扫描回复信道模式.Items2")})
        resources.ApplyResources(Me.ComboBox扫描回复信道模式, "ComboBox扫描回复信道模式")
        Me.ComboBox扫描回复信道模式.Name = "ComboBox扫描回复信道模式"
        '
        'Label双监控信道
        '
        resources.ApplyResources(Me.Label双监控信道, "Label双监控信道")
        Me.Label双监控信道.Name = "Label双监控信道"
        '
        'ComboBox双监控信道
        '
        Me.ComboBox双监控信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双监控信道.FormattingEnabled = True
        Me.ComboBox双监控信道.Items.AddRange(New Object() {resources.GetString("ComboBox双监控信道.Items"), resources.GetString("ComboBox双监控信道.Items1"), resources.GetString("ComboBox双监控信道.Items2"), resources.GetString("ComboBox双监控信道.Items3"), resources.GetString("ComboBox双监控信道.Items4"), resources.GetString("ComboBox双监控信道.Items5"), resources.GetString("ComboBox双监控信道.Items6"), resources.GetString("ComboBox双监控信道.Items7"), resources.GetString("ComboBox双监控信道.Items8"), resources.GetString("ComboBox双监控信道.Items9"), resources.GetString("ComboBox双监控信道.Items10"), resources.GetString("ComboBox双监控信道.Items11"), resources.GetString("ComboBox双监控信道.Items12"), resources.GetString("ComboBox双监控信道.Items13"), resources.GetString("ComboBox双监控信道.Items14"), resources.GetString("ComboBox双监控信道.Items15"), resources.GetString("ComboBox双监控信道.Items16")})
        resources.ApplyResources(Me.ComboBox双监控信道, "ComboBox双监控信道")
        Me.ComboBox双监控信道.Name = "ComboBox双监控信道"
        '
        'ComboBox主信道
        '
        Me.ComboBox主信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox主信道.FormattingEnabled = True
        Me.ComboBox主信道.Items.AddRange(New Object() {resources.GetString("ComboBox主信道.Items"), resources.GetString("ComboBox主信道.Items1"), resources.GetString("ComboBox主信道.Items2"), resources.GetString("ComboBox主信道.Items3"), resources.GetString("ComboBox主信道.Items4"), resources.GetString("ComboBox主信道.Items5"), resources.GetString("ComboBox主信道.Items6"), resources.GetString("ComboBox主信道.Items7"), resources.GetString("ComboBox主信道.Items8"), resources.GetString("ComboBox主信道.Items9"), resources.GetString("ComboBox主信道.Items10"), resources.GetString("ComboBox主信道.Items11"), resources.GetString("ComboBox主信道.Items12"), resources.GetString("ComboBox主信道.Items13"), resources.GetString("ComboBox主信道.Items14"), resources.GetString("ComboBox主信道.Items15")})
        resources.ApplyResources(Me.ComboBox主信道, "ComboBox主信道")
        Me.ComboBox主信道.Name = "ComboBox主信道"
        '
        'Label主信道
        '
        resources.ApplyResources(Me.Label主信道, "Label主信道")
        Me.Label主信道.Name = "Label主信道"
        '
        'Label扫描回复信道模式
        '
        resources.ApplyResources(Me.Label扫描回复信道模式, "Label扫描回复信道模式")
        Me.Label扫描回复信道模式.Name = "Label扫描回复信道模式"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column接收频率, Me.Column发射频率, Me.Column亚音频解码, Me.Column亚音频编码, Me.Column扫描添加, Me.Column宽窄带, Me.Column发射功率, Me.Column繁忙禁发, Me.Column扰频, Me.Column压扩, Me.ColumnDTMF, Me.Column静噪模式, Me.Column信道, Me.Column信令})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.GridColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'Column接收频率
        '
        Me.Column接收频率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column接收频率.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column接收频率, "Column接收频率")
        Me.Column接收频率.MaxInputLength = 9
        Me.Column接收频率.Name = "Column接收频率"
        Me.Column接收频率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column接收频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column发射频率
        '
        Me.Column发射频率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column发射频率.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column发射频率, "Column发射频率")
        Me.Column发射频率.MaxInputLength = 9
        Me.Column发射频率.Name = "Column发射频率"
        Me.Column发射频率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column发射频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column亚音频解码
        '
        Me.Column亚音频解码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column亚音频解码.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column亚音频解码, "Column亚音频解码")
        Me.Column亚音频解码.Name = "Column亚音频解码"
        Me.Column亚音频解码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column亚音频编码
        '
        Me.Column亚音频编码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column亚音频编码.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column亚音频编码, "Column亚音频编码")
        Me.Column亚音频编码.Name = "Column亚音频编码"
        Me.Column亚音频编码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column扫描添加
        '
        Me.Column扫描添加.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"Add", "Del"})
        Me.Column扫描添加.Name = "Column扫描添加"
        Me.Column扫描添加.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column宽窄带
        '
        Me.Column宽窄带.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
        Me.Column宽窄带.Name = "Column宽窄带"
        Me.Column宽窄带.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column发射功率
        '
        Me.Column发射功率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"Low", "Hight", "Middle"})
        Me.Column发射功率.Name = "Column发射功率"
        Me.Column发射功率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column繁忙禁发
        '
        Me.Column繁忙禁发.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Items.AddRange(New Object() {"ON", "OFF"})
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        Me.Column繁忙禁发.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column扰频
        '
        Me.Column扰频.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column扰频, "Column扰频")
        Me.Column扰频.Items.AddRange(New Object() {"ON", "OFF"})
        Me.Column扰频.Name = "Column扰频"
        Me.Column扰频.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column压扩
        '
        Me.Column压扩.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column压扩, "Column压扩")
        Me.Column压扩.Items.AddRange(New Object() {"ON", "OFF"})
        Me.Column压扩.Name = "Column压扩"
        Me.Column压扩.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColumnDTMF
        '
        Me.ColumnDTMF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.ColumnDTMF, "ColumnDTMF")
        Me.ColumnDTMF.Items.AddRange(New Object() {"ON", "OFF"})
        Me.ColumnDTMF.Name = "ColumnDTMF"
        Me.ColumnDTMF.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column静噪模式
        '
        Me.Column静噪模式.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column静噪模式.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column静噪模式, "Column静噪模式")
        Me.Column静噪模式.Items.AddRange(New Object() {"Carrier", "DTMF", "CTC/DCS", "DTMF AND CTC/DCS", "DTMF OR CTC/DCS"})
        Me.Column静噪模式.Name = "Column静噪模式"
        Me.Column静噪模式.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column信道
        '
        Me.Column信道.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信道.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column信道, "Column信道")
        Me.Column信道.Items.AddRange(New Object() {" ", "01", "02", "03", "04", "05", "06", "07", "08", "1a", "2a", "3a", "4a", "5a"})
        Me.Column信道.Name = "Column信道"
        Me.Column信道.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column信令
        '
        Me.Column信令.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信令.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column信令, "Column信令")
    End Sub

End Class

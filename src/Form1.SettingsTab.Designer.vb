Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSettingsTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox紧急呼叫开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急呼叫开关.FormattingEnabled = True
        Me.ComboBox紧急呼叫开关.Items.AddRange(New Object() {resources.GetString("ComboBox紧急呼叫开关.Items"), resources.GetString("ComboBox紧急呼叫开关.Items1"), resources.GetString("ComboBox紧急呼叫开关.Items2")})
        resources.ApplyResources(Me.ComboBox紧急呼叫开关, "ComboBox紧急呼叫开关")
        Me.ComboBox紧急呼叫开关.Name = "ComboBox紧急呼叫开关"
        resources.ApplyResources(Me.Label尾音消除, "Label尾音消除")
        Me.Label尾音消除.Name = "Label尾音消除"
        Me.ComboBox自动联系身份.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动联系身份.FormattingEnabled = True
        Me.ComboBox自动联系身份.Items.AddRange(New Object() {resources.GetString("ComboBox自动联系身份.Items"), resources.GetString("ComboBox自动联系身份.Items1")})
        resources.ApplyResources(Me.ComboBox自动联系身份, "ComboBox自动联系身份")
        Me.ComboBox自动联系身份.Name = "ComboBox自动联系身份"
        resources.ApplyResources(Me.TextBox写频密码, "TextBox写频密码")
        Me.TextBox写频密码.Name = "TextBox写频密码"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TextBox发射结束码)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.TextBox发射开始码)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.ComboBoxPTT_ID_MODE)
        Me.GroupBox1.Controls.Add(Me.Label语音报号)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.ComboBox语音报号)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox扫描恢复)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控延时时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox1.Controls.Add(Me.Label优先信道)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBox发射结束码
        '
        Me.TextBox发射结束码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox发射结束码, "TextBox发射结束码")
        Me.TextBox发射结束码.Name = "TextBox发射结束码"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        Me.Label70.UseWaitCursor = True
        '
        'TextBox发射开始码
        '
        Me.TextBox发射开始码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox发射开始码, "TextBox发射开始码")
        Me.TextBox发射开始码.Name = "TextBox发射开始码"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        Me.Label69.UseWaitCursor = True
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'ComboBoxPTT_ID_MODE
        '
        Me.ComboBoxPTT_ID_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTT_ID_MODE.FormattingEnabled = True
        Me.ComboBoxPTT_ID_MODE.Items.AddRange(New Object() {resources.GetString("ComboBoxPTT_ID_MODE.Items"), resources.GetString("ComboBoxPTT_ID_MODE.Items1"), resources.GetString("ComboBoxPTT_ID_MODE.Items2"), resources.GetString("ComboBoxPTT_ID_MODE.Items3")})
        resources.ApplyResources(Me.ComboBoxPTT_ID_MODE, "ComboBoxPTT_ID_MODE")
        Me.ComboBoxPTT_ID_MODE.Name = "ComboBoxPTT_ID_MODE"
        '
        'Label语音报号
        '
        resources.ApplyResources(Me.Label语音报号, "Label语音报号")
        Me.Label语音报号.Name = "Label语音报号"
        '
        'ComboBox超时禁发
        '
        Me.ComboBox超时禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox超时禁发.FormattingEnabled = True
        Me.ComboBox超时禁发.Items.AddRange(New Object() {resources.GetString("ComboBox超时禁发.Items"), resources.GetString("ComboBox超时禁发.Items1"), resources.GetString("ComboBox超时禁发.Items2"), resources.GetString("ComboBox超时禁发.Items3"), resources.GetString("ComboBox超时禁发.Items4"), resources.GetString("ComboBox超时禁发.Items5"), resources.GetString("ComboBox超时禁发.Items6"), resources.GetString("ComboBox超时禁发.Items7"), resources.GetString("ComboBox超时禁发.Items8"), resources.GetString("ComboBox超时禁发.Items9"), resources.GetString("ComboBox超时禁发.Items10")})
        resources.ApplyResources(Me.ComboBox超时禁发, "ComboBox超时禁发")
        Me.ComboBox超时禁发.Name = "ComboBox超时禁发"
        '
        'ComboBox语音报号
        '
        Me.ComboBox语音报号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox语音报号.FormattingEnabled = True
        Me.ComboBox语音报号.Items.AddRange(New Object() {resources.GetString("ComboBox语音报号.Items"), resources.GetString("ComboBox语音报号.Items1"), resources.GetString("ComboBox语音报号.Items2")})
        resources.ApplyResources(Me.ComboBox语音报号, "ComboBox语音报号")
        Me.ComboBox语音报号.Name = "ComboBox语音报号"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ComboBox静噪等级
        '
        Me.ComboBox静噪等级.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级.FormattingEnabled = True
        Me.ComboBox静噪等级.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级.Items"), resources.GetString("ComboBox静噪等级.Items1"), resources.GetString("ComboBox静噪等级.Items2"), resources.GetString("ComboBox静噪等级.Items3"), resources.GetString("ComboBox静噪等级.Items4"), resources.GetString("ComboBox静噪等级.Items5"), resources.GetString("ComboBox静噪等级.Items6"), resources.GetString("ComboBox静噪等级.Items7"), resources.GetString("ComboBox静噪等级.Items8"), resources.GetString("ComboBox静噪等级.Items9")})
        resources.ApplyResources(Me.ComboBox静噪等级, "ComboBox静噪等级")
        Me.ComboBox静噪等级.Name = "ComboBox静噪等级"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBox扫描恢复
        '
        Me.ComboBox扫描恢复.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描恢复.FormattingEnabled = True
        Me.ComboBox扫描恢复.Items.AddRange(New Object() {resources.GetString("ComboBox扫描恢复.Items"), resources.GetString("ComboBox扫描恢复.Items1")})
        resources.ApplyResources(Me.ComboBox扫描恢复, "ComboBox扫描恢复")
        Me.ComboBox扫描恢复.Name = "ComboBox扫描恢复"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBox声控增益
        '
        Me.ComboBox声控增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控增益.FormattingEnabled = True
        Me.ComboBox声控增益.Items.AddRange(New Object() {resources.GetString("ComboBox声控增益.Items"), resources.GetString("ComboBox声控增益.Items1"), resources.GetString("ComboBox声控增益.Items2"), resources.GetString("ComboBox声控增益.Items3"), resources.GetString("ComboBox声控增益.Items4"), resources.GetString("ComboBox声控增益.Items5"), resources.GetString("ComboBox声控增益.Items6"), resources.GetString("ComboBox声控增益.Items7"), resources.GetString("ComboBox声控增益.Items8")})
        resources.ApplyResources(Me.ComboBox声控增益, "ComboBox声控增益")
        Me.ComboBox声控增益.Name = "ComboBox声控增益"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'CheckBox按键音
        '
        resources.ApplyResources(Me.CheckBox按键音, "CheckBox按键音")
        Me.CheckBox按键音.Checked = True
        Me.CheckBox按键音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox按键音.Name = "CheckBox按键音"
        Me.CheckBox按键音.UseVisualStyleBackColor = True
        '
        'ComboBox声控延时时间
        '
        Me.ComboBox声控延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控延时时间.FormattingEnabled = True
        Me.ComboBox声控延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox声控延时时间.Items"), resources.GetString("ComboBox声控延时时间.Items1"), resources.GetString("ComboBox声控延时时间.Items2"), resources.GetString("ComboBox声控延时时间.Items3"), resources.GetString("ComboBox声控延时时间.Items4"), resources.GetString("ComboBox声控延时时间.Items5")})
        resources.ApplyResources(Me.ComboBox声控延时时间, "ComboBox声控延时时间")
        Me.ComboBox声控延时时间.Name = "ComboBox声控延时时间"
        '
        'ComboBox优先信道
        '
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道.FormattingEnabled = True
        Me.ComboBox优先信道.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道.Items"), resources.GetString("ComboBox优先信道.Items1"), resources.GetString("ComboBox优先信道.Items2"), resources.GetString("ComboBox优先信道.Items3"), resources.GetString("ComboBox优先信道.Items4"), resources.GetString("ComboBox优先信道.Items5"), resources.GetString("ComboBox优先信道.Items6"), resources.GetString("ComboBox优先信道.Items7"), resources.GetString("ComboBox优先信道.Items8"), resources.GetString("ComboBox优先信道.Items9"), resources.GetString("ComboBox优先信道.Items10"), resources.GetString("ComboBox优先信道.Items11"), resources.GetString("ComboBox优先信道.Items12"), resources.GetString("ComboBox优先信道.Items13"), resources.GetString("ComboBox优先信道.Items14"), resources.GetString("ComboBox优先信道.Items15"), resources.GetString("ComboBox优先信道.Items16")})
        resources.ApplyResources(Me.ComboBox优先信道, "ComboBox优先信道")
        Me.ComboBox优先信道.Name = "ComboBox优先信道"
        '
        'Label优先信道
        '
        resources.ApplyResources(Me.Label优先信道, "Label优先信道")
        Me.Label优先信道.Name = "Label优先信道"
        '
        'CheckBox省电
        '
        resources.ApplyResources(Me.CheckBox省电, "CheckBox省电")
        Me.CheckBox省电.Checked = True
        Me.CheckBox省电.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox省电.Name = "CheckBox省电"
        Me.CheckBox省电.UseVisualStyleBackColor = True
        '
        'GroupBox侧键
        '
        Me.GroupBox侧键.Controls.Add(Me.GroupBox10)
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键2)
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键1)
        resources.ApplyResources(Me.GroupBox侧键, "GroupBox侧键")
        Me.GroupBox侧键.Name = "GroupBox侧键"
        Me.GroupBox侧键.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.ComboBox侧键3长按)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.ComboBox侧键3短按)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        '
        'ComboBox侧键3长按
        '
        Me.ComboBox侧键3长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键3长按.FormattingEnabled = True
        Me.ComboBox侧键3长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键3长按.Items"), resources.GetString("ComboBox侧键3长按.Items1"), resources.GetString("ComboBox侧键3长按.Items2"), resources.GetString("ComboBox侧键3长按.Items3"), resources.GetString("ComboBox侧键3长按.Items4"), resources.GetString("ComboBox侧键3长按.Items5"), resources.GetString("ComboBox侧键3长按.Items6"), resources.GetString("ComboBox侧键3长按.Items7"), resources.GetString("ComboBox侧键3长按.Items8"), resources.GetString("ComboBox侧键3长按.Items9"), resources.GetString("ComboBox侧键3长按.Items10"), resources.GetString("ComboBox侧键3长按.Items11"), resources.GetString("ComboBox侧键3长按.Items12"), resources.GetString("ComboBox侧键3长按.Items13"), resources.GetString("ComboBox侧键3长按.Items14"), resources.GetString("ComboBox侧键3长按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键3长按, "ComboBox侧键3长按")
        Me.ComboBox侧键3长按.Name = "ComboBox侧键3长按"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        '
        'ComboBox侧键3短按
        '
        Me.ComboBox侧键3短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键3短按.FormattingEnabled = True
        Me.ComboBox侧键3短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键3短按.Items"), resources.GetString("ComboBox侧键3短按.Items1"), resources.GetString("ComboBox侧键3短按.Items2"), resources.GetString("ComboBox侧键3短按.Items3"), resources.GetString("ComboBox侧键3短按.Items4"), resources.GetString("ComboBox侧键3短按.Items5"), resources.GetString("ComboBox侧键3短按.Items6"), resources.GetString("ComboBox侧键3短按.Items7"), resources.GetString("ComboBox侧键3短按.Items8"), resources.GetString("ComboBox侧键3短按.Items9"), resources.GetString("ComboBox侧键3短按.Items10"), resources.GetString("ComboBox侧键3短按.Items11"), resources.GetString("ComboBox侧键3短按.Items12"), resources.GetString("ComboBox侧键3短按.Items13"), resources.GetString("ComboBox侧键3短按.Items14"), resources.GetString("ComboBox侧键3短按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键3短按, "ComboBox侧键3短按")
        Me.ComboBox侧键3短按.Name = "ComboBox侧键3短按"
        '
        'GroupBox侧键2
        '
        Me.GroupBox侧键2.Controls.Add(Me.Label5)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2长按)
        Me.GroupBox侧键2.Controls.Add(Me.Label6)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2短按)
        resources.ApplyResources(Me.GroupBox侧键2, "GroupBox侧键2")
        Me.GroupBox侧键2.Name = "GroupBox侧键2"
        Me.GroupBox侧键2.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBox侧键2长按
        '
        Me.ComboBox侧键2长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键2长按.FormattingEnabled = True
        Me.ComboBox侧键2长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2长按.Items"), resources.GetString("ComboBox侧键2长按.Items1"), resources.GetString("ComboBox侧键2长按.Items2"), resources.GetString("ComboBox侧键2长按.Items3"), resources.GetString("ComboBox侧键2长按.Items4"), resources.GetString("ComboBox侧键2长按.Items5"), resources.GetString("ComboBox侧键2长按.Items6"), resources.GetString("ComboBox侧键2长按.Items7"), resources.GetString("ComboBox侧键2长按.Items8"), resources.GetString("ComboBox侧键2长按.Items9"), resources.GetString("ComboBox侧键2长按.Items10"), resources.GetString("ComboBox侧键2长按.Items11"), resources.GetString("ComboBox侧键2长按.Items12"), resources.GetString("ComboBox侧键2长按.Items13"), resources.GetString("ComboBox侧键2长按.Items14"), resources.GetString("ComboBox侧键2长按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键2长按, "ComboBox侧键2长按")
        Me.ComboBox侧键2长按.Name = "ComboBox侧键2长按"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBox侧键2短按
        '
        Me.ComboBox侧键2短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键2短按.FormattingEnabled = True
        Me.ComboBox侧键2短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2短按.Items"), resources.GetString("ComboBox侧键2短按.Items1"), resources.GetString("ComboBox侧键2短按.Items2"), resources.GetString("ComboBox侧键2短按.Items3"), resources.GetString("ComboBox侧键2短按.Items4"), resources.GetString("ComboBox侧键2短按.Items5"), resources.GetString("ComboBox侧键2短按.Items6"), resources.GetString("ComboBox侧键2短按.Items7"), resources.GetString("ComboBox侧键2短按.Items8"), resources.GetString("ComboBox侧键2短按.Items9"), resources.GetString("ComboBox侧键2短按.Items10"), resources.GetString("ComboBox侧键2短按.Items11"), resources.GetString("ComboBox侧键2短按.Items12"), resources.GetString("ComboBox侧键2短按.Items13"), resources.GetString("ComboBox侧键2短按.Items14"), resources.GetString("ComboBox侧键2短按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键2短按, "ComboBox侧键2短按")
        Me.ComboBox侧键2短按.Name = "ComboBox侧键2短按"
        '
        'GroupBox侧键1
        '
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1长按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1长按)
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1短按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1短按)
        resources.ApplyResources(Me.GroupBox侧键1, "GroupBox侧键1")
        Me.GroupBox侧键1.Name = "GroupBox侧键1"
        Me.GroupBox侧键1.TabStop = False
        '
        'Label侧键1长按
        '
        resources.ApplyResources(Me.Label侧键1长按, "Label侧键1长按")
        Me.Label侧键1长按.Name = "Label侧键1长按"
        '
        'ComboBox侧键1长按
        '
        Me.ComboBox侧键1长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键1长按.FormattingEnabled = True
        Me.ComboBox侧键1长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1长按.Items"), resources.GetString("ComboBox侧键1长按.Items1"), resources.GetString("ComboBox侧键1长按.Items2"), resources.GetString("ComboBox侧键1长按.Items3"), resources.GetString("ComboBox侧键1长按.Items4"), resources.GetString("ComboBox侧键1长按.Items5"), resources.GetString("ComboBox侧键1长按.Items6"), resources.GetString("ComboBox侧键1长按.Items7"), resources.GetString("ComboBox侧键1长按.Items8"), resources.GetString("ComboBox侧键1长按.Items9"), resources.GetString("ComboBox侧键1长按.Items10"), resources.GetString("ComboBox侧键1长按.Items11"), resources.GetString("ComboBox侧键1长按.Items12"), resources.GetString("ComboBox侧键1长按.Items13"), resources.GetString("ComboBox侧键1长按.Items14"), resources.GetString("ComboBox侧键1长按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键1长按, "ComboBox侧键1长按")
        Me.ComboBox侧键1长按.Name = "ComboBox侧键1长按"
        '
        'Label侧键1短按
        '
        resources.ApplyResources(Me.Label侧键1短按, "Label侧键1短按")
        Me.Label侧键1短按.Name = "Label侧键1短按"
        '
        'ComboBox侧键1短按
        '
        Me.ComboBox侧键1短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键1短按.FormattingEnabled = True
        Me.ComboBox侧键1短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1短按.Items"), resources.GetString("ComboBox侧键1短按.Items1"), resources.GetString("ComboBox侧键1短按.Items2"), resources.GetString("ComboBox侧键1短按.Items3"), resources.GetString("ComboBox侧键1短按.Items4"), resources.GetString("ComboBox侧键1短按.Items5"), resources.GetString("ComboBox侧键1短按.Items6"), resources.GetString("ComboBox侧键1短按.Items7"), resources.GetString("ComboBox侧键1短按.Items8"), resources.GetString("ComboBox侧键1短按.Items9"), resources.GetString("ComboBox侧键1短按.Items10"), resources.GetString("ComboBox侧键1短按.Items11"), resources.GetString("ComboBox侧键1短按.Items12"), resources.GetString("ComboBox侧键1短按.Items13"), resources.GetString("ComboBox侧键1短按.Items14"), resources.GetString("ComboBox侧键1短按.Items15")})
        resources.ApplyResources(Me.ComboBox侧键1短按, "ComboBox侧键1短按")
        Me.ComboBox侧键1短按.Name = "ComboBox侧键1短按"
        '
        'Label1机型
        '
        resources.ApplyResources(Me.Label1机型, "Label1机型")
        Me.Label1机型.Name = "Label1机型"
        '
        'ComboBox机型
        '
        Me.ComboBox机型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox机型.FormattingEnabled = True
        Me.ComboBox机型.Items.AddRange(New Object() {resources.GetString("ComboBox机型.Items"), resources.GetString("ComboBox机型.Items1"), resources.GetString("ComboBox机型.Items2"), resources.GetString("ComboBox机型.Items3")})
        resources.ApplyResources(Me.ComboBox机型, "ComboBox机型")
        Me.ComboBox机型.Name = "ComboBox机型"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox3.Controls.Add(Me.Label电子串号)
        Me.GroupBox3.Controls.Add(Me.ComboBox指定信道报警)
        Me.GroupBox3.Controls.Add(Me.CheckBox报警并发PTTID)
        Me.GroupBox3.Controls.Add(Me.Label长按时间)
        Me.GroupBox3.Controls.Add(Me.Label指定信道报警)
        Me.GroupBox3.Controls.Add(Me.ComboBox长按时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox单独工作时间表)
        Me.GroupBox3.Controls.Add(Me.Label单独工作时间表)
        Me.GroupBox3.Controls.Add(Me.ComboBoxTOT预报警时间)
        Me.GroupBox3.Controls.Add(Me.Label功率)
        Me.GroupBox3.Controls.Add(Me.LabelTOT预报警时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox功率)
        Me.GroupBox3.Controls.Add(Me.ComboBox可再键时间)
        Me.GroupBox3.Controls.Add(Me.Label省电模式)
        Me.GroupBox3.Controls.Add(Me.Label可再键时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox省电模式)
        Me.GroupBox3.Controls.Add(Me.ComboBox脱网模式)
        Me.GroupBox3.Controls.Add(Me.Label脱网模式)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox电子串号
        '
        resources.ApplyResources(Me.TextBox电子串号, "TextBox电子串号")
        Me.TextBox电子串号.Name = "TextBox电子串号"
        '
        'Label电子串号
        '
        resources.ApplyResources(Me.Label电子串号, "Label电子串号")
        Me.Label电子串号.Name = "Label电子串号"
        '
        'ComboBox指定信道报警
        '
        Me.ComboBox指定信道报警.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox指定信道报警.FormattingEnabled = True
        Me.ComboBox指定信道报警.Items.AddRange(New Object() {resources.GetString("ComboBox指定信道报警.Items"), resources.GetString("ComboBox指定信道报警.Items1"), resources.GetString("ComboBox指定信道报警.Items2"), resources.GetString("ComboBox指定信道报警.Items3"), resources.GetString("ComboBox指定信道报警.Items4"), resources.GetString("ComboBox指定信道报警.Items5"), resources.GetString("ComboBox指定信道报警.Items6"), resources.GetString("ComboBox指定信道报警.Items7"), resources.GetString("ComboBox指定信道报警.Items8"), resources.GetString("ComboBox指定信道报警.Items9"), resources.GetString("ComboBox指定信道报警.Items10"), resources.GetString("ComboBox指定信道报警.Items11"), resources.GetString("ComboBox指定信道报警.Items12"), resources.GetString("ComboBox指定信道报警.Items13"), resources.GetString("ComboBox指定信道报警.Items14"), resources.GetString("ComboBox指定信道报警.Items15"), resources.GetString("ComboBox指定信道报警.Items16"), resources.GetString("ComboBox指定信道报警.Items17"), resources.GetString("ComboBox指定信道报警.Items18"), resources.GetString("ComboBox指定信道报警.Items19"), resources.GetString("ComboBox指定信道报警.Items20"), resources.GetString("ComboBox指定信道报警.Items21"), resources.GetString("ComboBox指定信道报警.Items22"), resources.GetString("ComboBox指定信道报警.Items23"), resources.GetString("ComboBox指定信道报警.Items24"), resources.GetString("ComboBox指定信道报警.Items25"), resources.GetString("ComboBox指定信道报警.Items26"), resources.GetString("ComboBox指定信道报警.Items27"), resources.GetString("ComboBox指定信道报警.Items28"), resources.GetString("ComboBox指定信道报警.Items29"), resources.GetString("ComboBox指定信道报警.Items30"), resources.GetString("ComboBox指定信道报警.Items31"), resources.GetString("ComboBox指定信道报警.Items32")})
        resources.ApplyResources(Me.ComboBox指定信道报警, "ComboBox指定信道报警")
        Me.ComboBox指定信道报警.Name = "ComboBox指定信道报警"
        '
        'CheckBox报警并发PTTID
        '
        resources.ApplyResources(Me.CheckBox报警并发PTTID, "CheckBox报警并发PTTID")
        Me.CheckBox报警并发PTTID.Name = "CheckBox报警并发PTTID"
        Me.CheckBox报警并发PTTID.UseVisualStyleBackColor = True
        '
        'Label长按时间
        '
        resources.ApplyResources(Me.Label长按时间, "Label长按时间")
        Me.Label长按时间.Name = "Label长按时间"
        '
        'Label指定信道报警
        '
        resources.ApplyResources(Me.Label指定信道报警, "Label指定信道报警")
        Me.Label指定信道报警.Name = "Label指定信道报警"
        '
        'ComboBox长按时间
        '
        Me.ComboBox长按时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox长按时间.FormattingEnabled = True
        Me.ComboBox长按时间.Items.AddRange(New Object() {resources.GetString("ComboBox长按时间.Items"), resources.GetString("ComboBox长按时间.Items1"), resources.GetString("ComboBox长按时间.Items2"), resources.GetString("ComboBox长按时间.Items3"), resources.GetString("ComboBox长按时间.Items4"), resources.GetString("ComboBox长按时间.Items5")})
        resources.ApplyResources(Me.ComboBox长按时间, "ComboBox长按时间")
        Me.ComboBox长按时间.Name = "ComboBox长按时间"
        '
        'ComboBox单独工作时间表
        '
        Me.ComboBox单独工作时间表.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox单独工作时间表.FormattingEnabled = True
        Me.ComboBox单独工作时间表.Items.AddRange(New Object() {resources.GetString("ComboBox单独工作时间表.Items"), resources.GetString("ComboBox单独工作时间表.Items1"), resources.GetString("ComboBox单独工作时间表.Items2"), resources.GetString("ComboBox单独工作时间表.Items3"), resources.GetString("ComboBox单独工作时间表.Items4"), resources.GetString("ComboBox单独工作时间表.Items5"), resources.GetString("ComboBox单独工作时间表.Items6"), resources.GetString("ComboBox单独工作时间表.Items7"), resources.GetString("ComboBox单独工作时间表.Items8"), resources.GetString("ComboBox单独工作时间表.Items9"), resources.GetString("ComboBox单独工作时间表.Items10"), resources.GetString("ComboBox单独工作时间表.Items11"), resources.GetString("ComboBox单独工作时间表.Items12"), resources.GetString("ComboBox单独工作时间表.Items13"), resources.GetString("ComboBox单独工作时间表.Items14"), resources.GetString("ComboBox单独工作时间表.Items15"), resources.GetString("ComboBox单独工作时间表.Items16"), resources.GetString("ComboBox单独工作时间表.Items17"), resources.GetString("ComboBox单独工作时间表.Items18"), resources.GetString("ComboBox单独工作时间表.Items19"), resources.GetString("ComboBox单独工作时间表.Items20"), resources.GetString("ComboBox单独工作时间表.Items21"), resources.GetString("ComboBox单独工作时间表.Items22"), resources.GetString("ComboBox单独工作时间表.Items23"), resources.GetString("ComboBox单独工作时间表.Items24"), resources.GetString("ComboBox单独工作时间表.Items25"), resources.GetString("ComboBox单独工作时间表.Items26"), resources.GetString("ComboBox单独工作时间表.Items27"), resources.GetString("ComboBox单独工作时间表.Items28"), resources.GetString("ComboBox单独工作时间表.Items29"), resources.GetString("ComboBox单独工作时间表.Items30"), resources.GetString("ComboBox单独工作时间表.Items31"), resources.GetString("ComboBox单独工作时间表.Items32"), resources.GetString("ComboBox单独工作时间表.Items33"), resources.GetString("ComboBox单独工作时间表.Items34"), resources.GetString("ComboBox单独工作时间表.Items35"), resources.GetString("ComboBox单独工作时间表.Items36"), resources.GetString("ComboBox单独工作时间表.Items37"), resources.GetString("ComboBox单独工作时间表.Items38"), resources.GetString("ComboBox单独工作时间表.Items39"), resources.GetString("ComboBox单独工作时间表.Items40"), resources.GetString("ComboBox单独工作时间表.Items41"), resources.GetString("ComboBox单独工作时间表.Items42"), resources.GetString("ComboBox单独工作时间表.Items43"), resources.GetString("ComboBox单独工作时间表.Items44"), resources.GetString("ComboBox单独工作时间表.Items45"), resources.GetString("ComboBox单独工作时间表.Items46"), resources.GetString("ComboBox单独工作时间表.Items47"), resources.GetString("ComboBox单独工作时间表.Items48"), resources.GetString("ComboBox单独工作时间表.Items49"), resources.GetString("ComboBox单独工作时间表.Items50"), resources.GetString("ComboBox单独工作时间表.Items51"), resources.GetString("ComboBox单独工作时间表.Items52"), resources.GetString("ComboBox单独工作时间表.Items53"), resources.GetString("ComboBox单独工作时间表.Items54"), resources.GetString("ComboBox单独工作时间表.Items55"), resources.GetString("ComboBox单独工作时间表.Items56"), resources.GetString("ComboBox单独工作时间表.Items57"), resources.GetString("ComboBox单独工作时间表.Items58"), resources.GetString("ComboBox单独工作时间表.Items59"), resources.GetString("ComboBox单独工作时间表.Items60"), resources.GetString("ComboBox单独工作时间表.Items61"), resources.GetString("ComboBox单独工作时间表.Items62"), resources.GetString("ComboBox单独工作时间表.Items63"), resources.GetString("ComboBox单独工作时间表.Items64"), resources.GetString("ComboBox单独工作时间表.Items65"), resources.GetString("ComboBox单独工作时间表.Items66"), resources.GetString("ComboBox单独工作时间表.Items67"), resources.GetString("ComboBox单独工作时间表.Items68"), resources.GetString("ComboBox单独工作时间表.Items69"), resources.GetString("ComboBox单独工作时间表.Items70"), resources.GetString("ComboBox单独工作时间表.Items71"), resources.GetString("ComboBox单独工作时间表.Items72"), resources.GetString("ComboBox单独工作时间表.Items73"), resources.GetString("ComboBox单独工作时间表.Items74"), resources.GetString("ComboBox单独工作时间表.Items75"), resources.GetString("ComboBox单独工作时间表.Items76"), resources.GetString("ComboBox单独工作时间表.Items77"), resources.GetString("ComboBox单独工作时间表.Items78"), resources.GetString("ComboBox单独工作时间表.Items79"), resources.GetString("ComboBox单独工作时间表.Items80"), resources.GetString("ComboBox单独工作时间表.Items81"), resources.GetString("ComboBox单独工作时间表.Items82"), resources.GetString("ComboBox单独工作时间表.Items83"), resources.GetString("ComboBox单独工作时间表.Items84"), resources.GetString("ComboBox单独工作时间表.Items85"), resources.GetString("ComboBox单独工作时间表.Items86"), resources.GetString("ComboBox单独工作时间表.Items87"), resources.GetString("ComboBox单独工作时间表.Items88"), resources.GetString("ComboBox单独工作时间表.Items89"), resources.GetString("ComboBox单独工作时间表.Items90"), resources.GetString("ComboBox单独工作时间表.Items91"), resources.GetString("ComboBox单独工作时间表.Items92"), resources.GetString("ComboBox单独工作时间表.Items93"), resources.GetString("ComboBox单独工作时间表.Items94"), resources.GetString("ComboBox单独工作时间表.Items95"), resources.GetString("ComboBox单独工作时间表.Items96"), resources.GetString("ComboBox单独工作时间表.Items97"), resources.GetString("ComboBox单独工作时间表.Items98"), resources.GetString("ComboBox单独工作时间表.Items99"), resources.GetString("ComboBox单独工作时间表.Items100"), resources.GetString("ComboBox单独工作时间表.Items101"), resources.GetString("ComboBox单独工作时间表.Items102"), resources.GetString("ComboBox单独工作时间表.Items103"), resources.GetString("ComboBox单独工作时间表.Items104"), resources.GetString("ComboBox单独工作时间表.Items105"), resources.GetString("ComboBox单独工作时间表.Items106"), resources.GetString("ComboBox单独工作时间表.Items107"), resources.GetString("ComboBox单独工作时间表.Items108"), resources.GetString("ComboBox单独工作时间表.Items109"), resources.GetString("ComboBox单独工作时间表.Items110"), resources.GetString("ComboBox单独工作时间表.Items111"), resources.GetString("ComboBox单独工作时间表.Items112"), resources.GetString("ComboBox单独工作时间表.Items113"), resources.GetString("ComboBox单独工作时间表.Items114"), resources.GetString("ComboBox单独工作时间表.Items115"), resources.GetString("ComboBox单独工作时间表.Items116"), resources.GetString("ComboBox单独工作时间表.Items117"), resources.GetString("ComboBox单独工作时间表.Items118"), resources.GetString("ComboBox单独工作时间表.Items119")})
        resources.ApplyResources(Me.ComboBox单独工作时间表, "ComboBox单独工作时间表")
        Me.ComboBox单独工作时间表.Name = "ComboBox单独工作时间表"
        '
        'Label单独工作时间表
        '
        resources.ApplyResources(Me.Label单独工作时间表, "Label单独工作时间表")
        Me.Label单独工作时间表.Name = "Label单独工作时间表"
        '
        'ComboBoxTOT预报警时间
        '
        Me.ComboBoxTOT预报警时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTOT预报警时间.FormattingEnabled = True
        Me.ComboBoxTOT预报警时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT预报警时间.Items"), resources.GetString("ComboBoxTOT预报警时间.Items1"), resources.GetString("ComboBoxTOT预报警时间.Items2"), resources.GetString("ComboBoxTOT预报警时间.Items3"), resources.GetString("ComboBoxTOT预报警时间.Items4"), resources.GetString("ComboBoxTOT预报警时间.Items5"), resources.GetString("ComboBoxTOT预报警时间.Items6"), resources.GetString("ComboBoxTOT预报警时间.Items7"), resources.GetString("ComboBoxTOT预报警时间.Items8"), resources.GetString("ComboBoxTOT预报警时间.Items9"), resources.GetString("ComboBoxTOT预报警时间.Items10")})
        resources.ApplyResources(Me.ComboBoxTOT预报警时间, "ComboBoxTOT预报警时间")
        Me.ComboBoxTOT预报警时间.Name = "ComboBoxTOT预报警时间"
        '
        'Label功率
        '
        resources.ApplyResources(Me.Label功率, "Label功率")
        Me.Label功率.Name = "Label功率"
        '
        'LabelTOT预报警时间
        '
        resources.ApplyResources(Me.LabelTOT预报警时间, "LabelTOT预报警时间")
        Me.LabelTOT预报警时间.Name = "LabelTOT预报警时间"
        '
        'ComboBox功率
        '
        Me.ComboBox功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox功率.FormattingEnabled = True
        Me.ComboBox功率.Items.AddRange(New Object() {resources.GetString("ComboBox功率.Items"), resources.GetString("ComboBox功率.Items1")})
        resources.ApplyResources(Me.ComboBox功率, "ComboBox功率")
        Me.ComboBox功率.Name = "ComboBox功率"
        '
        'ComboBox可再键时间
        '
        Me.ComboBox可再键时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox可再键时间.FormattingEnabled = True
        Me.ComboBox可再键时间.Items.AddRange(New Object() {resources.GetString("ComboBox可再键时间.Items"), resources.GetString("ComboBox可再键时间.Items1"), resources.GetString("ComboBox可再键时间.Items2"), resources.GetString("ComboBox可再键时间.Items3"), resources.GetString("ComboBox可再键时间.Items4"), resources.GetString("ComboBox可再键时间.Items5"), resources.GetString("ComboBox可再键时间.Items6"), resources.GetString("ComboBox可再键时间.Items7"), resources.GetString("ComboBox可再键时间.Items8"), resources.GetString("ComboBox可再键时间.Items9"), resources.GetString("ComboBox可再键时间.Items10"), resources.GetString("ComboBox可再键时间.Items11"), resources.GetString("ComboBox可再键时间.Items12"), resources.GetString("ComboBox可再键时间.Items13"), resources.GetString("ComboBox可再键时间.Items14"), resources.GetString("ComboBox可再键时间.Items15"), resources.GetString("ComboBox可再键时间.Items16"), resources.GetString("ComboBox可再键时间.Items17"), resources.GetString("ComboBox可再键时间.Items18"), resources.GetString("ComboBox可再键时间.Items19"), resources.GetString("ComboBox可再键时间.Items20"), resources.GetString("ComboBox可再键时间.Items21"), resources.GetString("ComboBox可再键时间.Items22"), resources.GetString("ComboBox可再键时间.Items23"), resources.GetString("ComboBox可再键时间.Items24"), resources.GetString("ComboBox可再键时间.Items25"), resources.GetString("ComboBox可再键时间.Items26"), resources.GetString("ComboBox可再键时间.Items27"), resources.GetString("ComboBox可再键时间.Items28"), resources.GetString("ComboBox可再键时间.Items29"), resources.GetString("ComboBox可再键时间.Items30"), resources.GetString("ComboBox可再键时间.Items31"), resources.GetString("ComboBox可再键时间.Items32"), resources.GetString("ComboBox可再键时间.Items33"), resources.GetString("ComboBox可再键时间.Items34"), resources.GetString("ComboBox可再键时间.Items35"), resources.GetString("ComboBox可再键时间.Items36"), resources.GetString("ComboBox可再键时间.Items37"), resources.GetString("ComboBox可再键时间.Items38"), resources.GetString("ComboBox可再键时间.Items39"), resources.GetString("ComboBox可再键时间.Items40"), resources.GetString("ComboBox可再键时间.Items41"), resources.GetString("ComboBox可再键时间.Items42"), resources.GetString("ComboBox可再键时间.Items43"), resources.GetString("ComboBox可再键时间.Items44"), resources.GetString("ComboBox可再键时间.Items45"), resources.GetString("ComboBox可再键时间.Items46"), resources.GetString("ComboBox可再键时间.Items47"), resources.GetString("ComboBox可再键时间.Items48"), resources.GetString("ComboBox可再键时间.Items49"), resources.GetString("ComboBox可再键时间.Items50"), resources.GetString("ComboBox可再键时间.Items51"), resources.GetString("ComboBox可再键时间.Items52"), resources.GetString("ComboBox可再键时间.Items53"), resources.GetString("ComboBox可再键时间.Items54"), resources.GetString("ComboBox可再键时间.Items55"), resources.GetString("ComboBox可再键时间.Items56"), resources.GetString("ComboBox可再键时间.Items57"), resources.GetString("ComboBox可再键时间.Items58"), resources.GetString("ComboBox可再键时间.Items59"), resources.GetString("ComboBox可再键时间.Items60")})
        resources.ApplyResources(Me.ComboBox可再键时间, "ComboBox可再键时间")
        Me.ComboBox可再键时间.Name = "ComboBox可再键时间"
        '
        'Label省电模式
        '
        resources.ApplyResources(Me.Label省电模式, "Label省电模式")
        Me.Label省电模式.Name = "Label省电模式"
        '
        'Label可再键时间
        '
        resources.ApplyResources(Me.Label可再键时间, "Label可再键时间")
        Me.Label可再键时间.Name = "Label可再键时间"
        '
        'ComboBox省电模式
        '
        Me.ComboBox省电模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox省电模式.FormattingEnabled = True
        Me.ComboBox省电模式.Items.AddRange(New Object() {resources.GetString("ComboBox省电模式.Items"), resources.GetString("ComboBox省电模式.Items1"), resources.GetString("ComboBox省电模式.Items2")})
        resources.ApplyResources(Me.ComboBox省电模式, "ComboBox省电模式")
        Me.ComboBox省电模式.Name = "ComboBox省电模式"
        '
        'ComboBox脱网模式
        '
        Me.ComboBox脱网模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox脱网模式.FormattingEnabled = True
        Me.ComboBox脱网模式.Items.AddRange(New Object() {resources.GetString("ComboBox脱网模式.Items"), resources.GetString("ComboBox脱网模式.Items1"), resources.GetString("ComboBox脱网模式.Items2")})
        resources.ApplyResources(Me.ComboBox脱网模式, "ComboBox脱网模式")
        Me.ComboBox脱网模式.Name = "ComboBox脱网模式"
        '
        'Label脱网模式
        '
        resources.ApplyResources(Me.Label脱网模式, "Label脱网模式")
        Me.Label脱网模式.Name = "Label脱网模式"
        '
        'ComboBox监听
        '
        Me.ComboBox监听.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox监听.FormattingEnabled = True
        Me.ComboBox监听.Items.AddRange(New Object() {resources.GetString("ComboBox监听.Items"), resources.GetString("ComboBox监听.Items1"), resources.GetString("ComboBox监听.Items2"), resources.GetString("ComboBox监听.Items3")})
        resources.ApplyResources(Me.ComboBox监听, "ComboBox监听")
        Me.ComboBox监听.Name = "ComboBox监听"
        '
        'Label监听
        '
        resources.ApplyResources(Me.Label监听, "Label监听")
        Me.Label监听.Name = "Label监听"
        '
        'CheckBox扫描
        '
        resources.ApplyResources(Me.CheckBox扫描, "CheckBox扫描")
        Me.CheckBox扫描.Checked = True
        Me.CheckBox扫描.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox扫描.Name = "CheckBox扫描"
        Me.CheckBox扫描.UseVisualStyleBackColor = True
        '
        'GroupBoxDTMF
        '
        Me.GroupBoxDTMF.Controls.Add(Me.CheckBox发送ANI)
        Me.GroupBoxDTMF.Controls.Add(Me.TextBox激活)
        Me.GroupBoxDTMF.Controls.Add(Me.Label25)
        Me.GroupBoxDTMF.Controls.Add(Me.TextBox遥毙)
        Me.GroupBoxDTMF.Controls.Add(Me.Label24)
        Me.GroupBoxDTMF.Controls.Add(Me.TextBox遥晕)
        Me.GroupBoxDTMF.Controls.Add(Me.Label23)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxDTMF工作状态)
        Me.GroupBoxDTMF.Controls.Add(Me.Label22)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox组码)
        Me.GroupBoxDTMF.Controls.Add(Me.Label21)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox自动复位时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label20)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox特殊码延时)
        Me.GroupBoxDTMF.Controls.Add(Me.Label19)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox预载波时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label18)
        Me.GroupBoxDTMF.Controls.Add(Me.TextBoxPTTID码)
        Me.GroupBoxDTMF.Controls.Add(Me.LabelPTTID码)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxPTTID)
        Me.GroupBoxDTMF.Controls.Add(Me.CheckBox侧音)
        Me.GroupBoxDTMF.Controls.Add(Me.LabelPTTID)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox双音码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label双音码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox首位码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label首位码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox双音码静音时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label双音码静音时间)
        resources.ApplyResources(Me.GroupBoxDTMF, "GroupBoxDTMF")
        Me.GroupBoxDTMF.Name = "GroupBoxDTMF"
        Me.GroupBoxDTMF.TabStop = False
        '
        'CheckBox发送ANI
        '
        resources.ApplyResources(Me.CheckBox发送ANI, "CheckBox发送ANI")
        Me.CheckBox发送ANI.Checked = True
        Me.CheckBox发送ANI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox发送ANI.Name = "CheckBox发送ANI"
        Me.CheckBox发送ANI.UseVisualStyleBackColor = True
        '
        'TextBox激活
        '
        Me.TextBox激活.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox激活, "TextBox激活")
        Me.TextBox激活.Name = "TextBox激活"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.Label25.UseWaitCursor = True
        '
        'TextBox遥毙
        '
        Me.TextBox遥毙.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox遥毙, "TextBox遥毙")
        Me.TextBox遥毙.Name = "TextBox遥毙"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.Label24.UseWaitCursor = True
        '
        'TextBox遥晕
        '
        Me.TextBox遥晕.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox遥晕, "TextBox遥晕")
        Me.TextBox遥晕.Name = "TextBox遥晕"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.Label23.UseWaitCursor = True
        '
        'ComboBoxDTMF工作状态
        '
        Me.ComboBoxDTMF工作状态.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF工作状态.FormattingEnabled = True
        Me.ComboBoxDTMF工作状态.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF工作状态.Items"), resources.GetString("ComboBoxDTMF工作状态.Items1"), resources.GetString("ComboBoxDTMF工作状态.Items2")})
        resources.ApplyResources(Me.ComboBoxDTMF工作状态, "ComboBoxDTMF工作状态")
        Me.ComboBoxDTMF工作状态.Name = "ComboBoxDTMF工作状态"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.Label22.UseWaitCursor = True
        '
        'ComboBox组码
        '
        Me.ComboBox组码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox组码.FormattingEnabled = True
        Me.ComboBox组码.Items.AddRange(New Object() {resources.GetString("ComboBox组码.Items"), resources.GetString("ComboBox组码.Items1"), resources.GetString("ComboBox组码.Items2"), resources.GetString("ComboBox组码.Items3"), resources.GetString("ComboBox组码.Items4"), resources.GetString("ComboBox组码.Items5"), resources.GetString("ComboBox组码.Items6")})
        resources.ApplyResources(Me.ComboBox组码, "ComboBox组码")
        Me.ComboBox组码.Name = "ComboBox组码"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.Label21.UseWaitCursor = True
        '
        'ComboBox自动复位时间
        '
        Me.ComboBox自动复位时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动复位时间.FormattingEnabled = True
    End Sub

End Class

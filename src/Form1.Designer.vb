Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel繁 = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel频率范围 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel最后编程日期 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel版本 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel序列号 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox1750信令 = New System.Windows.Forms.ComboBox
        Me.Button修改 = New System.Windows.Forms.Button
        Me.CheckBox开机提示音 = New System.Windows.Forms.CheckBox
        Me.TextBox写频新密码 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CheckBox拒绝紧急报警 = New System.Windows.Forms.CheckBox
        Me.ComboBox从机报警间隔 = New System.Windows.Forms.ComboBox
        Me.CheckBox声控开关 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox信道播报 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox自动联系 = New System.Windows.Forms.CheckBox
        Me.ComboBox从机超时时间 = New System.Windows.Forms.ComboBox
        Me.CheckBox耳语 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox1750 = New System.Windows.Forms.CheckBox
        Me.ComboBox主机发码间隔 = New System.Windows.Forms.ComboBox
        Me.ComboBox尾音消除 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox
        Me.Label尾音消除 = New System.Windows.Forms.Label
        Me.ComboBox自动联系身份 = New System.Windows.Forms.ComboBox
        Me.TextBox写频密码 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox发射结束码 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox发射开始码 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.ComboBoxPTT_ID_MODE = New System.Windows.Forms.ComboBox
        Me.Label语音报号 = New System.Windows.Forms.Label
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox
        Me.ComboBox语音报号 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox扫描恢复 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox
        Me.ComboBox声控延时时间 = New System.Windows.Forms.ComboBox
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox
        Me.Label优先信道 = New System.Windows.Forms.Label
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox
        Me.GroupBox侧键 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox侧键3长按 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.ComboBox侧键3短按 = New System.Windows.Forms.ComboBox
        Me.GroupBox侧键2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox侧键2长按 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox侧键2短按 = New System.Windows.Forms.ComboBox
        Me.GroupBox侧键1 = New System.Windows.Forms.GroupBox
        Me.Label侧键1长按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1长按 = New System.Windows.Forms.ComboBox
        Me.Label侧键1短按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1短按 = New System.Windows.Forms.ComboBox
        Me.Label1机型 = New System.Windows.Forms.Label
        Me.ComboBox机型 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox
        Me.Label电子串号 = New System.Windows.Forms.Label
        Me.ComboBox指定信道报警 = New System.Windows.Forms.ComboBox
        Me.CheckBox报警并发PTTID = New System.Windows.Forms.CheckBox
        Me.Label长按时间 = New System.Windows.Forms.Label
        Me.Label指定信道报警 = New System.Windows.Forms.Label
        Me.ComboBox长按时间 = New System.Windows.Forms.ComboBox
        Me.ComboBox单独工作时间表 = New System.Windows.Forms.ComboBox
        Me.Label单独工作时间表 = New System.Windows.Forms.Label
        Me.ComboBoxTOT预报警时间 = New System.Windows.Forms.ComboBox
        Me.Label功率 = New System.Windows.Forms.Label
        Me.LabelTOT预报警时间 = New System.Windows.Forms.Label
        Me.ComboBox功率 = New System.Windows.Forms.ComboBox
        Me.ComboBox可再键时间 = New System.Windows.Forms.ComboBox
        Me.Label省电模式 = New System.Windows.Forms.Label
        Me.Label可再键时间 = New System.Windows.Forms.Label
        Me.ComboBox省电模式 = New System.Windows.Forms.ComboBox
        Me.ComboBox脱网模式 = New System.Windows.Forms.ComboBox
        Me.Label脱网模式 = New System.Windows.Forms.Label
        Me.ComboBox监听 = New System.Windows.Forms.ComboBox
        Me.Label监听 = New System.Windows.Forms.Label
        Me.CheckBox扫描 = New System.Windows.Forms.CheckBox
        Me.GroupBoxDTMF = New System.Windows.Forms.GroupBox
        Me.CheckBox发送ANI = New System.Windows.Forms.CheckBox
        Me.TextBox激活 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox遥毙 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox遥晕 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ComboBoxDTMF工作状态 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox组码 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox自动复位时间 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox特殊码延时 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxPTTID码 = New System.Windows.Forms.TextBox
        Me.LabelPTTID码 = New System.Windows.Forms.Label
        Me.ComboBoxPTTID = New System.Windows.Forms.ComboBox
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox
        Me.LabelPTTID = New System.Windows.Forms.Label
        Me.ComboBox双音码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label双音码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox首位码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label首位码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox双音码静音时间 = New System.Windows.Forms.ComboBox
        Me.Label双音码静音时间 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox扫描指定信道 = New System.Windows.Forms.ComboBox
        Me.Label扫描指定信道 = New System.Windows.Forms.Label
        Me.ComboBox扫描回复信道模式 = New System.Windows.Forms.ComboBox
        Me.Label双监控信道 = New System.Windows.Forms.Label
        Me.ComboBox双监控信道 = New System.Windows.Forms.ComboBox
        Me.ComboBox主信道 = New System.Windows.Forms.ComboBox
        Me.Label主信道 = New System.Windows.Forms.Label
        Me.Label扫描回复信道模式 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扰频 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column压扩 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnDTMF = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column静噪模式 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信道 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信令 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TabControl嵌入信息 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Column别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDTMF码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_40H = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_rx = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.CheckBox_41H_14BIT = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_pow_gain = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_pga_gain = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL1_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label调试静噪等级 = New System.Windows.Forms.Label
        Me.Label调试静噪等级1级 = New System.Windows.Forms.Label
        Me.Label调试静噪等级9级 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox启用读SQL数据 = New System.Windows.Forms.CheckBox
        Me.GroupBox功率调试 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox高频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率低功率 = New System.Windows.Forms.TextBox
        Me.Label低功率 = New System.Windows.Forms.Label
        Me.TextBox低频率中功率 = New System.Windows.Forms.TextBox
        Me.Label中功率 = New System.Windows.Forms.Label
        Me.TextBox低频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率 = New System.Windows.Forms.TextBox
        Me.Label高功率 = New System.Windows.Forms.Label
        Me.Label功率调整频率 = New System.Windows.Forms.Label
        Me.CheckBox启用调试模式 = New System.Windows.Forms.CheckBox
        Me.GroupBox调试窄带 = New System.Windows.Forms.GroupBox
        Me.TextBox窄4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox窄4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox窄1750幅度 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox窄DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox窄DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox窄CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox窄频偏 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox发射最高电压 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox晶体偏差 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox发射2级 = New System.Windows.Forms.TextBox
        Me.TextBox发射1级 = New System.Windows.Forms.TextBox
        Me.TextBox发射低压 = New System.Windows.Forms.TextBox
        Me.TextBox待机2级 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox待机1级 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox待机低压 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox调试VOX等级9级 = New System.Windows.Forms.TextBox
        Me.TextBox调试VOX等级1级 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox调试宽带 = New System.Windows.Forms.GroupBox
        Me.TextBox宽4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox宽4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox宽1750幅度 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox宽DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox宽DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox宽CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox宽频偏 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button参数写频 = New System.Windows.Forms.Button
        Me.Button参数读频 = New System.Windows.Forms.Button
        Me.Label密码 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox密码 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownwnmodu_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownmodu_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumericUpDownwnmodu_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownmodu_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckBoxsq_pkdet_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_pkdet_w = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_w = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckBox写频快捷键Alt = New System.Windows.Forms.CheckBox
        Me.CheckBox整机快捷键 = New System.Windows.Forms.CheckBox
        Me.ButtonAll_Write = New System.Windows.Forms.Button
        Me.Button退出调试 = New System.Windows.Forms.Button
        Me.NumericUpDownHP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.NumericUpDownMP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownMP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownMP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDownLP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownLP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownLP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button启动调试 = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.ButtonDebugMode = New System.Windows.Forms.Button
        Me.TextBoxDebugParrword = New System.Windows.Forms.TextBox
        Me.TextBox调试静噪等级9级 = New System.Windows.Forms.TextBox
        Me.TextBox调试静噪等级1级 = New System.Windows.Forms.TextBox
        Me.GroupBox参数 = New System.Windows.Forms.GroupBox
        Me.TextBoxFreqH = New System.Windows.Forms.TextBox
        Me.TextBoxFreqM = New System.Windows.Forms.TextBox
        Me.TextBoxFreqL = New System.Windows.Forms.TextBox
        Me.TextBox参考晶体 = New System.Windows.Forms.TextBox
        Me.TextBox中频 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox390电调电压 = New System.Windows.Forms.TextBox
        Me.TextBox370电调电压 = New System.Windows.Forms.TextBox
        Me.TextBox350电调电压 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox侧键.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox侧键2.SuspendLayout()
        Me.GroupBox侧键1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxDTMF.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl嵌入信息.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown_40H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_rx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pow_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pga_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox功率调试.SuspendLayout()
        Me.GroupBox调试窄带.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox调试宽带.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDownwnmodu_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownwnmodu_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDownHP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox参数.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        '
        '编辑PToolStripMenuItem
        '
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem})
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        '
        '读频RToolStripMenuItem
        '
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        '
        '写频WToolStripMenuItem
        '
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        '
        '通信端口CToolStripMenuItem
        '
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        '
        '关于TCToolStripMenuItem
        '
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripLabel繁})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources._1
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ToolStripLabel繁
        '
        resources.ApplyResources(Me.ToolStripLabel繁, "ToolStripLabel繁")
        Me.ToolStripLabel繁.Name = "ToolStripLabel繁"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel频率范围, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel最后编程日期, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel版本, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel序列号})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel端口
        '
        Me.ToolStripStatusLabel端口.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel端口.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        resources.ApplyResources(Me.ToolStripStatusLabel端口, "ToolStripStatusLabel端口")
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel频率范围
        '
        Me.ToolStripStatusLabel频率范围.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel频率范围.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel频率范围.Name = "ToolStripStatusLabel频率范围"
        resources.ApplyResources(Me.ToolStripStatusLabel频率范围, "ToolStripStatusLabel频率范围")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel最后编程日期
        '
        Me.ToolStripStatusLabel最后编程日期.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel最后编程日期.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel最后编程日期.Name = "ToolStripStatusLabel最后编程日期"
        resources.ApplyResources(Me.ToolStripStatusLabel最后编程日期, "ToolStripStatusLabel最后编程日期")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel版本
        '
        Me.ToolStripStatusLabel版本.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel版本.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel版本.Name = "ToolStripStatusLabel版本"
        resources.ApplyResources(Me.ToolStripStatusLabel版本, "ToolStripStatusLabel版本")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabel序列号
        '
        Me.ToolStripStatusLabel序列号.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel序列号.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel序列号.Name = "ToolStripStatusLabel序列号"
        resources.ApplyResources(Me.ToolStripStatusLabel序列号, "ToolStripStatusLabel序列号")
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.TextBox写频密码)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox侧键)
        Me.TabPage2.Controls.Add(Me.Label1机型)
        Me.TabPage2.Controls.Add(Me.ComboBox机型)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox1750信令)
        Me.GroupBox8.Controls.Add(Me.Button修改)
        Me.GroupBox8.Controls.Add(Me.CheckBox开机提示音)
        Me.GroupBox8.Controls.Add(Me.TextBox写频新密码)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.CheckBox拒绝紧急报警)
        Me.GroupBox8.Controls.Add(Me.ComboBox从机报警间隔)
        Me.GroupBox8.Controls.Add(Me.CheckBox声控开关)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.CheckBox信道播报)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.CheckBox自动联系)
        Me.GroupBox8.Controls.Add(Me.ComboBox从机超时时间)
        Me.GroupBox8.Controls.Add(Me.CheckBox耳语)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.CheckBox1750)
        Me.GroupBox8.Controls.Add(Me.ComboBox主机发码间隔)
        Me.GroupBox8.Controls.Add(Me.ComboBox尾音消除)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox8.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox8.Controls.Add(Me.Label尾音消除)
        Me.GroupBox8.Controls.Add(Me.ComboBox自动联系身份)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'ComboBox1750信令
        '
        Me.ComboBox1750信令.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1750信令.FormattingEnabled = True
        Me.ComboBox1750信令.Items.AddRange(New Object() {resources.GetString("ComboBox1750信令.Items"), resources.GetString("ComboBox1750信令.Items1"), resources.GetString("ComboBox1750信令.Items2"), resources.GetString("ComboBox1750信令.Items3"), resources.GetString("ComboBox1750信令.Items4")})
        resources.ApplyResources(Me.ComboBox1750信令, "ComboBox1750信令")
        Me.ComboBox1750信令.Name = "ComboBox1750信令"
        '
        'Button修改
        '
        resources.ApplyResources(Me.Button修改, "Button修改")
        Me.Button修改.Name = "Button修改"
        Me.Button修改.UseVisualStyleBackColor = True
        '
        'CheckBox开机提示音
        '
        resources.ApplyResources(Me.CheckBox开机提示音, "CheckBox开机提示音")
        Me.CheckBox开机提示音.Checked = True
        Me.CheckBox开机提示音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox开机提示音.Name = "CheckBox开机提示音"
        Me.CheckBox开机提示音.UseVisualStyleBackColor = True
        '
        'TextBox写频新密码
        '
        resources.ApplyResources(Me.TextBox写频新密码, "TextBox写频新密码")
        Me.TextBox写频新密码.Name = "TextBox写频新密码"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'CheckBox拒绝紧急报警
        '
        resources.ApplyResources(Me.CheckBox拒绝紧急报警, "CheckBox拒绝紧急报警")
        Me.CheckBox拒绝紧急报警.Checked = True
        Me.CheckBox拒绝紧急报警.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox拒绝紧急报警.Name = "CheckBox拒绝紧急报警"
        Me.CheckBox拒绝紧急报警.UseVisualStyleBackColor = True
        '
        'ComboBox从机报警间隔
        '
        Me.ComboBox从机报警间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox从机报警间隔.FormattingEnabled = True
        Me.ComboBox从机报警间隔.Items.AddRange(New Object() {resources.GetString("ComboBox从机报警间隔.Items"), resources.GetString("ComboBox从机报警间隔.Items1"), resources.GetString("ComboBox从机报警间隔.Items2"), resources.GetString("ComboBox从机报警间隔.Items3"), resources.GetString("ComboBox从机报警间隔.Items4"), resources.GetString("ComboBox从机报警间隔.Items5"), resources.GetString("ComboBox从机报警间隔.Items6"), resources.GetString("ComboBox从机报警间隔.Items7"), resources.GetString("ComboBox从机报警间隔.Items8"), resources.GetString("ComboBox从机报警间隔.Items9"), resources.GetString("ComboBox从机报警间隔.Items10"), resources.GetString("ComboBox从机报警间隔.Items11"), resources.GetString("ComboBox从机报警间隔.Items12"), resources.GetString("ComboBox从机报警间隔.Items13"), resources.GetString("ComboBox从机报警间隔.Items14"), resources.GetString("ComboBox从机报警间隔.Items15"), resources.GetString("ComboBox从机报警间隔.Items16"), resources.GetString("ComboBox从机报警间隔.Items17"), resources.GetString("ComboBox从机报警间隔.Items18"), resources.GetString("ComboBox从机报警间隔.Items19"), resources.GetString("ComboBox从机报警间隔.Items20"), resources.GetString("ComboBox从机报警间隔.Items21"), resources.GetString("ComboBox从机报警间隔.Items22"), resources.GetString("ComboBox从机报警间隔.Items23"), resources.GetString("ComboBox从机报警间隔.Items24"), resources.GetString("ComboBox从机报警间隔.Items25"), resources.GetString("ComboBox从机报警间隔.Items26"), resources.GetString("ComboBox从机报警间隔.Items27"), resources.GetString("ComboBox从机报警间隔.Items28")})
        resources.ApplyResources(Me.ComboBox从机报警间隔, "ComboBox从机报警间隔")
        Me.ComboBox从机报警间隔.Name = "ComboBox从机报警间隔"
        '
        'CheckBox声控开关
        '
        resources.ApplyResources(Me.CheckBox声控开关, "CheckBox声控开关")
        Me.CheckBox声控开关.Name = "CheckBox声控开关"
        Me.CheckBox声控开关.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'CheckBox信道播报
        '
        resources.ApplyResources(Me.CheckBox信道播报, "CheckBox信道播报")
        Me.CheckBox信道播报.Checked = True
        Me.CheckBox信道播报.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox信道播报.Name = "CheckBox信道播报"
        Me.CheckBox信道播报.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'CheckBox自动联系
        '
        resources.ApplyResources(Me.CheckBox自动联系, "CheckBox自动联系")
        Me.CheckBox自动联系.Checked = True
        Me.CheckBox自动联系.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox自动联系.Name = "CheckBox自动联系"
        Me.CheckBox自动联系.UseVisualStyleBackColor = True
        '
        'ComboBox从机超时时间
        '
        Me.ComboBox从机超时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox从机超时时间.FormattingEnabled = True
        Me.ComboBox从机超时时间.Items.AddRange(New Object() {resources.GetString("ComboBox从机超时时间.Items"), resources.GetString("ComboBox从机超时时间.Items1"), resources.GetString("ComboBox从机超时时间.Items2"), resources.GetString("ComboBox从机超时时间.Items3"), resources.GetString("ComboBox从机超时时间.Items4"), resources.GetString("ComboBox从机超时时间.Items5"), resources.GetString("ComboBox从机超时时间.Items6"), resources.GetString("ComboBox从机超时时间.Items7"), resources.GetString("ComboBox从机超时时间.Items8"), resources.GetString("ComboBox从机超时时间.Items9"), resources.GetString("ComboBox从机超时时间.Items10"), resources.GetString("ComboBox从机超时时间.Items11"), resources.GetString("ComboBox从机超时时间.Items12"), resources.GetString("ComboBox从机超时时间.Items13"), resources.GetString("ComboBox从机超时时间.Items14"), resources.GetString("ComboBox从机超时时间.Items15"), resources.GetString("ComboBox从机超时时间.Items16"), resources.GetString("ComboBox从机超时时间.Items17"), resources.GetString("ComboBox从机超时时间.Items18"), resources.GetString("ComboBox从机超时时间.Items19"), resources.GetString("ComboBox从机超时时间.Items20"), resources.GetString("ComboBox从机超时时间.Items21"), resources.GetString("ComboBox从机超时时间.Items22"), resources.GetString("ComboBox从机超时时间.Items23"), resources.GetString("ComboBox从机超时时间.Items24"), resources.GetString("ComboBox从机超时时间.Items25"), resources.GetString("ComboBox从机超时时间.Items26"), resources.GetString("ComboBox从机超时时间.Items27"), resources.GetString("ComboBox从机超时时间.Items28"), resources.GetString("ComboBox从机超时时间.Items29"), resources.GetString("ComboBox从机超时时间.Items30"), resources.GetString("ComboBox从机超时时间.Items31"), resources.GetString("ComboBox从机超时时间.Items32"), resources.GetString("ComboBox从机超时时间.Items33"), resources.GetString("ComboBox从机超时时间.Items34"), resources.GetString("ComboBox从机超时时间.Items35"), resources.GetString("ComboBox从机超时时间.Items36"), resources.GetString("ComboBox从机超时时间.Items37"), resources.GetString("ComboBox从机超时时间.Items38"), resources.GetString("ComboBox从机超时时间.Items39"), resources.GetString("ComboBox从机超时时间.Items40"), resources.GetString("ComboBox从机超时时间.Items41"), resources.GetString("ComboBox从机超时时间.Items42"), resources.GetString("ComboBox从机超时时间.Items43"), resources.GetString("ComboBox从机超时时间.Items44"), resources.GetString("ComboBox从机超时时间.Items45"), resources.GetString("ComboBox从机超时时间.Items46"), resources.GetString("ComboBox从机超时时间.Items47"), resources.GetString("ComboBox从机超时时间.Items48"), resources.GetString("ComboBox从机超时时间.Items49"), resources.GetString("ComboBox从机超时时间.Items50"), resources.GetString("ComboBox从机超时时间.Items51"), resources.GetString("ComboBox从机超时时间.Items52"), resources.GetString("ComboBox从机超时时间.Items53"), resources.GetString("ComboBox从机超时时间.Items54"), resources.GetString("ComboBox从机超时时间.Items55")})
        resources.ApplyResources(Me.ComboBox从机超时时间, "ComboBox从机超时时间")
        Me.ComboBox从机超时时间.Name = "ComboBox从机超时时间"
        '
        'CheckBox耳语
        '
        resources.ApplyResources(Me.CheckBox耳语, "CheckBox耳语")
        Me.CheckBox耳语.Name = "CheckBox耳语"
        Me.CheckBox耳语.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'CheckBox1750
        '
        resources.ApplyResources(Me.CheckBox1750, "CheckBox1750")
        Me.CheckBox1750.Name = "CheckBox1750"
        Me.CheckBox1750.UseVisualStyleBackColor = True
        '
        'ComboBox主机发码间隔
        '
        Me.ComboBox主机发码间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox主机发码间隔.FormattingEnabled = True
        Me.ComboBox主机发码间隔.Items.AddRange(New Object() {resources.GetString("ComboBox主机发码间隔.Items"), resources.GetString("ComboBox主机发码间隔.Items1"), resources.GetString("ComboBox主机发码间隔.Items2"), resources.GetString("ComboBox主机发码间隔.Items3"), resources.GetString("ComboBox主机发码间隔.Items4"), resources.GetString("ComboBox主机发码间隔.Items5"), resources.GetString("ComboBox主机发码间隔.Items6"), resources.GetString("ComboBox主机发码间隔.Items7"), resources.GetString("ComboBox主机发码间隔.Items8"), resources.GetString("ComboBox主机发码间隔.Items9"), resources.GetString("ComboBox主机发码间隔.Items10"), resources.GetString("ComboBox主机发码间隔.Items11"), resources.GetString("ComboBox主机发码间隔.Items12"), resources.GetString("ComboBox主机发码间隔.Items13"), resources.GetString("ComboBox主机发码间隔.Items14"), resources.GetString("ComboBox主机发码间隔.Items15"), resources.GetString("ComboBox主机发码间隔.Items16"), resources.GetString("ComboBox主机发码间隔.Items17"), resources.GetString("ComboBox主机发码间隔.Items18"), resources.GetString("ComboBox主机发码间隔.Items19"), resources.GetString("ComboBox主机发码间隔.Items20"), resources.GetString("ComboBox主机发码间隔.Items21"), resources.GetString("ComboBox主机发码间隔.Items22"), resources.GetString("ComboBox主机发码间隔.Items23"), resources.GetString("ComboBox主机发码间隔.Items24"), resources.GetString("ComboBox主机发码间隔.Items25"), resources.GetString("ComboBox主机发码间隔.Items26"), resources.GetString("ComboBox主机发码间隔.Items27"), resources.GetString("ComboBox主机发码间隔.Items28"), resources.GetString("ComboBox主机发码间隔.Items29"), resources.GetString("ComboBox主机发码间隔.Items30"), resources.GetString("ComboBox主机发码间隔.Items31"), resources.GetString("ComboBox主机发码间隔.Items32"), resources.GetString("ComboBox主机发码间隔.Items33"), resources.GetString("ComboBox主机发码间隔.Items34"), resources.GetString("ComboBox主机发码间隔.Items35"), resources.GetString("ComboBox主机发码间隔.Items36"), resources.GetString("ComboBox主机发码间隔.Items37"), resources.GetString("ComboBox主机发码间隔.Items38"), resources.GetString("ComboBox主机发码间隔.Items39"), resources.GetString("ComboBox主机发码间隔.Items40"), resources.GetString("ComboBox主机发码间隔.Items41"), resources.GetString("ComboBox主机发码间隔.Items42"), resources.GetString("ComboBox主机发码间隔.Items43"), resources.GetString("ComboBox主机发码间隔.Items44"), resources.GetString("ComboBox主机发码间隔.Items45"), resources.GetString("ComboBox主机发码间隔.Items46"), resources.GetString("ComboBox主机发码间隔.Items47"), resources.GetString("ComboBox主机发码间隔.Items48"), resources.GetString("ComboBox主机发码间隔.Items49"), resources.GetString("ComboBox主机发码间隔.Items50"), resources.GetString("ComboBox主机发码间隔.Items51"), resources.GetString("ComboBox主机发码间隔.Items52"), resources.GetString("ComboBox主机发码间隔.Items53"), resources.GetString("ComboBox主机发码间隔.Items54"), resources.GetString("ComboBox主机发码间隔.Items55")})
        resources.ApplyResources(Me.ComboBox主机发码间隔, "ComboBox主机发码间隔")
        Me.ComboBox主机发码间隔.Name = "ComboBox主机发码间隔"
        '
        'ComboBox尾音消除
        '
        Me.ComboBox尾音消除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox尾音消除.FormattingEnabled = True
        Me.ComboBox尾音消除.Items.AddRange(New Object() {resources.GetString("ComboBox尾音消除.Items"), resources.GetString("ComboBox尾音消除.Items1"), resources.GetString("ComboBox尾音消除.Items2")})
        resources.ApplyResources(Me.ComboBox尾音消除, "ComboBox尾音消除")
        Me.ComboBox尾音消除.Name = "ComboBox尾音消除"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label紧急呼叫开关
        '
        resources.ApplyResources(Me.Label紧急呼叫开关, "Label紧急呼叫开关")
        Me.Label紧急呼叫开关.Name = "Label紧急呼叫开关"
        InitializeSettingsTab()
        InitializeChannelTab()
        InitializeAdjustTab()
        InitializeTuningTabs()
    End Sub
End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeAdjustTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'Column信令
        '
        Me.Column信令.Items.AddRange(New Object() {"OFF", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "69.3", "159.8", "165.5", "171.3", "177.3", "183.5", "189.9", "196.6", "199.5", "206.5", "229.1", "254.1", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column信令.Name = "Column信令"
        Me.Column信令.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'TabControl嵌入信息
        '
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage1)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage2)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage3)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage4)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage5)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.TabControl嵌入信息, "TabControl嵌入信息")
        Me.TabControl嵌入信息.Name = "TabControl嵌入信息"
        Me.TabControl嵌入信息.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.GroupBoxDTMF)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column别名, Me.ColumnDTMF码})
        Me.DataGridView2.GridColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView2.RowTemplate.Height = 23
        '
        'Column别名
        '
        Me.Column别名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column别名.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column别名, "Column别名")
        Me.Column别名.MaxInputLength = 6
        Me.Column别名.Name = "Column别名"
        Me.Column别名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDTMF码
        '
        Me.ColumnDTMF码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ColumnDTMF码.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.ColumnDTMF码, "ColumnDTMF码")
        Me.ColumnDTMF码.MaxInputLength = 10
        Me.ColumnDTMF码.Name = "ColumnDTMF码"
        Me.ColumnDTMF码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDTMF码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.Label密码)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.TextBox密码)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_40H)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_rx)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.CheckBox_41H_14BIT)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pow_gain)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_tx)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_gain_tx)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pga_gain)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.GroupBox4)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.CheckBox启用读SQL数据)
        Me.GroupBox7.Controls.Add(Me.GroupBox功率调试)
        Me.GroupBox7.Controls.Add(Me.CheckBox启用调试模式)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试窄带)
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试宽带)
        Me.GroupBox7.Controls.Add(Me.Button参数写频)
        Me.GroupBox7.Controls.Add(Me.Button参数读频)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'NumericUpDown_40H
        '
        Me.NumericUpDown_40H.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDown_40H, "NumericUpDown_40H")
        Me.NumericUpDown_40H.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_40H.Name = "NumericUpDown_40H"
        Me.NumericUpDown_40H.Value = New Decimal(New Integer() {48, 0, 0, 0})
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'NumericUpDown_voice_gain_rx
        '
        resources.ApplyResources(Me.NumericUpDown_voice_gain_rx, "NumericUpDown_voice_gain_rx")
        Me.NumericUpDown_voice_gain_rx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_rx.Name = "NumericUpDown_voice_gain_rx"
        Me.NumericUpDown_voice_gain_rx.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        '
        'CheckBox_41H_14BIT
        '
        resources.ApplyResources(Me.CheckBox_41H_14BIT, "CheckBox_41H_14BIT")
        Me.CheckBox_41H_14BIT.Name = "CheckBox_41H_14BIT"
        Me.CheckBox_41H_14BIT.UseVisualStyleBackColor = True
        '
        'NumericUpDown_pow_gain
        '
        resources.ApplyResources(Me.NumericUpDown_pow_gain, "NumericUpDown_pow_gain")
        Me.NumericUpDown_pow_gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_pow_gain.Name = "NumericUpDown_pow_gain"
        Me.NumericUpDown_pow_gain.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'NumericUpDown_voice_gain_tx
        '
        resources.ApplyResources(Me.NumericUpDown_voice_gain_tx, "NumericUpDown_voice_gain_tx")
        Me.NumericUpDown_voice_gain_tx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_tx.Name = "NumericUpDown_voice_gain_tx"
        Me.NumericUpDown_voice_gain_tx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_gain_tx
        '
        resources.ApplyResources(Me.NumericUpDown_gain_tx, "NumericUpDown_gain_tx")
        Me.NumericUpDown_gain_tx.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_gain_tx.Name = "NumericUpDown_gain_tx"
        Me.NumericUpDown_gain_tx.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NumericUpDown_pga_gain
        '
        resources.ApplyResources(Me.NumericUpDown_pga_gain, "NumericUpDown_pga_gain")
        Me.NumericUpDown_pga_gain.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_pga_gain.Name = "NumericUpDown_pga_gain"
        Me.NumericUpDown_pga_gain.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级1级)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级9级)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'NumericUpDown_SQL9_NOISE_SHUT_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT_N, "NumericUpDown_SQL9_NOISE_SHUT_N")
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Name = "NumericUpDown_SQL9_NOISE_SHUT_N"
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'NumericUpDown_SQL9_NOISE_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN_N, "NumericUpDown_SQL9_NOISE_OPEN_N")
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Name = "NumericUpDown_SQL9_NOISE_OPEN_N"
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Value = New Decimal(New Integer() {51, 0, 0, 0})
        '
        'NumericUpDown_SQL9_49H_SHUT_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_SHUT_N, "NumericUpDown_SQL9_49H_SHUT_N")
        Me.NumericUpDown_SQL9_49H_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT_N.Name = "NumericUpDown_SQL9_49H_SHUT_N"
        Me.NumericUpDown_SQL9_49H_SHUT_N.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'NumericUpDown_SQL9_49H_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_OPEN_N, "NumericUpDown_SQL9_49H_OPEN_N")
        Me.NumericUpDown_SQL9_49H_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN_N.Name = "NumericUpDown_SQL9_49H_OPEN_N"
        Me.NumericUpDown_SQL9_49H_OPEN_N.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown_SQL1_NOISE_SHUT_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_SHUT_N, "NumericUpDown_SQL1_NOISE_SHUT_N")
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Name = "NumericUpDown_SQL1_NOISE_SHUT_N"
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'NumericUpDown_SQL1_NOISE_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN_N, "NumericUpDown_SQL1_NOISE_OPEN_N")
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Name = "NumericUpDown_SQL1_NOISE_OPEN_N"
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Value = New Decimal(New Integer() {51, 0, 0, 0})
        '
        'NumericUpDown_SQL1_49H_SHUT_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_SHUT_N, "NumericUpDown_SQL1_49H_SHUT_N")
        Me.NumericUpDown_SQL1_49H_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT_N.Name = "NumericUpDown_SQL1_49H_SHUT_N"
        Me.NumericUpDown_SQL1_49H_SHUT_N.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown_SQL1_49H_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_OPEN_N, "NumericUpDown_SQL1_49H_OPEN_N")
        Me.NumericUpDown_SQL1_49H_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN_N.Name = "NumericUpDown_SQL1_49H_OPEN_N"
        Me.NumericUpDown_SQL1_49H_OPEN_N.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'NumericUpDown_SQL9_NOISE_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT, "NumericUpDown_SQL9_NOISE_SHUT")
        Me.NumericUpDown_SQL9_NOISE_SHUT.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT.Name = "NumericUpDown_SQL9_NOISE_SHUT"
        Me.NumericUpDown_SQL9_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        '
        'NumericUpDown_SQL9_NOISE_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN, "NumericUpDown_SQL9_NOISE_OPEN")
        Me.NumericUpDown_SQL9_NOISE_OPEN.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN.Name = "NumericUpDown_SQL9_NOISE_OPEN"
        Me.NumericUpDown_SQL9_NOISE_OPEN.Value = New Decimal(New Integer() {62, 0, 0, 0})
        '
        'NumericUpDown_SQL9_49H_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_SHUT, "NumericUpDown_SQL9_49H_SHUT")
        Me.NumericUpDown_SQL9_49H_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT.Name = "NumericUpDown_SQL9_49H_SHUT"
        Me.NumericUpDown_SQL9_49H_SHUT.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown_SQL9_49H_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_OPEN, "NumericUpDown_SQL9_49H_OPEN")
        Me.NumericUpDown_SQL9_49H_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN.Name = "NumericUpDown_SQL9_49H_OPEN"
        Me.NumericUpDown_SQL9_49H_OPEN.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'NumericUpDown_SQL1_NOISE_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_SHUT, "NumericUpDown_SQL1_NOISE_SHUT")
        Me.NumericUpDown_SQL1_NOISE_SHUT.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT.Name = "NumericUpDown_SQL1_NOISE_SHUT"
        Me.NumericUpDown_SQL1_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        '
        'NumericUpDown_SQL1_NOISE_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN, "NumericUpDown_SQL1_NOISE_OPEN")
        Me.NumericUpDown_SQL1_NOISE_OPEN.Maximum = New Decimal(New Integer() {8191, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN.Name = "NumericUpDown_SQL1_NOISE_OPEN"
        Me.NumericUpDown_SQL1_NOISE_OPEN.Value = New Decimal(New Integer() {63, 0, 0, 0})
        '
        'NumericUpDown_SQL1_49H_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_SHUT, "NumericUpDown_SQL1_49H_SHUT")
        Me.NumericUpDown_SQL1_49H_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT.Name = "NumericUpDown_SQL1_49H_SHUT"
        Me.NumericUpDown_SQL1_49H_SHUT.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDown_SQL1_49H_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_OPEN, "NumericUpDown_SQL1_49H_OPEN")
        Me.NumericUpDown_SQL1_49H_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN.Name = "NumericUpDown_SQL1_49H_OPEN"
        Me.NumericUpDown_SQL1_49H_OPEN.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label调试静噪等级
        '
        resources.ApplyResources(Me.Label调试静噪等级, "Label调试静噪等级")
        Me.Label调试静噪等级.Name = "Label调试静噪等级"
        '
        'Label调试静噪等级1级
        '
        resources.ApplyResources(Me.Label调试静噪等级1级, "Label调试静噪等级1级")
        Me.Label调试静噪等级1级.Name = "Label调试静噪等级1级"
        '
        'Label调试静噪等级9级
        '
        resources.ApplyResources(Me.Label调试静噪等级9级, "Label调试静噪等级9级")
        Me.Label调试静噪等级9级.Name = "Label调试静噪等级9级"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox启用读SQL数据
        '
        resources.ApplyResources(Me.CheckBox启用读SQL数据, "CheckBox启用读SQL数据")
        Me.CheckBox启用读SQL数据.Name = "CheckBox启用读SQL数据"
        Me.CheckBox启用读SQL数据.UseVisualStyleBackColor = True
        '
        'GroupBox功率调试
        '
        Me.GroupBox功率调试.Controls.Add(Me.TextBox9)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox10)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox11)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox12)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox13)
        Me.GroupBox功率调试.Controls.Add(Me.Label28)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox6)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox7)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox8)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox5)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox1)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox2)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox3)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox4)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率)
        Me.GroupBox功率调试.Controls.Add(Me.Label高功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label功率调整频率)
        resources.ApplyResources(Me.GroupBox功率调试, "GroupBox功率调试")
        Me.GroupBox功率调试.Name = "GroupBox功率调试"
        Me.GroupBox功率调试.TabStop = False
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox高频率低功率
        '
        resources.ApplyResources(Me.TextBox高频率低功率, "TextBox高频率低功率")
        Me.TextBox高频率低功率.Name = "TextBox高频率低功率"
        '
        'TextBox高频率中功率
        '
        resources.ApplyResources(Me.TextBox高频率中功率, "TextBox高频率中功率")
        Me.TextBox高频率中功率.Name = "TextBox高频率中功率"
        '
        'TextBox高频率高功率
        '
        resources.ApplyResources(Me.TextBox高频率高功率, "TextBox高频率高功率")
        Me.TextBox高频率高功率.Name = "TextBox高频率高功率"
        '
        'TextBox高频率
        '
        resources.ApplyResources(Me.TextBox高频率, "TextBox高频率")
        Me.TextBox高频率.Name = "TextBox高频率"
        '
        'TextBox中频率低功率
        '
        resources.ApplyResources(Me.TextBox中频率低功率, "TextBox中频率低功率")
        Me.TextBox中频率低功率.Name = "TextBox中频率低功率"
        '
        'TextBox中频率中功率
        '
        resources.ApplyResources(Me.TextBox中频率中功率, "TextBox中频率中功率")
        Me.TextBox中频率中功率.Name = "TextBox中频率中功率"
        '
        'TextBox中频率高功率
        '
        resources.ApplyResources(Me.TextBox中频率高功率, "TextBox中频率高功率")
        Me.TextBox中频率高功率.Name = "TextBox中频率高功率"
        '
        'TextBox中频率
        '
        resources.ApplyResources(Me.TextBox中频率, "TextBox中频率")
        Me.TextBox中频率.Name = "TextBox中频率"
        '
        'TextBox低频率低功率
        '
        resources.ApplyResources(Me.TextBox低频率低功率, "TextBox低频率低功率")
        Me.TextBox低频率低功率.Name = "TextBox低频率低功率"
        '
        'Label低功率
        '
        resources.ApplyResources(Me.Label低功率, "Label低功率")
        Me.Label低功率.Name = "Label低功率"
        '
        'TextBox低频率中功率
        '
        resources.ApplyResources(Me.TextBox低频率中功率, "TextBox低频率中功率")
        Me.TextBox低频率中功率.Name = "TextBox低频率中功率"
        '
        'Label中功率
        '
        resources.ApplyResources(Me.Label中功率, "Label中功率")
        Me.Label中功率.Name = "Label中功率"
        '
        'TextBox低频率高功率
        '
        resources.ApplyResources(Me.TextBox低频率高功率, "TextBox低频率高功率")
        Me.TextBox低频率高功率.Name = "TextBox低频率高功率"
        '
        'TextBox低频率
        '
        resources.ApplyResources(Me.TextBox低频率, "TextBox低频率")
        Me.TextBox低频率.Name = "TextBox低频率"
        '
        'Label高功率
        '
        resources.ApplyResources(Me.Label高功率, "Label高功率")
        Me.Label高功率.Name = "Label高功率"
        '
        'Label功率调整频率
        '
        resources.ApplyResources(Me.Label功率调整频率, "Label功率调整频率")
        Me.Label功率调整频率.Name = "Label功率调整频率"
        '
        'CheckBox启用调试模式
        '
        resources.ApplyResources(Me.CheckBox启用调试模式, "CheckBox启用调试模式")
        Me.CheckBox启用调试模式.Name = "CheckBox启用调试模式"
        Me.CheckBox启用调试模式.UseVisualStyleBackColor = True
        '
        'GroupBox调试窄带
        '
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4550MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label47)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4095MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label48)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄1750幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label49)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DTMF幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label50)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DCS频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label51)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄CTC频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label52)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.GroupBox调试窄带, "GroupBox调试窄带")
        Me.GroupBox调试窄带.Name = "GroupBox调试窄带"
        Me.GroupBox调试窄带.TabStop = False
        '
        'TextBox窄4550MHZ频偏
        '
        resources.ApplyResources(Me.TextBox窄4550MHZ频偏, "TextBox窄4550MHZ频偏")
        Me.TextBox窄4550MHZ频偏.Name = "TextBox窄4550MHZ频偏"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'TextBox窄4095MHZ频偏
        '
        resources.ApplyResources(Me.TextBox窄4095MHZ频偏, "TextBox窄4095MHZ频偏")
        Me.TextBox窄4095MHZ频偏.Name = "TextBox窄4095MHZ频偏"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'TextBox窄1750幅度
        '
        resources.ApplyResources(Me.TextBox窄1750幅度, "TextBox窄1750幅度")
        Me.TextBox窄1750幅度.Name = "TextBox窄1750幅度"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'TextBox窄DTMF幅度
        '
        resources.ApplyResources(Me.TextBox窄DTMF幅度, "TextBox窄DTMF幅度")
        Me.TextBox窄DTMF幅度.Name = "TextBox窄DTMF幅度"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'TextBox窄DCS频偏
        '
        resources.ApplyResources(Me.TextBox窄DCS频偏, "TextBox窄DCS频偏")
        Me.TextBox窄DCS频偏.Name = "TextBox窄DCS频偏"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'TextBox窄CTC频偏
        '
        resources.ApplyResources(Me.TextBox窄CTC频偏, "TextBox窄CTC频偏")
        Me.TextBox窄CTC频偏.Name = "TextBox窄CTC频偏"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'TextBox窄频偏
        '
        resources.ApplyResources(Me.TextBox窄频偏, "TextBox窄频偏")
        Me.TextBox窄频偏.Name = "TextBox窄频偏"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.TextBox发射最高电压)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.TextBox晶体偏差)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.TextBox发射2级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射1级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射低压)
        Me.GroupBox6.Controls.Add(Me.TextBox待机2级)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.TextBox待机1级)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBox待机低压)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级9级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级1级)
        Me.GroupBox6.Controls.Add(Me.Label63)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'TextBox发射最高电压
        '
        resources.ApplyResources(Me.TextBox发射最高电压, "TextBox发射最高电压")
        Me.TextBox发射最高电压.Name = "TextBox发射最高电压"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'TextBox晶体偏差
        '
        resources.ApplyResources(Me.TextBox晶体偏差, "TextBox晶体偏差")
        Me.TextBox晶体偏差.Name = "TextBox晶体偏差"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        '
        'TextBox发射2级
        '
        resources.ApplyResources(Me.TextBox发射2级, "TextBox发射2级")
        Me.TextBox发射2级.Name = "TextBox发射2级"
        '
        'TextBox发射1级
        '
        resources.ApplyResources(Me.TextBox发射1级, "TextBox发射1级")
        Me.TextBox发射1级.Name = "TextBox发射1级"
        '
        'TextBox发射低压
        '
        resources.ApplyResources(Me.TextBox发射低压, "TextBox发射低压")
        Me.TextBox发射低压.Name = "TextBox发射低压"
        '
        'TextBox待机2级
        '
        resources.ApplyResources(Me.TextBox待机2级, "TextBox待机2级")
        Me.TextBox待机2级.Name = "TextBox待机2级"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        '
        'TextBox待机1级
        '
        resources.ApplyResources(Me.TextBox待机1级, "TextBox待机1级")
        Me.TextBox待机1级.Name = "TextBox待机1级"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        '
        'TextBox待机低压
        '
        resources.ApplyResources(Me.TextBox待机低压, "TextBox待机低压")
        Me.TextBox待机低压.Name = "TextBox待机低压"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'TextBox调试VOX等级9级
        '
        resources.ApplyResources(Me.TextBox调试VOX等级9级, "TextBox调试VOX等级9级")
        Me.TextBox调试VOX等级9级.Name = "TextBox调试VOX等级9级"
        '
        'TextBox调试VOX等级1级
        '
        resources.ApplyResources(Me.TextBox调试VOX等级1级, "TextBox调试VOX等级1级")
        Me.TextBox调试VOX等级1级.Name = "TextBox调试VOX等级1级"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'GroupBox调试宽带
        '
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4550MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label31)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4095MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label32)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽1750幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label33)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DTMF幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label34)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DCS频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label35)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽CTC频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label54)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label55)
        resources.ApplyResources(Me.GroupBox调试宽带, "GroupBox调试宽带")
        Me.GroupBox调试宽带.Name = "GroupBox调试宽带"
        Me.GroupBox调试宽带.TabStop = False
        '
        'TextBox宽4550MHZ频偏
        '
        resources.ApplyResources(Me.TextBox宽4550MHZ频偏, "TextBox宽4550MHZ频偏")
        Me.TextBox宽4550MHZ频偏.Name = "TextBox宽4550MHZ频偏"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'TextBox宽4095MHZ频偏
        '
        resources.ApplyResources(Me.TextBox宽4095MHZ频偏, "TextBox宽4095MHZ频偏")
        Me.TextBox宽4095MHZ频偏.Name = "TextBox宽4095MHZ频偏"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TextBox宽1750幅度
        '
        resources.ApplyResources(Me.TextBox宽1750幅度, "TextBox宽1750幅度")
        Me.TextBox宽1750幅度.Name = "TextBox宽1750幅度"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'TextBox宽DTMF幅度
        '
        resources.ApplyResources(Me.TextBox宽DTMF幅度, "TextBox宽DTMF幅度")
        Me.TextBox宽DTMF幅度.Name = "TextBox宽DTMF幅度"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'TextBox宽DCS频偏
        '
        resources.ApplyResources(Me.TextBox宽DCS频偏, "TextBox宽DCS频偏")
        Me.TextBox宽DCS频偏.Name = "TextBox宽DCS频偏"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'TextBox宽CTC频偏
        '
        resources.ApplyResources(Me.TextBox宽CTC频偏, "TextBox宽CTC频偏")
        Me.TextBox宽CTC频偏.Name = "TextBox宽CTC频偏"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        '
        'TextBox宽频偏
        '
        resources.ApplyResources(Me.TextBox宽频偏, "TextBox宽频偏")
        Me.TextBox宽频偏.Name = "TextBox宽频偏"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'Button参数写频
        '
        resources.ApplyResources(Me.Button参数写频, "Button参数写频")
        Me.Button参数写频.Name = "Button参数写频"
        Me.Button参数写频.UseVisualStyleBackColor = True
        '
        'Button参数读频
        '
        resources.ApplyResources(Me.Button参数读频, "Button参数读频")
        Me.Button参数读频.Name = "Button参数读频"
        Me.Button参数读频.UseVisualStyleBackColor = True
        '
        'Label密码
        '
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.Label密码.Name = "Label密码"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox密码
        '
        resources.ApplyResources(Me.TextBox密码, "TextBox密码")
        Me.TextBox密码.Name = "TextBox密码"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NumericUpDownwnmodu_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownmodu_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnnoise2_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnoise2_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownwnmodu_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownmodu_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnnoise2_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnoise2_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_pkdet_n)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_fm_modu_n)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_pkdet_w)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_fm_modu_w)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'NumericUpDownwnmodu_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownwnmodu_th_l_n, "NumericUpDownwnmodu_th_l_n")
        Me.NumericUpDownwnmodu_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_n.Name = "NumericUpDownwnmodu_th_l_n"
        Me.NumericUpDownwnmodu_th_l_n.Value = New Decimal(New Integer() {37, 0, 0, 0})
        '
        'NumericUpDownmodu_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownmodu_th_h_n, "NumericUpDownmodu_th_h_n")
        Me.NumericUpDownmodu_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_n.Name = "NumericUpDownmodu_th_h_n"
        Me.NumericUpDownmodu_th_h_n.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'NumericUpDownnnoise2_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownnnoise2_th_l_n, "NumericUpDownnnoise2_th_l_n")
        Me.NumericUpDownnnoise2_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_n.Name = "NumericUpDownnnoise2_th_l_n"
        Me.NumericUpDownnnoise2_th_l_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'NumericUpDownnoise2_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownnoise2_th_h_n, "NumericUpDownnoise2_th_h_n")
        Me.NumericUpDownnoise2_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_n.Name = "NumericUpDownnoise2_th_h_n"
        Me.NumericUpDownnoise2_th_h_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'NumericUpDownrssi3_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownrssi3_th_l_n, "NumericUpDownrssi3_th_l_n")
        Me.NumericUpDownrssi3_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_n.Name = "NumericUpDownrssi3_th_l_n"
        Me.NumericUpDownrssi3_th_l_n.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'NumericUpDownrssi3_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownrssi3_th_h_n, "NumericUpDownrssi3_th_h_n")
        Me.NumericUpDownrssi3_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_n.Name = "NumericUpDownrssi3_th_h_n"
        Me.NumericUpDownrssi3_th_h_n.Value = New Decimal(New Integer() {81, 0, 0, 0})
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'NumericUpDownpkdet_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_l_n, "NumericUpDownpkdet_th_l_n")
        Me.NumericUpDownpkdet_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
    End Sub

End Class

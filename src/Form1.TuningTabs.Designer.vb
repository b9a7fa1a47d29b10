Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTuningTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDownpkdet_th_l_n.Name = "NumericUpDownpkdet_th_l_n"
        Me.NumericUpDownpkdet_th_l_n.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDownpkdet_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_h_n, "NumericUpDownpkdet_th_h_n")
        Me.NumericUpDownpkdet_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_n.Name = "NumericUpDownpkdet_th_h_n"
        Me.NumericUpDownpkdet_th_h_n.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'NumericUpDownwnmodu_th_l_w
        '
        resources.ApplyResources(Me.NumericUpDownwnmodu_th_l_w, "NumericUpDownwnmodu_th_l_w")
        Me.NumericUpDownwnmodu_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_w.Name = "NumericUpDownwnmodu_th_l_w"
        Me.NumericUpDownwnmodu_th_l_w.Value = New Decimal(New Integer() {103, 0, 0, 0})
        '
        'NumericUpDownmodu_th_h_w
        '
        resources.ApplyResources(Me.NumericUpDownmodu_th_h_w, "NumericUpDownmodu_th_h_w")
        Me.NumericUpDownmodu_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_w.Name = "NumericUpDownmodu_th_h_w"
        Me.NumericUpDownmodu_th_h_w.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'NumericUpDownnnoise2_th_l_w
        '
        resources.ApplyResources(Me.NumericUpDownnnoise2_th_l_w, "NumericUpDownnnoise2_th_l_w")
        Me.NumericUpDownnnoise2_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_w.Name = "NumericUpDownnnoise2_th_l_w"
        Me.NumericUpDownnnoise2_th_l_w.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDownnoise2_th_h_w
        '
        resources.ApplyResources(Me.NumericUpDownnoise2_th_h_w, "NumericUpDownnoise2_th_h_w")
        Me.NumericUpDownnoise2_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_w.Name = "NumericUpDownnoise2_th_h_w"
        Me.NumericUpDownnoise2_th_h_w.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'NumericUpDownrssi3_th_l_w
        '
        resources.ApplyResources(Me.NumericUpDownrssi3_th_l_w, "NumericUpDownrssi3_th_l_w")
        Me.NumericUpDownrssi3_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_w.Name = "NumericUpDownrssi3_th_l_w"
        Me.NumericUpDownrssi3_th_l_w.Value = New Decimal(New Integer() {82, 0, 0, 0})
        '
        'NumericUpDownrssi3_th_h_w
        '
        resources.ApplyResources(Me.NumericUpDownrssi3_th_h_w, "NumericUpDownrssi3_th_h_w")
        Me.NumericUpDownrssi3_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_w.Name = "NumericUpDownrssi3_th_h_w"
        Me.NumericUpDownrssi3_th_h_w.Value = New Decimal(New Integer() {83, 0, 0, 0})
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'NumericUpDownpkdet_th_l_w
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_l_w, "NumericUpDownpkdet_th_l_w")
        Me.NumericUpDownpkdet_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_l_w.Name = "NumericUpDownpkdet_th_l_w"
        Me.NumericUpDownpkdet_th_l_w.Value = New Decimal(New Integer() {48, 0, 0, 0})
        '
        'NumericUpDownpkdet_th_h_w
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_h_w, "NumericUpDownpkdet_th_h_w")
        Me.NumericUpDownpkdet_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_w.Name = "NumericUpDownpkdet_th_h_w"
        Me.NumericUpDownpkdet_th_h_w.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'CheckBoxsq_pkdet_n
        '
        resources.ApplyResources(Me.CheckBoxsq_pkdet_n, "CheckBoxsq_pkdet_n")
        Me.CheckBoxsq_pkdet_n.Checked = True
        Me.CheckBoxsq_pkdet_n.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxsq_pkdet_n.Name = "CheckBoxsq_pkdet_n"
        Me.CheckBoxsq_pkdet_n.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_fm_modu_n
        '
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_n, "CheckBoxsq_fm_modu_n")
        Me.CheckBoxsq_fm_modu_n.Name = "CheckBoxsq_fm_modu_n"
        Me.CheckBoxsq_fm_modu_n.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_pkdet_w
        '
        resources.ApplyResources(Me.CheckBoxsq_pkdet_w, "CheckBoxsq_pkdet_w")
        Me.CheckBoxsq_pkdet_w.Checked = True
        Me.CheckBoxsq_pkdet_w.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxsq_pkdet_w.Name = "CheckBoxsq_pkdet_w"
        Me.CheckBoxsq_pkdet_w.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_fm_modu_w
        '
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_w, "CheckBoxsq_fm_modu_w")
        Me.CheckBoxsq_fm_modu_w.Checked = True
        Me.CheckBoxsq_fm_modu_w.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxsq_fm_modu_w.Name = "CheckBoxsq_fm_modu_w"
        Me.CheckBoxsq_fm_modu_w.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.ButtonDebugMode)
        Me.TabPage6.Controls.Add(Me.TextBoxDebugParrword)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox写频快捷键Alt)
        Me.GroupBox9.Controls.Add(Me.CheckBox整机快捷键)
        Me.GroupBox9.Controls.Add(Me.ButtonAll_Write)
        Me.GroupBox9.Controls.Add(Me.Button退出调试)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_LF)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_LF)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_LF)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.Button启动调试)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'CheckBox写频快捷键Alt
        '
        resources.ApplyResources(Me.CheckBox写频快捷键Alt, "CheckBox写频快捷键Alt")
        Me.CheckBox写频快捷键Alt.Name = "CheckBox写频快捷键Alt"
        Me.CheckBox写频快捷键Alt.UseVisualStyleBackColor = True
        '
        'CheckBox整机快捷键
        '
        resources.ApplyResources(Me.CheckBox整机快捷键, "CheckBox整机快捷键")
        Me.CheckBox整机快捷键.Name = "CheckBox整机快捷键"
        Me.CheckBox整机快捷键.UseVisualStyleBackColor = True
        '
        'ButtonAll_Write
        '
        resources.ApplyResources(Me.ButtonAll_Write, "ButtonAll_Write")
        Me.ButtonAll_Write.Name = "ButtonAll_Write"
        Me.ButtonAll_Write.UseVisualStyleBackColor = True
        '
        'Button退出调试
        '
        resources.ApplyResources(Me.Button退出调试, "Button退出调试")
        Me.Button退出调试.Name = "Button退出调试"
        Me.Button退出调试.UseVisualStyleBackColor = True
        '
        'NumericUpDownHP_HF
        '
        resources.ApplyResources(Me.NumericUpDownHP_HF, "NumericUpDownHP_HF")
        Me.NumericUpDownHP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_HF.Name = "NumericUpDownHP_HF"
        Me.NumericUpDownHP_HF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownHP_MF
        '
        resources.ApplyResources(Me.NumericUpDownHP_MF, "NumericUpDownHP_MF")
        Me.NumericUpDownHP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_MF.Name = "NumericUpDownHP_MF"
        Me.NumericUpDownHP_MF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownHP_LF
        '
        resources.ApplyResources(Me.NumericUpDownHP_LF, "NumericUpDownHP_LF")
        Me.NumericUpDownHP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_LF.Name = "NumericUpDownHP_LF"
        Me.NumericUpDownHP_LF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'NumericUpDownMP_HF
        '
        resources.ApplyResources(Me.NumericUpDownMP_HF, "NumericUpDownMP_HF")
        Me.NumericUpDownMP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_HF.Name = "NumericUpDownMP_HF"
        Me.NumericUpDownMP_HF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownMP_MF
        '
        resources.ApplyResources(Me.NumericUpDownMP_MF, "NumericUpDownMP_MF")
        Me.NumericUpDownMP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_MF.Name = "NumericUpDownMP_MF"
        Me.NumericUpDownMP_MF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownMP_LF
        '
        resources.ApplyResources(Me.NumericUpDownMP_LF, "NumericUpDownMP_LF")
        Me.NumericUpDownMP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_LF.Name = "NumericUpDownMP_LF"
        Me.NumericUpDownMP_LF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        '
        'NumericUpDownLP_HF
        '
        resources.ApplyResources(Me.NumericUpDownLP_HF, "NumericUpDownLP_HF")
        Me.NumericUpDownLP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_HF.Name = "NumericUpDownLP_HF"
        Me.NumericUpDownLP_HF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownLP_MF
        '
        resources.ApplyResources(Me.NumericUpDownLP_MF, "NumericUpDownLP_MF")
        Me.NumericUpDownLP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_MF.Name = "NumericUpDownLP_MF"
        Me.NumericUpDownLP_MF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'NumericUpDownLP_LF
        '
        resources.ApplyResources(Me.NumericUpDownLP_LF, "NumericUpDownLP_LF")
        Me.NumericUpDownLP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_LF.Name = "NumericUpDownLP_LF"
        Me.NumericUpDownLP_LF.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        '
        'Button启动调试
        '
        resources.ApplyResources(Me.Button启动调试, "Button启动调试")
        Me.Button启动调试.Name = "Button启动调试"
        Me.Button启动调试.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'ButtonDebugMode
        '
        resources.ApplyResources(Me.ButtonDebugMode, "ButtonDebugMode")
        Me.ButtonDebugMode.Name = "ButtonDebugMode"
        Me.ButtonDebugMode.UseVisualStyleBackColor = True
        '
        'TextBoxDebugParrword
        '
        resources.ApplyResources(Me.TextBoxDebugParrword, "TextBoxDebugParrword")
        Me.TextBoxDebugParrword.Name = "TextBoxDebugParrword"
        '
        'TextBox调试静噪等级9级
        '
        resources.ApplyResources(Me.TextBox调试静噪等级9级, "TextBox调试静噪等级9级")
        Me.TextBox调试静噪等级9级.Name = "TextBox调试静噪等级9级"
        '
        'TextBox调试静噪等级1级
        '
        resources.ApplyResources(Me.TextBox调试静噪等级1级, "TextBox调试静噪等级1级")
        Me.TextBox调试静噪等级1级.Name = "TextBox调试静噪等级1级"
        '
        'GroupBox参数
        '
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqH)
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqM)
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqL)
        Me.GroupBox参数.Controls.Add(Me.TextBox参考晶体)
        Me.GroupBox参数.Controls.Add(Me.TextBox中频)
        Me.GroupBox参数.Controls.Add(Me.Label11)
        Me.GroupBox参数.Controls.Add(Me.Label10)
        Me.GroupBox参数.Controls.Add(Me.TextBox390电调电压)
        Me.GroupBox参数.Controls.Add(Me.TextBox370电调电压)
        Me.GroupBox参数.Controls.Add(Me.TextBox350电调电压)
        Me.GroupBox参数.Controls.Add(Me.Label9)
        Me.GroupBox参数.Controls.Add(Me.Label8)
        Me.GroupBox参数.Controls.Add(Me.Label7)
        resources.ApplyResources(Me.GroupBox参数, "GroupBox参数")
        Me.GroupBox参数.Name = "GroupBox参数"
        Me.GroupBox参数.TabStop = False
        '
        'TextBoxFreqH
        '
        resources.ApplyResources(Me.TextBoxFreqH, "TextBoxFreqH")
        Me.TextBoxFreqH.Name = "TextBoxFreqH"
        '
        'TextBoxFreqM
        '
        resources.ApplyResources(Me.TextBoxFreqM, "TextBoxFreqM")
        Me.TextBoxFreqM.Name = "TextBoxFreqM"
        '
        'TextBoxFreqL
        '
        resources.ApplyResources(Me.TextBoxFreqL, "TextBoxFreqL")
        Me.TextBoxFreqL.Name = "TextBoxFreqL"
        '
        'TextBox参考晶体
        '
        resources.ApplyResources(Me.TextBox参考晶体, "TextBox参考晶体")
        Me.TextBox参考晶体.Name = "TextBox参考晶体"
        '
        'TextBox中频
        '
        resources.ApplyResources(Me.TextBox中频, "TextBox中频")
        Me.TextBox中频.Name = "TextBox中频"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox390电调电压
        '
        resources.ApplyResources(Me.TextBox390电调电压, "TextBox390电调电压")
        Me.TextBox390电调电压.Name = "TextBox390电调电压"
        '
        'TextBox370电调电压
        '
        resources.ApplyResources(Me.TextBox370电调电压, "TextBox370电调电压")
        Me.TextBox370电调电压.Name = "TextBox370电调电压"
        '
        'TextBox350电调电压
        '
        resources.ApplyResources(Me.TextBox350电调电压, "TextBox350电调电压")
        Me.TextBox350电调电压.Name = "TextBox350电调电压"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox参数)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TextBox调试静噪等级9级)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox调试静噪等级1级)
        Me.Controls.Add(Me.TabControl嵌入信息)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox侧键.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox侧键2.ResumeLayout(False)
        Me.GroupBox侧键2.PerformLayout()
        Me.GroupBox侧键1.ResumeLayout(False)
        Me.GroupBox侧键1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxDTMF.ResumeLayout(False)
        Me.GroupBoxDTMF.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl嵌入信息.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown_40H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_voice_gain_rx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pow_gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_voice_gain_tx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_gain_tx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pga_gain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox功率调试.ResumeLayout(False)
        Me.GroupBox功率调试.PerformLayout()
        Me.GroupBox调试窄带.ResumeLayout(False)
        Me.GroupBox调试窄带.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox调试宽带.ResumeLayout(False)
        Me.GroupBox调试宽带.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDownwnmodu_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownmodu_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnnoise2_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnoise2_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownwnmodu_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownmodu_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnnoise2_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnoise2_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDownHP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox参数.ResumeLayout(False)
        Me.GroupBox参数.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox10.Controls.Add(Me.NumericUpDownDAC_FS)
        Me.GroupBox10.Controls.Add(Me.Label150)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownAAF_G)
        Me.GroupBox10.Controls.Add(Me.Label147)
        Me.GroupBox10.Controls.Add(Me.Label144)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownSI_CTRL1)
        Me.GroupBox10.Controls.Add(Me.Label145)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownSI_CTRL0)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'NumericUpDownPA_G
        '
        Me.NumericUpDownPA_G.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownPA_G, "NumericUpDownPA_G")
        Me.NumericUpDownPA_G.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownPA_G.Name = "NumericUpDownPA_G"
        Me.NumericUpDownPA_G.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.Name = "Label156"
        '
        'NumericUpDownMOD_G
        '
        Me.NumericUpDownMOD_G.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownMOD_G, "NumericUpDownMOD_G")
        Me.NumericUpDownMOD_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMOD_G.Name = "NumericUpDownMOD_G"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.Name = "Label155"
        '
        'NumericUpDownTONE_G
        '
        Me.NumericUpDownTONE_G.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownTONE_G, "NumericUpDownTONE_G")
        Me.NumericUpDownTONE_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownTONE_G.Name = "NumericUpDownTONE_G"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.Name = "Label154"
        '
        'NumericUpDownFNG_RX
        '
        Me.NumericUpDownFNG_RX.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownFNG_RX, "NumericUpDownFNG_RX")
        Me.NumericUpDownFNG_RX.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownFNG_RX.Name = "NumericUpDownFNG_RX"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.Name = "Label153"
        '
        'NumericUpDownTX_G
        '
        Me.NumericUpDownTX_G.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownTX_G, "NumericUpDownTX_G")
        Me.NumericUpDownTX_G.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownTX_G.Name = "NumericUpDownTX_G"
        Me.NumericUpDownTX_G.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.Name = "Label152"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.Name = "Label151"
        '
        'NumericUpDownFNG_TX
        '
        Me.NumericUpDownFNG_TX.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownFNG_TX, "NumericUpDownFNG_TX")
        Me.NumericUpDownFNG_TX.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownFNG_TX.Name = "NumericUpDownFNG_TX"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.Name = "Label157"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.Name = "Label148"
        '
        'NumericUpDownCOMP_CTRL_TX
        '
        Me.NumericUpDownCOMP_CTRL_TX.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownCOMP_CTRL_TX, "NumericUpDownCOMP_CTRL_TX")
        Me.NumericUpDownCOMP_CTRL_TX.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCOMP_CTRL_TX.Name = "NumericUpDownCOMP_CTRL_TX"
        Me.NumericUpDownCOMP_CTRL_TX.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'NumericUpDownCOMP_CTRL
        '
        Me.NumericUpDownCOMP_CTRL.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownCOMP_CTRL, "NumericUpDownCOMP_CTRL")
        Me.NumericUpDownCOMP_CTRL.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCOMP_CTRL.Name = "NumericUpDownCOMP_CTRL"
        Me.NumericUpDownCOMP_CTRL.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.Name = "Label149"
        '
        'NumericUpDownCOMP_T
        '
        Me.NumericUpDownCOMP_T.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownCOMP_T, "NumericUpDownCOMP_T")
        Me.NumericUpDownCOMP_T.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDownCOMP_T.Name = "NumericUpDownCOMP_T"
        Me.NumericUpDownCOMP_T.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDownVOC_CTRL
        '
        Me.NumericUpDownVOC_CTRL.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownVOC_CTRL, "NumericUpDownVOC_CTRL")
        Me.NumericUpDownVOC_CTRL.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownVOC_CTRL.Name = "NumericUpDownVOC_CTRL"
        Me.NumericUpDownVOC_CTRL.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        '
        'NumericUpDownDAC_FS
        '
        Me.NumericUpDownDAC_FS.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownDAC_FS, "NumericUpDownDAC_FS")
        Me.NumericUpDownDAC_FS.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownDAC_FS.Name = "NumericUpDownDAC_FS"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.Name = "Label150"
        '
        'NumericUpDownAAF_G
        '
        Me.NumericUpDownAAF_G.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownAAF_G, "NumericUpDownAAF_G")
        Me.NumericUpDownAAF_G.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownAAF_G.Name = "NumericUpDownAAF_G"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.Name = "Label147"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        '
        'NumericUpDownSI_CTRL1
        '
        Me.NumericUpDownSI_CTRL1.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownSI_CTRL1, "NumericUpDownSI_CTRL1")
        Me.NumericUpDownSI_CTRL1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownSI_CTRL1.Name = "NumericUpDownSI_CTRL1"
        Me.NumericUpDownSI_CTRL1.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        '
        'NumericUpDownSI_CTRL0
        '
        Me.NumericUpDownSI_CTRL0.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDownSI_CTRL0, "NumericUpDownSI_CTRL0")
        Me.NumericUpDownSI_CTRL0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownSI_CTRL0.Name = "NumericUpDownSI_CTRL0"
        Me.NumericUpDownSI_CTRL0.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'CheckBox_ToneChangEn
        '
        resources.ApplyResources(Me.CheckBox_ToneChangEn, "CheckBox_ToneChangEn")
        Me.CheckBox_ToneChangEn.Checked = True
        Me.CheckBox_ToneChangEn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ToneChangEn.Name = "CheckBox_ToneChangEn"
        Me.CheckBox_ToneChangEn.UseVisualStyleBackColor = True
        '
        'CheckBox_FRDispEn
        '
        resources.ApplyResources(Me.CheckBox_FRDispEn, "CheckBox_FRDispEn")
        Me.CheckBox_FRDispEn.Checked = True
        Me.CheckBox_FRDispEn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_FRDispEn.Name = "CheckBox_FRDispEn"
        Me.CheckBox_FRDispEn.UseVisualStyleBackColor = True
        '
        'CheckBox_Write_Range
        '
        resources.ApplyResources(Me.CheckBox_Write_Range, "CheckBox_Write_Range")
        Me.CheckBox_Write_Range.Name = "CheckBox_Write_Range"
        Me.CheckBox_Write_Range.UseVisualStyleBackColor = True
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'TextBoxMinFreqRang
        '
        resources.ApplyResources(Me.TextBoxMinFreqRang, "TextBoxMinFreqRang")
        Me.TextBoxMinFreqRang.Name = "TextBoxMinFreqRang"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'CheckBox_出厂日期
        '
        resources.ApplyResources(Me.CheckBox_出厂日期, "CheckBox_出厂日期")
        Me.CheckBox_出厂日期.Name = "CheckBox_出厂日期"
        Me.CheckBox_出厂日期.UseVisualStyleBackColor = True
        '
        'TextBoxMaxFreqRang
        '
        resources.ApplyResources(Me.TextBoxMaxFreqRang, "TextBoxMaxFreqRang")
        Me.TextBoxMaxFreqRang.Name = "TextBoxMaxFreqRang"
        '
        'CheckBox_投产日期
        '
        resources.ApplyResources(Me.CheckBox_投产日期, "CheckBox_投产日期")
        Me.CheckBox_投产日期.Name = "CheckBox_投产日期"
        Me.CheckBox_投产日期.UseVisualStyleBackColor = True
        '
        'TextBoxSpread_MinBrand_2
        '
        resources.ApplyResources(Me.TextBoxSpread_MinBrand_2, "TextBoxSpread_MinBrand_2")
        Me.TextBoxSpread_MinBrand_2.Name = "TextBoxSpread_MinBrand_2"
        '
        'CheckBox写频快捷键Alt
        '
        resources.ApplyResources(Me.CheckBox写频快捷键Alt, "CheckBox写频快捷键Alt")
        Me.CheckBox写频快捷键Alt.Name = "CheckBox写频快捷键Alt"
        Me.CheckBox写频快捷键Alt.UseVisualStyleBackColor = True
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'CheckBox整机快捷键
        '
        resources.ApplyResources(Me.CheckBox整机快捷键, "CheckBox整机快捷键")
        Me.CheckBox整机快捷键.Name = "CheckBox整机快捷键"
        Me.CheckBox整机快捷键.UseVisualStyleBackColor = True
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'CheckBoxChangeSTEPEn
        '
        resources.ApplyResources(Me.CheckBoxChangeSTEPEn, "CheckBoxChangeSTEPEn")
        Me.CheckBoxChangeSTEPEn.Checked = True
        Me.CheckBoxChangeSTEPEn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxChangeSTEPEn.Name = "CheckBoxChangeSTEPEn"
        Me.CheckBoxChangeSTEPEn.UseVisualStyleBackColor = True
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        '
        'CheckBox_41H_14BIT
        '
        resources.ApplyResources(Me.CheckBox_41H_14BIT, "CheckBox_41H_14BIT")
        Me.CheckBox_41H_14BIT.Name = "CheckBox_41H_14BIT"
        Me.CheckBox_41H_14BIT.UseVisualStyleBackColor = True
        '
        'NumericUpDown_pga_gain
        '
        resources.ApplyResources(Me.NumericUpDown_pga_gain, "NumericUpDown_pga_gain")
        Me.NumericUpDown_pga_gain.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_pga_gain.Name = "NumericUpDown_pga_gain"
        Me.NumericUpDown_pga_gain.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBoxSpread_MaxBrand_2
        '
        resources.ApplyResources(Me.TextBoxSpread_MaxBrand_2, "TextBoxSpread_MaxBrand_2")
        Me.TextBoxSpread_MaxBrand_2.Name = "TextBoxSpread_MaxBrand_2"
        '
        'GroupBox功率调试
        '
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
        'NumericUpDown_gain_tx
        '
        resources.ApplyResources(Me.NumericUpDown_gain_tx, "NumericUpDown_gain_tx")
        Me.NumericUpDown_gain_tx.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_gain_tx.Name = "NumericUpDown_gain_tx"
        Me.NumericUpDown_gain_tx.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'GroupBox调试窄带
        '
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特2_DEV_5_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特2_DEV_4_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特2_DEV_3_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特2_DEV_1_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特2_DEV_2_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特1_DEV_5_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特1_DEV_4_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特1_DEV_1_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特1_DEV_3_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_特1_DEV_2_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_正常_DEV_5_N)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_正常_DEV_4_N)
        Me.GroupBox调试窄带.Controls.Add(Me.Label103)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_正常_DEV_1_N)
        Me.GroupBox调试窄带.Controls.Add(Me.Label104)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_正常_DEV_3_N)
        Me.GroupBox调试窄带.Controls.Add(Me.Label105)
        Me.GroupBox调试窄带.Controls.Add(Me.NumericUpDown_正常_DEV_2_N)
        Me.GroupBox调试窄带.Controls.Add(Me.Label106)
        Me.GroupBox调试窄带.Controls.Add(Me.Label108)
        Me.GroupBox调试窄带.Controls.Add(Me.Label107)
        Me.GroupBox调试窄带.Controls.Add(Me.Label47)
        Me.GroupBox调试窄带.Controls.Add(Me.Label48)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄1750幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label49)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DTMF幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label50)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DCS频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label51)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄CTC频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label52)
        Me.GroupBox调试窄带.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.GroupBox调试窄带, "GroupBox调试窄带")
        Me.GroupBox调试窄带.Name = "GroupBox调试窄带"
        Me.GroupBox调试窄带.TabStop = False
        '
        'NumericUpDown_特2_DEV_5_N
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_5_N, "NumericUpDown_特2_DEV_5_N")
        Me.NumericUpDown_特2_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_5_N.Name = "NumericUpDown_特2_DEV_5_N"
        '
        'NumericUpDown_特2_DEV_4_N
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_4_N, "NumericUpDown_特2_DEV_4_N")
        Me.NumericUpDown_特2_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_4_N.Name = "NumericUpDown_特2_DEV_4_N"
        '
        'NumericUpDown_特2_DEV_3_N
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_3_N, "NumericUpDown_特2_DEV_3_N")
        Me.NumericUpDown_特2_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_3_N.Name = "NumericUpDown_特2_DEV_3_N"
        '
        'NumericUpDown_特2_DEV_1_N
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_1_N, "NumericUpDown_特2_DEV_1_N")
        Me.NumericUpDown_特2_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_1_N.Name = "NumericUpDown_特2_DEV_1_N"
        '
        'NumericUpDown_特2_DEV_2_N
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_2_N, "NumericUpDown_特2_DEV_2_N")
        Me.NumericUpDown_特2_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_2_N.Name = "NumericUpDown_特2_DEV_2_N"
        '
        'NumericUpDown_特1_DEV_5_N
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_5_N, "NumericUpDown_特1_DEV_5_N")
        Me.NumericUpDown_特1_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_5_N.Name = "NumericUpDown_特1_DEV_5_N"
        '
        'NumericUpDown_特1_DEV_4_N
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_4_N, "NumericUpDown_特1_DEV_4_N")
        Me.NumericUpDown_特1_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_4_N.Name = "NumericUpDown_特1_DEV_4_N"
        '
        'NumericUpDown_特1_DEV_1_N
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_1_N, "NumericUpDown_特1_DEV_1_N")
        Me.NumericUpDown_特1_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_1_N.Name = "NumericUpDown_特1_DEV_1_N"
        '
        'NumericUpDown_特1_DEV_3_N
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_3_N, "NumericUpDown_特1_DEV_3_N")
        Me.NumericUpDown_特1_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_3_N.Name = "NumericUpDown_特1_DEV_3_N"
        '
        'NumericUpDown_特1_DEV_2_N
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_2_N, "NumericUpDown_特1_DEV_2_N")
        Me.NumericUpDown_特1_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_2_N.Name = "NumericUpDown_特1_DEV_2_N"
        '
        'NumericUpDown_正常_DEV_5_N
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_5_N, "NumericUpDown_正常_DEV_5_N")
        Me.NumericUpDown_正常_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_5_N.Name = "NumericUpDown_正常_DEV_5_N"
        '
        'NumericUpDown_正常_DEV_4_N
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_4_N, "NumericUpDown_正常_DEV_4_N")
        Me.NumericUpDown_正常_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_4_N.Name = "NumericUpDown_正常_DEV_4_N"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        '
        'NumericUpDown_正常_DEV_1_N
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_1_N, "NumericUpDown_正常_DEV_1_N")
        Me.NumericUpDown_正常_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_1_N.Name = "NumericUpDown_正常_DEV_1_N"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        '
        'NumericUpDown_正常_DEV_3_N
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_3_N, "NumericUpDown_正常_DEV_3_N")
        Me.NumericUpDown_正常_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_3_N.Name = "NumericUpDown_正常_DEV_3_N"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        '
        'NumericUpDown_正常_DEV_2_N
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_2_N, "NumericUpDown_正常_DEV_2_N")
        Me.NumericUpDown_正常_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_2_N.Name = "NumericUpDown_正常_DEV_2_N"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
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
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_WhisperMICGain)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_对比度)
        Me.GroupBox6.Controls.Add(Me.Label143)
        Me.GroupBox6.Controls.Add(Me.TextBoxVOX关闭阀值)
        Me.GroupBox6.Controls.Add(Me.Label136)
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
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级9级)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级1级)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'NumericUpDown_WhisperMICGain
        '
        resources.ApplyResources(Me.NumericUpDown_WhisperMICGain, "NumericUpDown_WhisperMICGain")
        Me.NumericUpDown_WhisperMICGain.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown_WhisperMICGain.Name = "NumericUpDown_WhisperMICGain"
        Me.NumericUpDown_WhisperMICGain.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDown_对比度
        '
        resources.ApplyResources(Me.NumericUpDown_对比度, "NumericUpDown_对比度")
        Me.NumericUpDown_对比度.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_对比度.Name = "NumericUpDown_对比度"
        Me.NumericUpDown_对比度.Value = New Decimal(New Integer() {39, 0, 0, 0})
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        '
        'TextBoxVOX关闭阀值
        '
        resources.ApplyResources(Me.TextBoxVOX关闭阀值, "TextBoxVOX关闭阀值")
        Me.TextBoxVOX关闭阀值.Name = "TextBoxVOX关闭阀值"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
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
        'Label调试静噪等级9级
        '
        resources.ApplyResources(Me.Label调试静噪等级9级, "Label调试静噪等级9级")
        Me.Label调试静噪等级9级.Name = "Label调试静噪等级9级"
        '
        'Label调试静噪等级1级
        '
        resources.ApplyResources(Me.Label调试静噪等级1级, "Label调试静噪等级1级")
        Me.Label调试静噪等级1级.Name = "Label调试静噪等级1级"
        '
        'NumericUpDown_voice_gain_tx
        '
        resources.ApplyResources(Me.NumericUpDown_voice_gain_tx, "NumericUpDown_voice_gain_tx")
        Me.NumericUpDown_voice_gain_tx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_tx.Name = "NumericUpDown_voice_gain_tx"
        Me.NumericUpDown_voice_gain_tx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox调试宽带
        '
        Me.GroupBox调试宽带.Controls.Add(Me.Label102)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特2_DEV_5_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特2_DEV_4_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特2_DEV_3_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特2_DEV_1_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特2_DEV_2_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特1_DEV_5_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特1_DEV_4_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特1_DEV_1_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特1_DEV_3_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_特1_DEV_2_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_正常_DEV_5_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_正常_DEV_4_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_正常_DEV_1_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_正常_DEV_3_W)
        Me.GroupBox调试宽带.Controls.Add(Me.NumericUpDown_正常_DEV_2_W)
        Me.GroupBox调试宽带.Controls.Add(Me.Label101)
        Me.GroupBox调试宽带.Controls.Add(Me.Label100)
        Me.GroupBox调试宽带.Controls.Add(Me.Label99)
        Me.GroupBox调试宽带.Controls.Add(Me.Label98)
        Me.GroupBox调试宽带.Controls.Add(Me.Label97)
        Me.GroupBox调试宽带.Controls.Add(Me.Label31)
        Me.GroupBox调试宽带.Controls.Add(Me.Label32)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽1750幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label33)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DTMF幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label34)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DCS频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label35)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽CTC频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label54)
        Me.GroupBox调试宽带.Controls.Add(Me.Label55)
        resources.ApplyResources(Me.GroupBox调试宽带, "GroupBox调试宽带")
        Me.GroupBox调试宽带.Name = "GroupBox调试宽带"
        Me.GroupBox调试宽带.TabStop = False
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        '
        'NumericUpDown_特2_DEV_5_W
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_5_W, "NumericUpDown_特2_DEV_5_W")
        Me.NumericUpDown_特2_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_5_W.Name = "NumericUpDown_特2_DEV_5_W"
        '
        'NumericUpDown_特2_DEV_4_W
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_4_W, "NumericUpDown_特2_DEV_4_W")
        Me.NumericUpDown_特2_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_4_W.Name = "NumericUpDown_特2_DEV_4_W"
        '
        'NumericUpDown_特2_DEV_3_W
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_3_W, "NumericUpDown_特2_DEV_3_W")
        Me.NumericUpDown_特2_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_3_W.Name = "NumericUpDown_特2_DEV_3_W"
        '
        'NumericUpDown_特2_DEV_1_W
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_1_W, "NumericUpDown_特2_DEV_1_W")
        Me.NumericUpDown_特2_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_1_W.Name = "NumericUpDown_特2_DEV_1_W"
        '
        'NumericUpDown_特2_DEV_2_W
        '
        resources.ApplyResources(Me.NumericUpDown_特2_DEV_2_W, "NumericUpDown_特2_DEV_2_W")
        Me.NumericUpDown_特2_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_2_W.Name = "NumericUpDown_特2_DEV_2_W"
        '
        'NumericUpDown_特1_DEV_5_W
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_5_W, "NumericUpDown_特1_DEV_5_W")
        Me.NumericUpDown_特1_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_5_W.Name = "NumericUpDown_特1_DEV_5_W"
        '
        'NumericUpDown_特1_DEV_4_W
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_4_W, "NumericUpDown_特1_DEV_4_W")
        Me.NumericUpDown_特1_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_4_W.Name = "NumericUpDown_特1_DEV_4_W"
        '
        'NumericUpDown_特1_DEV_1_W
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_1_W, "NumericUpDown_特1_DEV_1_W")
        Me.NumericUpDown_特1_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_1_W.Name = "NumericUpDown_特1_DEV_1_W"
        '
        'NumericUpDown_特1_DEV_3_W
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_3_W, "NumericUpDown_特1_DEV_3_W")
        Me.NumericUpDown_特1_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_3_W.Name = "NumericUpDown_特1_DEV_3_W"
        '
        'NumericUpDown_特1_DEV_2_W
        '
        resources.ApplyResources(Me.NumericUpDown_特1_DEV_2_W, "NumericUpDown_特1_DEV_2_W")
        Me.NumericUpDown_特1_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_2_W.Name = "NumericUpDown_特1_DEV_2_W"
        '
        'NumericUpDown_正常_DEV_5_W
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_5_W, "NumericUpDown_正常_DEV_5_W")
        Me.NumericUpDown_正常_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_5_W.Name = "NumericUpDown_正常_DEV_5_W"
        '
        'NumericUpDown_正常_DEV_4_W
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_4_W, "NumericUpDown_正常_DEV_4_W")
        Me.NumericUpDown_正常_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_4_W.Name = "NumericUpDown_正常_DEV_4_W"
        '
        'NumericUpDown_正常_DEV_1_W
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_1_W, "NumericUpDown_正常_DEV_1_W")
        Me.NumericUpDown_正常_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_1_W.Name = "NumericUpDown_正常_DEV_1_W"
        '
        'NumericUpDown_正常_DEV_3_W
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_3_W, "NumericUpDown_正常_DEV_3_W")
        Me.NumericUpDown_正常_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_3_W.Name = "NumericUpDown_正常_DEV_3_W"
        '
        'NumericUpDown_正常_DEV_2_W
        '
        resources.ApplyResources(Me.NumericUpDown_正常_DEV_2_W, "NumericUpDown_正常_DEV_2_W")
        Me.NumericUpDown_正常_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_2_W.Name = "NumericUpDown_正常_DEV_2_W"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Name = "Label99"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Name = "Label98"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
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
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'NumericUpDown_voice_gain_rx
        '
        resources.ApplyResources(Me.NumericUpDown_voice_gain_rx, "NumericUpDown_voice_gain_rx")
        Me.NumericUpDown_voice_gain_rx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_rx.Name = "NumericUpDown_voice_gain_rx"
        Me.NumericUpDown_voice_gain_rx.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'TextBoxSpread_MinBrand_1
        '
        resources.ApplyResources(Me.TextBoxSpread_MinBrand_1, "TextBoxSpread_MinBrand_1")
        Me.TextBoxSpread_MinBrand_1.Name = "TextBoxSpread_MinBrand_1"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        '
        'NumericUpDown_pow_gain
        '
        resources.ApplyResources(Me.NumericUpDown_pow_gain, "NumericUpDown_pow_gain")
        Me.NumericUpDown_pow_gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_pow_gain.Name = "NumericUpDown_pow_gain"
        Me.NumericUpDown_pow_gain.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'ComboBoxSpread_Type_Mode
        '
        Me.ComboBoxSpread_Type_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSpread_Type_Mode.FormattingEnabled = True
        Me.ComboBoxSpread_Type_Mode.Items.AddRange(New Object() {resources.GetString("ComboBoxSpread_Type_Mode.Items"), resources.GetString("ComboBoxSpread_Type_Mode.Items1"), resources.GetString("ComboBoxSpread_Type_Mode.Items2")})
        resources.ApplyResources(Me.ComboBoxSpread_Type_Mode, "ComboBoxSpread_Type_Mode")
        Me.ComboBoxSpread_Type_Mode.Name = "ComboBoxSpread_Type_Mode"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        '
        'TextBoxSpread_MaxBrand_1
        '
        resources.ApplyResources(Me.TextBoxSpread_MaxBrand_1, "TextBoxSpread_MaxBrand_1")
        Me.TextBoxSpread_MaxBrand_1.Name = "TextBoxSpread_MaxBrand_1"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        '
        'NumericUpDown_40H
        '
        Me.NumericUpDown_40H.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDown_40H, "NumericUpDown_40H")
        Me.NumericUpDown_40H.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_40H.Name = "NumericUpDown_40H"
        Me.NumericUpDown_40H.Value = New Decimal(New Integer() {48, 0, 0, 0})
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
        'Label密码
        '
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.Label密码.Name = "Label密码"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox_中间代码)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Controls.Add(Me.ComboBox组码)
        Me.GroupBox9.Controls.Add(Me.Label128)
        Me.GroupBox9.Controls.Add(Me.ComboBox_自动应答)
        Me.GroupBox9.Controls.Add(Me.ComboBox_DTMF信令)
        Me.GroupBox9.Controls.Add(Me.ComboBox_帧解码超时)
        Me.GroupBox9.Controls.Add(Me.ComboBox自动复位时间)
        Me.GroupBox9.Controls.Add(Me.Label134)
        Me.GroupBox9.Controls.Add(Me.Label133)
        Me.GroupBox9.Controls.Add(Me.Label132)
        Me.GroupBox9.Controls.Add(Me.Label129)
        Me.GroupBox9.Controls.Add(Me.CheckBox显示PTTID)
        Me.GroupBox9.Controls.Add(Me.TextBox_紧急报警码)
        Me.GroupBox9.Controls.Add(Me.Label135)
        Me.GroupBox9.Controls.Add(Me.TextBox激活)
        Me.GroupBox9.Controls.Add(Me.Label124)
        Me.GroupBox9.Controls.Add(Me.TextBox遥毙)
        Me.GroupBox9.Controls.Add(Me.Label125)
        Me.GroupBox9.Controls.Add(Me.TextBox遥晕)
        Me.GroupBox9.Controls.Add(Me.Label126)
        Me.GroupBox9.Controls.Add(Me.ComboBoxDTMF工作状态)
        Me.GroupBox9.Controls.Add(Me.Label127)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'ComboBox_中间代码
        '
        Me.ComboBox_中间代码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_中间代码.FormattingEnabled = True
        Me.ComboBox_中间代码.Items.AddRange(New Object() {resources.GetString("ComboBox_中间代码.Items"), resources.GetString("ComboBox_中间代码.Items1"), resources.GetString("ComboBox_中间代码.Items2"), resources.GetString("ComboBox_中间代码.Items3"), resources.GetString("ComboBox_中间代码.Items4"), resources.GetString("ComboBox_中间代码.Items5"), resources.GetString("ComboBox_中间代码.Items6"), resources.GetString("ComboBox_中间代码.Items7"), resources.GetString("ComboBox_中间代码.Items8"), resources.GetString("ComboBox_中间代码.Items9"), resources.GetString("ComboBox_中间代码.Items10"), resources.GetString("ComboBox_中间代码.Items11"), resources.GetString("ComboBox_中间代码.Items12"), resources.GetString("ComboBox_中间代码.Items13"), resources.GetString("ComboBox_中间代码.Items14"), resources.GetString("ComboBox_中间代码.Items15"), resources.GetString("ComboBox_中间代码.Items16")})
        resources.ApplyResources(Me.ComboBox_中间代码, "ComboBox_中间代码")
        Me.ComboBox_中间代码.Name = "ComboBox_中间代码"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        Me.Label131.UseWaitCursor = True
        '
        'ComboBox组码
        '
        Me.ComboBox组码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox组码.FormattingEnabled = True
        Me.ComboBox组码.Items.AddRange(New Object() {resources.GetString("ComboBox组码.Items"), resources.GetString("ComboBox组码.Items1"), resources.GetString("ComboBox组码.Items2"), resources.GetString("ComboBox组码.Items3"), resources.GetString("ComboBox组码.Items4"), resources.GetString("ComboBox组码.Items5"), resources.GetString("ComboBox组码.Items6")})
        resources.ApplyResources(Me.ComboBox组码, "ComboBox组码")
        Me.ComboBox组码.Name = "ComboBox组码"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        Me.Label128.UseWaitCursor = True
        '
        'ComboBox_自动应答
        '
        Me.ComboBox_自动应答.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_自动应答.FormattingEnabled = True
        Me.ComboBox_自动应答.Items.AddRange(New Object() {resources.GetString("ComboBox_自动应答.Items"), resources.GetString("ComboBox_自动应答.Items1")})
        resources.ApplyResources(Me.ComboBox_自动应答, "ComboBox_自动应答")
        Me.ComboBox_自动应答.Name = "ComboBox_自动应答"
        '
        'ComboBox_DTMF信令
        '
        Me.ComboBox_DTMF信令.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_DTMF信令.FormattingEnabled = True
        Me.ComboBox_DTMF信令.Items.AddRange(New Object() {resources.GetString("ComboBox_DTMF信令.Items"), resources.GetString("ComboBox_DTMF信令.Items1")})
        resources.ApplyResources(Me.ComboBox_DTMF信令, "ComboBox_DTMF信令")
        Me.ComboBox_DTMF信令.Name = "ComboBox_DTMF信令"
        '
        'ComboBox_帧解码超时
        '
        Me.ComboBox_帧解码超时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_帧解码超时.FormattingEnabled = True
        Me.ComboBox_帧解码超时.Items.AddRange(New Object() {resources.GetString("ComboBox_帧解码超时.Items"), resources.GetString("ComboBox_帧解码超时.Items1"), resources.GetString("ComboBox_帧解码超时.Items2"), resources.GetString("ComboBox_帧解码超时.Items3"), resources.GetString("ComboBox_帧解码超时.Items4"), resources.GetString("ComboBox_帧解码超时.Items5"), resources.GetString("ComboBox_帧解码超时.Items6"), resources.GetString("ComboBox_帧解码超时.Items7"), resources.GetString("ComboBox_帧解码超时.Items8"), resources.GetString("ComboBox_帧解码超时.Items9"), resources.GetString("ComboBox_帧解码超时.Items10"), resources.GetString("ComboBox_帧解码超时.Items11"), resources.GetString("ComboBox_帧解码超时.Items12"), resources.GetString("ComboBox_帧解码超时.Items13"), resources.GetString("ComboBox_帧解码超时.Items14")})
        resources.ApplyResources(Me.ComboBox_帧解码超时, "ComboBox_帧解码超时")
        Me.ComboBox_帧解码超时.Name = "ComboBox_帧解码超时"
        '
        'ComboBox自动复位时间
        '
        Me.ComboBox自动复位时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动复位时间.FormattingEnabled = True
    End Sub

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column亚音频编码.Items.AddRange(New Object() {"OFF", "63.0", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音频编码.Name = "Column亚音频编码"
        Me.Column亚音频编码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column发射功率
        '
        Me.Column发射功率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column发射功率.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column发射功率.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"低", "高"})
        Me.Column发射功率.Name = "Column发射功率"
        Me.Column发射功率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column宽窄带
        '
        Me.Column宽窄带.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column宽窄带.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column宽窄带.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.AddRange(New Object() {"窄带", "宽带"})
        Me.Column宽窄带.Name = "Column宽窄带"
        Me.Column宽窄带.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column繁忙禁发
        '
        Me.Column繁忙禁发.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column繁忙禁发.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column繁忙禁发.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Items.AddRange(New Object() {"关闭", "载波", "信令"})
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        Me.Column繁忙禁发.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column扫描添加
        '
        Me.Column扫描添加.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扫描添加.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column扫描添加.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
        Me.Column扫描添加.Name = "Column扫描添加"
        Me.Column扫描添加.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column倒频
        '
        Me.Column倒频.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column倒频.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column倒频.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column倒频, "Column倒频")
        Me.Column倒频.Items.AddRange(New Object() {"关闭", "开启"})
        Me.Column倒频.Name = "Column倒频"
        '
        'ColumnCompanding
        '
        Me.ColumnCompanding.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnCompanding.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnCompanding.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.ColumnCompanding, "ColumnCompanding")
        Me.ColumnCompanding.Items.AddRange(New Object() {"OFF", "ON"})
        Me.ColumnCompanding.Name = "ColumnCompanding"
        '
        'Column扰频
        '
        Me.Column扰频.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扰频.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column扰频.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column扰频, "Column扰频")
        Me.Column扰频.Items.AddRange(New Object() {"OFF", "ON"})
        Me.Column扰频.Name = "Column扰频"
        '
        'ColumnWhisper
        '
        Me.ColumnWhisper.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnWhisper.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnWhisper.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.ColumnWhisper, "ColumnWhisper")
        Me.ColumnWhisper.Items.AddRange(New Object() {"OFF", "ON"})
        Me.ColumnWhisper.Name = "ColumnWhisper"
        '
        'Column静噪模式
        '
        Me.Column静噪模式.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column静噪模式.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column静噪模式.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column静噪模式, "Column静噪模式")
        Me.Column静噪模式.Items.AddRange(New Object() {"Carrier", "DTMF", "QT", "DTMF & QT", "DTMF | QT"})
        Me.Column静噪模式.Name = "Column静噪模式"
        '
        'ColumnDTMF
        '
        Me.ColumnDTMF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDTMF.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColumnDTMF.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.ColumnDTMF, "ColumnDTMF")
        Me.ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ColumnDTMF.Name = "ColumnDTMF"
        Me.ColumnDTMF.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ColumnQuickCallID
        '
        Me.ColumnQuickCallID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnQuickCallID.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnQuickCallID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.ColumnQuickCallID, "ColumnQuickCallID")
        Me.ColumnQuickCallID.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.ColumnQuickCallID.Name = "ColumnQuickCallID"
        '
        'ColumnANIID
        '
        Me.ColumnANIID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnANIID.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.ColumnANIID, "ColumnANIID")
        Me.ColumnANIID.MaxInputLength = 14
        Me.ColumnANIID.Name = "ColumnANIID"
        Me.ColumnANIID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnANIID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column信道别名
        '
        Me.Column信道别名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信道别名.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column信道别名, "Column信道别名")
        Me.Column信道别名.MaxInputLength = 8
        Me.Column信道别名.Name = "Column信道别名"
        Me.Column信道别名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信道别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox开机密码)
        Me.TabPage5.Controls.Add(Me.CheckBox显示功率菜单)
        Me.TabPage5.Controls.Add(Me.CheckBox屏蔽菜单)
        Me.TabPage5.Controls.Add(Me.CheckBox频率模式开)
        Me.TabPage5.Controls.Add(Me.CheckBox倒频)
        Me.TabPage5.Controls.Add(Me.ComboBox宽窄带总设)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.ComboBox发射时间)
        Me.TabPage5.Controls.Add(Me.Label发射时间)
        Me.TabPage5.Controls.Add(Me.ComboBox接收时间)
        Me.TabPage5.Controls.Add(Me.Label接收时间)
        Me.TabPage5.Controls.Add(Me.TextBox窄4550MHZ频偏)
        Me.TabPage5.Controls.Add(Me.TextBox窄4095MHZ频偏)
        Me.TabPage5.Controls.Add(Me.TextBox窄频偏)
        Me.TabPage5.Controls.Add(Me.TextBox宽4550MHZ频偏)
        Me.TabPage5.Controls.Add(Me.TextBox宽4095MHZ频偏)
        Me.TabPage5.Controls.Add(Me.TextBox宽频偏)
        Me.TabPage5.Controls.Add(Me.TextBox窄带关闭阀值)
        Me.TabPage5.Controls.Add(Me.Label71)
        Me.TabPage5.Controls.Add(Me.TextBox窄带开启阀值)
        Me.TabPage5.Controls.Add(Me.TextBox宽带关闭阀值)
        Me.TabPage5.Controls.Add(Me.Label68)
        Me.TabPage5.Controls.Add(Me.Label69)
        Me.TabPage5.Controls.Add(Me.TextBox宽带噪声开启阀值)
        Me.TabPage5.Controls.Add(Me.Label70)
        Me.TabPage5.Controls.Add(Me.TextBox调试静噪等级9级)
        Me.TabPage5.Controls.Add(Me.TextBox调试静噪等级1级)
        Me.TabPage5.Controls.Add(Me.Label调试静噪等级)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox开机密码
        '
        resources.ApplyResources(Me.CheckBox开机密码, "CheckBox开机密码")
        Me.CheckBox开机密码.Name = "CheckBox开机密码"
        Me.CheckBox开机密码.UseVisualStyleBackColor = True
        '
        'CheckBox显示功率菜单
        '
        resources.ApplyResources(Me.CheckBox显示功率菜单, "CheckBox显示功率菜单")
        Me.CheckBox显示功率菜单.Checked = True
        Me.CheckBox显示功率菜单.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox显示功率菜单.Name = "CheckBox显示功率菜单"
        Me.CheckBox显示功率菜单.UseVisualStyleBackColor = True
        '
        'CheckBox屏蔽菜单
        '
        resources.ApplyResources(Me.CheckBox屏蔽菜单, "CheckBox屏蔽菜单")
        Me.CheckBox屏蔽菜单.Checked = True
        Me.CheckBox屏蔽菜单.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox屏蔽菜单.Name = "CheckBox屏蔽菜单"
        Me.CheckBox屏蔽菜单.UseVisualStyleBackColor = True
        '
        'CheckBox频率模式开
        '
        resources.ApplyResources(Me.CheckBox频率模式开, "CheckBox频率模式开")
        Me.CheckBox频率模式开.Checked = True
        Me.CheckBox频率模式开.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox频率模式开.Name = "CheckBox频率模式开"
        Me.CheckBox频率模式开.UseVisualStyleBackColor = True
        '
        'CheckBox倒频
        '
        resources.ApplyResources(Me.CheckBox倒频, "CheckBox倒频")
        Me.CheckBox倒频.Name = "CheckBox倒频"
        Me.CheckBox倒频.UseVisualStyleBackColor = True
        '
        'ComboBox宽窄带总设
        '
        Me.ComboBox宽窄带总设.FormattingEnabled = True
        Me.ComboBox宽窄带总设.Items.AddRange(New Object() {resources.GetString("ComboBox宽窄带总设.Items"), resources.GetString("ComboBox宽窄带总设.Items1")})
        resources.ApplyResources(Me.ComboBox宽窄带总设, "ComboBox宽窄带总设")
        Me.ComboBox宽窄带总设.Name = "ComboBox宽窄带总设"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ComboBox发射时间
        '
        Me.ComboBox发射时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射时间.FormattingEnabled = True
        Me.ComboBox发射时间.Items.AddRange(New Object() {resources.GetString("ComboBox发射时间.Items"), resources.GetString("ComboBox发射时间.Items1"), resources.GetString("ComboBox发射时间.Items2"), resources.GetString("ComboBox发射时间.Items3"), resources.GetString("ComboBox发射时间.Items4"), resources.GetString("ComboBox发射时间.Items5"), resources.GetString("ComboBox发射时间.Items6"), resources.GetString("ComboBox发射时间.Items7"), resources.GetString("ComboBox发射时间.Items8")})
        resources.ApplyResources(Me.ComboBox发射时间, "ComboBox发射时间")
        Me.ComboBox发射时间.Name = "ComboBox发射时间"
        '
        'Label发射时间
        '
        resources.ApplyResources(Me.Label发射时间, "Label发射时间")
        Me.Label发射时间.Name = "Label发射时间"
        '
        'ComboBox接收时间
        '
        Me.ComboBox接收时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox接收时间.FormattingEnabled = True
        Me.ComboBox接收时间.Items.AddRange(New Object() {resources.GetString("ComboBox接收时间.Items"), resources.GetString("ComboBox接收时间.Items1"), resources.GetString("ComboBox接收时间.Items2"), resources.GetString("ComboBox接收时间.Items3"), resources.GetString("ComboBox接收时间.Items4"), resources.GetString("ComboBox接收时间.Items5"), resources.GetString("ComboBox接收时间.Items6"), resources.GetString("ComboBox接收时间.Items7"), resources.GetString("ComboBox接收时间.Items8"), resources.GetString("ComboBox接收时间.Items9")})
        resources.ApplyResources(Me.ComboBox接收时间, "ComboBox接收时间")
        Me.ComboBox接收时间.Name = "ComboBox接收时间"
        '
        'Label接收时间
        '
        resources.ApplyResources(Me.Label接收时间, "Label接收时间")
        Me.Label接收时间.Name = "Label接收时间"
        '
        'TextBox窄4550MHZ频偏
        '
        resources.ApplyResources(Me.TextBox窄4550MHZ频偏, "TextBox窄4550MHZ频偏")
        Me.TextBox窄4550MHZ频偏.Name = "TextBox窄4550MHZ频偏"
        '
        'TextBox窄4095MHZ频偏
        '
        resources.ApplyResources(Me.TextBox窄4095MHZ频偏, "TextBox窄4095MHZ频偏")
        Me.TextBox窄4095MHZ频偏.Name = "TextBox窄4095MHZ频偏"
        '
        'TextBox窄频偏
        '
        resources.ApplyResources(Me.TextBox窄频偏, "TextBox窄频偏")
        Me.TextBox窄频偏.Name = "TextBox窄频偏"
        '
        'TextBox宽4550MHZ频偏
        '
        resources.ApplyResources(Me.TextBox宽4550MHZ频偏, "TextBox宽4550MHZ频偏")
        Me.TextBox宽4550MHZ频偏.Name = "TextBox宽4550MHZ频偏"
        '
        'TextBox宽4095MHZ频偏
        '
        resources.ApplyResources(Me.TextBox宽4095MHZ频偏, "TextBox宽4095MHZ频偏")
        Me.TextBox宽4095MHZ频偏.Name = "TextBox宽4095MHZ频偏"
        '
        'TextBox宽频偏
        '
        resources.ApplyResources(Me.TextBox宽频偏, "TextBox宽频偏")
        Me.TextBox宽频偏.Name = "TextBox宽频偏"
        '
        'TextBox窄带关闭阀值
        '
        resources.ApplyResources(Me.TextBox窄带关闭阀值, "TextBox窄带关闭阀值")
        Me.TextBox窄带关闭阀值.Name = "TextBox窄带关闭阀值"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'TextBox窄带开启阀值
        '
        resources.ApplyResources(Me.TextBox窄带开启阀值, "TextBox窄带开启阀值")
        Me.TextBox窄带开启阀值.Name = "TextBox窄带开启阀值"
        '
        'TextBox宽带关闭阀值
        '
        resources.ApplyResources(Me.TextBox宽带关闭阀值, "TextBox宽带关闭阀值")
        Me.TextBox宽带关闭阀值.Name = "TextBox宽带关闭阀值"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        '
        'TextBox宽带噪声开启阀值
        '
        resources.ApplyResources(Me.TextBox宽带噪声开启阀值, "TextBox宽带噪声开启阀值")
        Me.TextBox宽带噪声开启阀值.Name = "TextBox宽带噪声开启阀值"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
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
        'Label调试静噪等级
        '
        resources.ApplyResources(Me.Label调试静噪等级, "Label调试静噪等级")
        Me.Label调试静噪等级.Name = "Label调试静噪等级"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox频段2频率)
        Me.GroupBox5.Controls.Add(Me.ComboBox频段号)
        Me.GroupBox5.Controls.Add(Me.TextBox频段2密码)
        Me.GroupBox5.Controls.Add(Me.Label频段2频率)
        Me.GroupBox5.Controls.Add(Me.Label频段号)
        Me.GroupBox5.Controls.Add(Me.TextBox频段频率1)
        Me.GroupBox5.Controls.Add(Me.Label频段1频率)
        Me.GroupBox5.Controls.Add(Me.ComboBox频段数)
        Me.GroupBox5.Controls.Add(Me.Label频段数)
        Me.GroupBox5.Controls.Add(Me.Label频段2密码)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'TextBox频段2频率
        '
        resources.ApplyResources(Me.TextBox频段2频率, "TextBox频段2频率")
        Me.TextBox频段2频率.Name = "TextBox频段2频率"
        '
        'ComboBox频段号
        '
        Me.ComboBox频段号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox频段号.FormattingEnabled = True
        Me.ComboBox频段号.Items.AddRange(New Object() {resources.GetString("ComboBox频段号.Items"), resources.GetString("ComboBox频段号.Items1"), resources.GetString("ComboBox频段号.Items2")})
        resources.ApplyResources(Me.ComboBox频段号, "ComboBox频段号")
        Me.ComboBox频段号.Name = "ComboBox频段号"
        '
        'TextBox频段2密码
        '
        resources.ApplyResources(Me.TextBox频段2密码, "TextBox频段2密码")
        Me.TextBox频段2密码.Name = "TextBox频段2密码"
        '
        'Label频段2频率
        '
        resources.ApplyResources(Me.Label频段2频率, "Label频段2频率")
        Me.Label频段2频率.Name = "Label频段2频率"
        '
        'Label频段号
        '
        resources.ApplyResources(Me.Label频段号, "Label频段号")
        Me.Label频段号.Name = "Label频段号"
        '
        'TextBox频段频率1
        '
        resources.ApplyResources(Me.TextBox频段频率1, "TextBox频段频率1")
        Me.TextBox频段频率1.Name = "TextBox频段频率1"
        '
        'Label频段1频率
        '
        resources.ApplyResources(Me.Label频段1频率, "Label频段1频率")
        Me.Label频段1频率.Name = "Label频段1频率"
        '
        'ComboBox频段数
        '
        Me.ComboBox频段数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox频段数.FormattingEnabled = True
        Me.ComboBox频段数.Items.AddRange(New Object() {resources.GetString("ComboBox频段数.Items"), resources.GetString("ComboBox频段数.Items1"), resources.GetString("ComboBox频段数.Items2")})
        resources.ApplyResources(Me.ComboBox频段数, "ComboBox频段数")
        Me.ComboBox频段数.Name = "ComboBox频段数"
        '
        'Label频段数
        '
        resources.ApplyResources(Me.Label频段数, "Label频段数")
        Me.Label频段数.Name = "Label频段数"
        '
        'Label频段2密码
        '
        resources.ApplyResources(Me.Label频段2密码, "Label频段2密码")
        Me.Label频段2密码.Name = "Label频段2密码"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Controls.Add(Me.DataGridView2)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown_n_agc_thd)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownwnmodu_th_l_n)
        Me.GroupBox8.Controls.Add(Me.Label95)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownmodu_th_h_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown_n_agc_target_pwr)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnnoise2_th_l_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown_w_agc_thd)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnoise2_th_h_n)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown_w_agc_target_pwr)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_l_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_h_n)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_l_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_h_n)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownwnmodu_th_l_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownmodu_th_h_w)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnnoise2_th_l_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnoise2_th_h_w)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_l_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_h_w)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_l_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_h_w)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_pkdet_n)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_fm_modu_n)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_pkdet_w)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_fm_modu_w)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'NumericUpDown_n_agc_thd
        '
        resources.ApplyResources(Me.NumericUpDown_n_agc_thd, "NumericUpDown_n_agc_thd")
        Me.NumericUpDown_n_agc_thd.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_n_agc_thd.Name = "NumericUpDown_n_agc_thd"
        Me.NumericUpDown_n_agc_thd.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDownwnmodu_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownwnmodu_th_l_n, "NumericUpDownwnmodu_th_l_n")
        Me.NumericUpDownwnmodu_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_n.Name = "NumericUpDownwnmodu_th_l_n"
        Me.NumericUpDownwnmodu_th_l_n.Value = New Decimal(New Integer() {37, 0, 0, 0})
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        '
        'NumericUpDownmodu_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownmodu_th_h_n, "NumericUpDownmodu_th_h_n")
        Me.NumericUpDownmodu_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_n.Name = "NumericUpDownmodu_th_h_n"
        Me.NumericUpDownmodu_th_h_n.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown_n_agc_target_pwr
        '
        resources.ApplyResources(Me.NumericUpDown_n_agc_target_pwr, "NumericUpDown_n_agc_target_pwr")
        Me.NumericUpDown_n_agc_target_pwr.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown_n_agc_target_pwr.Name = "NumericUpDown_n_agc_target_pwr"
        Me.NumericUpDown_n_agc_target_pwr.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        '
        'NumericUpDownnnoise2_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownnnoise2_th_l_n, "NumericUpDownnnoise2_th_l_n")
        Me.NumericUpDownnnoise2_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_n.Name = "NumericUpDownnnoise2_th_l_n"
        Me.NumericUpDownnnoise2_th_l_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'NumericUpDown_w_agc_thd
        '
        resources.ApplyResources(Me.NumericUpDown_w_agc_thd, "NumericUpDown_w_agc_thd")
        Me.NumericUpDown_w_agc_thd.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_w_agc_thd.Name = "NumericUpDown_w_agc_thd"
        Me.NumericUpDown_w_agc_thd.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDownnoise2_th_h_n
        '
        resources.ApplyResources(Me.NumericUpDownnoise2_th_h_n, "NumericUpDownnoise2_th_h_n")
        Me.NumericUpDownnoise2_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_n.Name = "NumericUpDownnoise2_th_h_n"
        Me.NumericUpDownnoise2_th_h_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Name = "Label94"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'NumericUpDown_w_agc_target_pwr
        '
        resources.ApplyResources(Me.NumericUpDown_w_agc_target_pwr, "NumericUpDown_w_agc_target_pwr")
        Me.NumericUpDown_w_agc_target_pwr.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown_w_agc_target_pwr.Name = "NumericUpDown_w_agc_target_pwr"
        Me.NumericUpDown_w_agc_target_pwr.Value = New Decimal(New Integer() {21, 0, 0, 0})
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Name = "Label93"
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
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        '
        'NumericUpDownpkdet_th_l_n
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_l_n, "NumericUpDownpkdet_th_l_n")
        Me.NumericUpDownpkdet_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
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
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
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
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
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
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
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
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Name = "Label91"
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
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1_Freq, Me.Column1_W_RSSI, Me.Column1_W_NOISE, Me.Column1_N_RSSI, Me.Column1_N_NOISE})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 23
        '
        'Column1_Freq
        '
        Me.Column1_Freq.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column1_Freq, "Column1_Freq")
        Me.Column1_Freq.MaxInputLength = 3
        Me.Column1_Freq.Name = "Column1_Freq"
        Me.Column1_Freq.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1_Freq.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1_W_RSSI
        '
        Me.Column1_W_RSSI.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1_W_RSSI.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column1_W_RSSI.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.[Nothing]
        resources.ApplyResources(Me.Column1_W_RSSI, "Column1_W_RSSI")
    End Sub

End Class

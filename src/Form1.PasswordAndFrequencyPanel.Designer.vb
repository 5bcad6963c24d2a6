Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button读密码)
        Me.TabPage2.Controls.Add(Me.Button密码修改)
        Me.TabPage2.Controls.Add(Me.TextBox确认新密码)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.TextBox显示写频密码)
        Me.TabPage2.Controls.Add(Me.TextBox写频密码)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button读密码
        '
        resources.ApplyResources(Me.Button读密码, "Button读密码")
        Me.Button读密码.Name = "Button读密码"
        Me.Button读密码.UseVisualStyleBackColor = True
        '
        'Button密码修改
        '
        resources.ApplyResources(Me.Button密码修改, "Button密码修改")
        Me.Button密码修改.Name = "Button密码修改"
        Me.Button密码修改.UseVisualStyleBackColor = True
        '
        'TextBox确认新密码
        '
        resources.ApplyResources(Me.TextBox确认新密码, "TextBox确认新密码")
        Me.TextBox确认新密码.MaxLength = 3
        Me.TextBox确认新密码.Name = "TextBox确认新密码"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'TextBox显示写频密码
        '
        resources.ApplyResources(Me.TextBox显示写频密码, "TextBox显示写频密码")
        Me.TextBox显示写频密码.Name = "TextBox显示写频密码"
        Me.TextBox显示写频密码.ReadOnly = True
        '
        'TextBox写频密码
        '
        resources.ApplyResources(Me.TextBox写频密码, "TextBox写频密码")
        Me.TextBox写频密码.MaxLength = 3
        Me.TextBox写频密码.Name = "TextBox写频密码"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_ANIID)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDTMF)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label142)
        Me.GroupBox4.Controls.Add(Me.Label141)
        Me.GroupBox4.Controls.Add(Me.Label140)
        Me.GroupBox4.Controls.Add(Me.Label139)
        Me.GroupBox4.Controls.Add(Me.Label138)
        Me.GroupBox4.Controls.Add(Me.Label137)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.ComboBox_QuickCallID)
        Me.GroupBox4.Controls.Add(Me.ComboBox_静噪模式)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Whisper)
        Me.GroupBox4.Controls.Add(Me.ComboBox_扰频)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Companding)
        Me.GroupBox4.Controls.Add(Me.ComboBox倒频)
        Me.GroupBox4.Controls.Add(Me.ComboBox差频方向)
        Me.GroupBox4.Controls.Add(Me.Label差频方向)
        Me.GroupBox4.Controls.Add(Me.ComboBox扫描添加)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label差频值)
        Me.GroupBox4.Controls.Add(Me.ComboBox繁忙禁发)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TextBox差频值)
        Me.GroupBox4.Controls.Add(Me.ComboBox发射功率)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ComboBox宽窄带)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频编码)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频解码)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBox接收频率)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBox发射频率)
        Me.GroupBox4.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'TextBox_ANIID
        '
        resources.ApplyResources(Me.TextBox_ANIID, "TextBox_ANIID")
        Me.TextBox_ANIID.MaxLength = 14
        Me.TextBox_ANIID.Name = "TextBox_ANIID"
        '
        'ComboBoxDTMF
        '
        Me.ComboBoxDTMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF.FormattingEnabled = True
        Me.ComboBoxDTMF.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF.Items"), resources.GetString("ComboBoxDTMF.Items1")})
        resources.ApplyResources(Me.ComboBoxDTMF, "ComboBoxDTMF")
        Me.ComboBoxDTMF.Name = "ComboBoxDTMF"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'ComboBox_QuickCallID
        '
        Me.ComboBox_QuickCallID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_QuickCallID.FormattingEnabled = True
        Me.ComboBox_QuickCallID.Items.AddRange(New Object() {resources.GetString("ComboBox_QuickCallID.Items"), resources.GetString("ComboBox_QuickCallID.Items1"), resources.GetString("ComboBox_QuickCallID.Items2"), resources.GetString("ComboBox_QuickCallID.Items3"), resources.GetString("ComboBox_QuickCallID.Items4"), resources.GetString("ComboBox_QuickCallID.Items5"), resources.GetString("ComboBox_QuickCallID.Items6"), resources.GetString("ComboBox_QuickCallID.Items7"), resources.GetString("ComboBox_QuickCallID.Items8"), resources.GetString("ComboBox_QuickCallID.Items9"), resources.GetString("ComboBox_QuickCallID.Items10"), resources.GetString("ComboBox_QuickCallID.Items11"), resources.GetString("ComboBox_QuickCallID.Items12"), resources.GetString("ComboBox_QuickCallID.Items13"), resources.GetString("ComboBox_QuickCallID.Items14"), resources.GetString("ComboBox_QuickCallID.Items15"), resources.GetString("ComboBox_QuickCallID.Items16"), resources.GetString("ComboBox_QuickCallID.Items17"), resources.GetString("ComboBox_QuickCallID.Items18"), resources.GetString("ComboBox_QuickCallID.Items19"), resources.GetString("ComboBox_QuickCallID.Items20"), resources.GetString("ComboBox_QuickCallID.Items21"), resources.GetString("ComboBox_QuickCallID.Items22"), resources.GetString("ComboBox_QuickCallID.Items23"), resources.GetString("ComboBox_QuickCallID.Items24"), resources.GetString("ComboBox_QuickCallID.Items25"), resources.GetString("ComboBox_QuickCallID.Items26"), resources.GetString("ComboBox_QuickCallID.Items27"), resources.GetString("ComboBox_QuickCallID.Items28"), resources.GetString("ComboBox_QuickCallID.Items29"), resources.GetString("ComboBox_QuickCallID.Items30"), resources.GetString("ComboBox_QuickCallID.Items31")})
        resources.ApplyResources(Me.ComboBox_QuickCallID, "ComboBox_QuickCallID")
        Me.ComboBox_QuickCallID.Name = "ComboBox_QuickCallID"
        '
        'ComboBox_静噪模式
        '
        Me.ComboBox_静噪模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_静噪模式.FormattingEnabled = True
        Me.ComboBox_静噪模式.Items.AddRange(New Object() {resources.GetString("ComboBox_静噪模式.Items"), resources.GetString("ComboBox_静噪模式.Items1"), resources.GetString("ComboBox_静噪模式.Items2"), resources.GetString("ComboBox_静噪模式.Items3"), resources.GetString("ComboBox_静噪模式.Items4")})
        resources.ApplyResources(Me.ComboBox_静噪模式, "ComboBox_静噪模式")
        Me.ComboBox_静噪模式.Name = "ComboBox_静噪模式"
        '
        'ComboBox_Whisper
        '
        Me.ComboBox_Whisper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Whisper.FormattingEnabled = True
        Me.ComboBox_Whisper.Items.AddRange(New Object() {resources.GetString("ComboBox_Whisper.Items"), resources.GetString("ComboBox_Whisper.Items1")})
        resources.ApplyResources(Me.ComboBox_Whisper, "ComboBox_Whisper")
        Me.ComboBox_Whisper.Name = "ComboBox_Whisper"
        '
        'ComboBox_扰频
        '
        Me.ComboBox_扰频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_扰频.FormattingEnabled = True
        Me.ComboBox_扰频.Items.AddRange(New Object() {resources.GetString("ComboBox_扰频.Items"), resources.GetString("ComboBox_扰频.Items1")})
        resources.ApplyResources(Me.ComboBox_扰频, "ComboBox_扰频")
        Me.ComboBox_扰频.Name = "ComboBox_扰频"
        '
        'ComboBox_Companding
        '
        Me.ComboBox_Companding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Companding.FormattingEnabled = True
        Me.ComboBox_Companding.Items.AddRange(New Object() {resources.GetString("ComboBox_Companding.Items"), resources.GetString("ComboBox_Companding.Items1")})
        resources.ApplyResources(Me.ComboBox_Companding, "ComboBox_Companding")
        Me.ComboBox_Companding.Name = "ComboBox_Companding"
        '
        'ComboBox倒频
        '
        Me.ComboBox倒频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox倒频.FormattingEnabled = True
        Me.ComboBox倒频.Items.AddRange(New Object() {resources.GetString("ComboBox倒频.Items"), resources.GetString("ComboBox倒频.Items1")})
        resources.ApplyResources(Me.ComboBox倒频, "ComboBox倒频")
        Me.ComboBox倒频.Name = "ComboBox倒频"
        '
        'ComboBox差频方向
        '
        Me.ComboBox差频方向.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox差频方向.FormattingEnabled = True
        Me.ComboBox差频方向.Items.AddRange(New Object() {resources.GetString("ComboBox差频方向.Items"), resources.GetString("ComboBox差频方向.Items1"), resources.GetString("ComboBox差频方向.Items2")})
        resources.ApplyResources(Me.ComboBox差频方向, "ComboBox差频方向")
        Me.ComboBox差频方向.Name = "ComboBox差频方向"
        '
        'Label差频方向
        '
        resources.ApplyResources(Me.Label差频方向, "Label差频方向")
        Me.Label差频方向.Name = "Label差频方向"
        '
        'ComboBox扫描添加
        '
        Me.ComboBox扫描添加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描添加.FormattingEnabled = True
        Me.ComboBox扫描添加.Items.AddRange(New Object() {resources.GetString("ComboBox扫描添加.Items"), resources.GetString("ComboBox扫描添加.Items1")})
        resources.ApplyResources(Me.ComboBox扫描添加, "ComboBox扫描添加")
        Me.ComboBox扫描添加.Name = "ComboBox扫描添加"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label差频值
        '
        resources.ApplyResources(Me.Label差频值, "Label差频值")
        Me.Label差频值.Name = "Label差频值"
        '
        'ComboBox繁忙禁发
        '
        Me.ComboBox繁忙禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox繁忙禁发.FormattingEnabled = True
        Me.ComboBox繁忙禁发.Items.AddRange(New Object() {resources.GetString("ComboBox繁忙禁发.Items"), resources.GetString("ComboBox繁忙禁发.Items1"), resources.GetString("ComboBox繁忙禁发.Items2")})
        resources.ApplyResources(Me.ComboBox繁忙禁发, "ComboBox繁忙禁发")
        Me.ComboBox繁忙禁发.Name = "ComboBox繁忙禁发"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TextBox差频值
        '
        resources.ApplyResources(Me.TextBox差频值, "TextBox差频值")
        Me.TextBox差频值.MaxLength = 9
        Me.TextBox差频值.Name = "TextBox差频值"
        '
        'ComboBox发射功率
        '
        Me.ComboBox发射功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射功率.FormattingEnabled = True
        Me.ComboBox发射功率.Items.AddRange(New Object() {resources.GetString("ComboBox发射功率.Items"), resources.GetString("ComboBox发射功率.Items1")})
        resources.ApplyResources(Me.ComboBox发射功率, "ComboBox发射功率")
        Me.ComboBox发射功率.Name = "ComboBox发射功率"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'ComboBox宽窄带
        '
        Me.ComboBox宽窄带.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox宽窄带.FormattingEnabled = True
        Me.ComboBox宽窄带.Items.AddRange(New Object() {resources.GetString("ComboBox宽窄带.Items"), resources.GetString("ComboBox宽窄带.Items1")})
        resources.ApplyResources(Me.ComboBox宽窄带, "ComboBox宽窄带")
        Me.ComboBox宽窄带.Name = "ComboBox宽窄带"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBox亚音频编码
        '
        Me.ComboBox亚音频编码.FormattingEnabled = True
        Me.ComboBox亚音频编码.Items.AddRange(New Object() {"OFF", "63.0", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        resources.ApplyResources(Me.ComboBox亚音频编码, "ComboBox亚音频编码")
        Me.ComboBox亚音频编码.MaxLength = 5
        Me.ComboBox亚音频编码.Name = "ComboBox亚音频编码"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'ComboBox亚音频解码
        '
        Me.ComboBox亚音频解码.FormattingEnabled = True
        Me.ComboBox亚音频解码.Items.AddRange(New Object() {"OFF", "63.0", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        resources.ApplyResources(Me.ComboBox亚音频解码, "ComboBox亚音频解码")
        Me.ComboBox亚音频解码.MaxLength = 5
        Me.ComboBox亚音频解码.Name = "ComboBox亚音频解码"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TextBox接收频率
        '
        resources.ApplyResources(Me.TextBox接收频率, "TextBox接收频率")
        Me.TextBox接收频率.MaxLength = 9
        Me.TextBox接收频率.Name = "TextBox接收频率"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox发射频率
        '
        resources.ApplyResources(Me.TextBox发射频率, "TextBox发射频率")
        Me.TextBox发射频率.MaxLength = 9
        Me.TextBox发射频率.Name = "TextBox发射频率"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
    End Sub

End Class

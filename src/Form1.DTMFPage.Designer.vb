Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox自动复位时间.Items.AddRange(New Object() {resources.GetString("ComboBox自动复位时间.Items"), resources.GetString("ComboBox自动复位时间.Items1"), resources.GetString("ComboBox自动复位时间.Items2"), resources.GetString("ComboBox自动复位时间.Items3"), resources.GetString("ComboBox自动复位时间.Items4"), resources.GetString("ComboBox自动复位时间.Items5"), resources.GetString("ComboBox自动复位时间.Items6"), resources.GetString("ComboBox自动复位时间.Items7"), resources.GetString("ComboBox自动复位时间.Items8"), resources.GetString("ComboBox自动复位时间.Items9"), resources.GetString("ComboBox自动复位时间.Items10"), resources.GetString("ComboBox自动复位时间.Items11"), resources.GetString("ComboBox自动复位时间.Items12"), resources.GetString("ComboBox自动复位时间.Items13"), resources.GetString("ComboBox自动复位时间.Items14"), resources.GetString("ComboBox自动复位时间.Items15"), resources.GetString("ComboBox自动复位时间.Items16"), resources.GetString("ComboBox自动复位时间.Items17"), resources.GetString("ComboBox自动复位时间.Items18"), resources.GetString("ComboBox自动复位时间.Items19"), resources.GetString("ComboBox自动复位时间.Items20"), resources.GetString("ComboBox自动复位时间.Items21"), resources.GetString("ComboBox自动复位时间.Items22"), resources.GetString("ComboBox自动复位时间.Items23"), resources.GetString("ComboBox自动复位时间.Items24"), resources.GetString("ComboBox自动复位时间.Items25"), resources.GetString("ComboBox自动复位时间.Items26"), resources.GetString("ComboBox自动复位时间.Items27"), resources.GetString("ComboBox自动复位时间.Items28"), resources.GetString("ComboBox自动复位时间.Items29"), resources.GetString("ComboBox自动复位时间.Items30"), resources.GetString("ComboBox自动复位时间.Items31"), resources.GetString("ComboBox自动复位时间.Items32"), resources.GetString("ComboBox自动复位时间.Items33"), resources.GetString("ComboBox自动复位时间.Items34"), resources.GetString("ComboBox自动复位时间.Items35"), resources.GetString("ComboBox自动复位时间.Items36"), resources.GetString("ComboBox自动复位时间.Items37"), resources.GetString("ComboBox自动复位时间.Items38"), resources.GetString("ComboBox自动复位时间.Items39"), resources.GetString("ComboBox自动复位时间.Items40"), resources.GetString("ComboBox自动复位时间.Items41"), resources.GetString("ComboBox自动复位时间.Items42"), resources.GetString("ComboBox自动复位时间.Items43"), resources.GetString("ComboBox自动复位时间.Items44"), resources.GetString("ComboBox自动复位时间.Items45"), resources.GetString("ComboBox自动复位时间.Items46"), resources.GetString("ComboBox自动复位时间.Items47"), resources.GetString("ComboBox自动复位时间.Items48"), resources.GetString("ComboBox自动复位时间.Items49"), resources.GetString("ComboBox自动复位时间.Items50"), resources.GetString("ComboBox自动复位时间.Items51"), resources.GetString("ComboBox自动复位时间.Items52"), resources.GetString("ComboBox自动复位时间.Items53"), resources.GetString("ComboBox自动复位时间.Items54"), resources.GetString("ComboBox自动复位时间.Items55"), resources.GetString("ComboBox自动复位时间.Items56"), resources.GetString("ComboBox自动复位时间.Items57"), resources.GetString("ComboBox自动复位时间.Items58"), resources.GetString("ComboBox自动复位时间.Items59"), resources.GetString("ComboBox自动复位时间.Items60")})
        resources.ApplyResources(Me.ComboBox自动复位时间, "ComboBox自动复位时间")
        Me.ComboBox自动复位时间.Name = "ComboBox自动复位时间"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Name = "Label134"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.Name = "Label133"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        '
        'CheckBox显示PTTID
        '
        resources.ApplyResources(Me.CheckBox显示PTTID, "CheckBox显示PTTID")
        Me.CheckBox显示PTTID.Name = "CheckBox显示PTTID"
        Me.CheckBox显示PTTID.UseVisualStyleBackColor = True
        '
        'TextBox_紧急报警码
        '
        Me.TextBox_紧急报警码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox_紧急报警码, "TextBox_紧急报警码")
        Me.TextBox_紧急报警码.MaxLength = 15
        Me.TextBox_紧急报警码.Name = "TextBox_紧急报警码"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        '
        'TextBox激活
        '
        Me.TextBox激活.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox激活, "TextBox激活")
        Me.TextBox激活.MaxLength = 15
        Me.TextBox激活.Name = "TextBox激活"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.Name = "Label124"
        '
        'TextBox遥毙
        '
        Me.TextBox遥毙.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox遥毙, "TextBox遥毙")
        Me.TextBox遥毙.MaxLength = 15
        Me.TextBox遥毙.Name = "TextBox遥毙"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        '
        'TextBox遥晕
        '
        Me.TextBox遥晕.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox遥晕, "TextBox遥晕")
        Me.TextBox遥晕.MaxLength = 15
        Me.TextBox遥晕.Name = "TextBox遥晕"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Name = "Label126"
        '
        'ComboBoxDTMF工作状态
        '
        Me.ComboBoxDTMF工作状态.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF工作状态.FormattingEnabled = True
        Me.ComboBoxDTMF工作状态.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF工作状态.Items"), resources.GetString("ComboBoxDTMF工作状态.Items1")})
        resources.ApplyResources(Me.ComboBoxDTMF工作状态, "ComboBoxDTMF工作状态")
        Me.ComboBoxDTMF工作状态.Name = "ComboBoxDTMF工作状态"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column别名, Me.ColumnDTMF码})
        resources.ApplyResources(Me.DataGridView3, "DataGridView3")
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersWidth = 50
        Me.DataGridView3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView3.RowTemplate.Height = 20
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'Column别名
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column别名.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column别名, "Column别名")
        Me.Column别名.MaxInputLength = 8
        Me.Column别名.Name = "Column别名"
        Me.Column别名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDTMF码
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDTMF码.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ColumnDTMF码, "ColumnDTMF码")
        Me.ColumnDTMF码.MaxInputLength = 15
        Me.ColumnDTMF码.Name = "ColumnDTMF码"
        Me.ColumnDTMF码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDTMF码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox_DKey)
        Me.GroupBox2.Controls.Add(Me.CheckBox发送ANI)
        Me.GroupBox2.Controls.Add(Me.Label130)
        Me.GroupBox2.Controls.Add(Me.TextBox_ANI_EndTx)
        Me.GroupBox2.Controls.Add(Me.Label109)
        Me.GroupBox2.Controls.Add(Me.ComboBox特殊码延时)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.ComboBox预载波时间)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.CheckBox侧音)
        Me.GroupBox2.Controls.Add(Me.TextBoxPTTID)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.ComboBoxPTTID发射)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.ComboBox数码延时时间)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.ComboBox首位DTMF码延时)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.ComboBox数码间隔时间)
        Me.GroupBox2.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ComboBox_DKey
        '
        Me.ComboBox_DKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_DKey.FormattingEnabled = True
        Me.ComboBox_DKey.Items.AddRange(New Object() {resources.GetString("ComboBox_DKey.Items"), resources.GetString("ComboBox_DKey.Items1")})
        resources.ApplyResources(Me.ComboBox_DKey, "ComboBox_DKey")
        Me.ComboBox_DKey.Name = "ComboBox_DKey"
        '
        'CheckBox发送ANI
        '
        resources.ApplyResources(Me.CheckBox发送ANI, "CheckBox发送ANI")
        Me.CheckBox发送ANI.Name = "CheckBox发送ANI"
        Me.CheckBox发送ANI.UseVisualStyleBackColor = True
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        '
        'TextBox_ANI_EndTx
        '
        Me.TextBox_ANI_EndTx.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox_ANI_EndTx, "TextBox_ANI_EndTx")
        Me.TextBox_ANI_EndTx.MaxLength = 16
        Me.TextBox_ANI_EndTx.Name = "TextBox_ANI_EndTx"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        '
        'ComboBox特殊码延时
        '
        Me.ComboBox特殊码延时.FormattingEnabled = True
        Me.ComboBox特殊码延时.Items.AddRange(New Object() {resources.GetString("ComboBox特殊码延时.Items"), resources.GetString("ComboBox特殊码延时.Items1"), resources.GetString("ComboBox特殊码延时.Items2"), resources.GetString("ComboBox特殊码延时.Items3"), resources.GetString("ComboBox特殊码延时.Items4"), resources.GetString("ComboBox特殊码延时.Items5"), resources.GetString("ComboBox特殊码延时.Items6"), resources.GetString("ComboBox特殊码延时.Items7"), resources.GetString("ComboBox特殊码延时.Items8"), resources.GetString("ComboBox特殊码延时.Items9"), resources.GetString("ComboBox特殊码延时.Items10"), resources.GetString("ComboBox特殊码延时.Items11"), resources.GetString("ComboBox特殊码延时.Items12"), resources.GetString("ComboBox特殊码延时.Items13"), resources.GetString("ComboBox特殊码延时.Items14"), resources.GetString("ComboBox特殊码延时.Items15"), resources.GetString("ComboBox特殊码延时.Items16"), resources.GetString("ComboBox特殊码延时.Items17"), resources.GetString("ComboBox特殊码延时.Items18"), resources.GetString("ComboBox特殊码延时.Items19")})
        resources.ApplyResources(Me.ComboBox特殊码延时, "ComboBox特殊码延时")
        Me.ComboBox特殊码延时.Name = "ComboBox特殊码延时"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'ComboBox预载波时间
        '
        Me.ComboBox预载波时间.FormattingEnabled = True
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1"), resources.GetString("ComboBox预载波时间.Items2"), resources.GetString("ComboBox预载波时间.Items3"), resources.GetString("ComboBox预载波时间.Items4"), resources.GetString("ComboBox预载波时间.Items5"), resources.GetString("ComboBox预载波时间.Items6"), resources.GetString("ComboBox预载波时间.Items7"), resources.GetString("ComboBox预载波时间.Items8"), resources.GetString("ComboBox预载波时间.Items9"), resources.GetString("ComboBox预载波时间.Items10"), resources.GetString("ComboBox预载波时间.Items11"), resources.GetString("ComboBox预载波时间.Items12"), resources.GetString("ComboBox预载波时间.Items13"), resources.GetString("ComboBox预载波时间.Items14"), resources.GetString("ComboBox预载波时间.Items15"), resources.GetString("ComboBox预载波时间.Items16"), resources.GetString("ComboBox预载波时间.Items17"), resources.GetString("ComboBox预载波时间.Items18"), resources.GetString("ComboBox预载波时间.Items19"), resources.GetString("ComboBox预载波时间.Items20"), resources.GetString("ComboBox预载波时间.Items21"), resources.GetString("ComboBox预载波时间.Items22"), resources.GetString("ComboBox预载波时间.Items23"), resources.GetString("ComboBox预载波时间.Items24")})
        resources.ApplyResources(Me.ComboBox预载波时间, "ComboBox预载波时间")
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'CheckBox侧音
        '
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        '
        'TextBoxPTTID
        '
        Me.TextBoxPTTID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBoxPTTID, "TextBoxPTTID")
        Me.TextBoxPTTID.MaxLength = 16
        Me.TextBoxPTTID.Name = "TextBoxPTTID"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBoxPTTID发射
        '
        Me.ComboBoxPTTID发射.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID发射.FormattingEnabled = True
        Me.ComboBoxPTTID发射.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID发射.Items"), resources.GetString("ComboBoxPTTID发射.Items1"), resources.GetString("ComboBoxPTTID发射.Items2"), resources.GetString("ComboBoxPTTID发射.Items3")})
        resources.ApplyResources(Me.ComboBoxPTTID发射, "ComboBoxPTTID发射")
        Me.ComboBoxPTTID发射.Name = "ComboBoxPTTID发射"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBox数码延时时间
        '
        Me.ComboBox数码延时时间.FormattingEnabled = True
        Me.ComboBox数码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码延时时间.Items"), resources.GetString("ComboBox数码延时时间.Items1"), resources.GetString("ComboBox数码延时时间.Items2"), resources.GetString("ComboBox数码延时时间.Items3"), resources.GetString("ComboBox数码延时时间.Items4"), resources.GetString("ComboBox数码延时时间.Items5"), resources.GetString("ComboBox数码延时时间.Items6"), resources.GetString("ComboBox数码延时时间.Items7"), resources.GetString("ComboBox数码延时时间.Items8"), resources.GetString("ComboBox数码延时时间.Items9"), resources.GetString("ComboBox数码延时时间.Items10"), resources.GetString("ComboBox数码延时时间.Items11"), resources.GetString("ComboBox数码延时时间.Items12"), resources.GetString("ComboBox数码延时时间.Items13"), resources.GetString("ComboBox数码延时时间.Items14"), resources.GetString("ComboBox数码延时时间.Items15"), resources.GetString("ComboBox数码延时时间.Items16"), resources.GetString("ComboBox数码延时时间.Items17"), resources.GetString("ComboBox数码延时时间.Items18"), resources.GetString("ComboBox数码延时时间.Items19")})
        resources.ApplyResources(Me.ComboBox数码延时时间, "ComboBox数码延时时间")
        Me.ComboBox数码延时时间.Name = "ComboBox数码延时时间"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'ComboBox首位DTMF码延时
        '
        Me.ComboBox首位DTMF码延时.FormattingEnabled = True
        Me.ComboBox首位DTMF码延时.Items.AddRange(New Object() {resources.GetString("ComboBox首位DTMF码延时.Items"), resources.GetString("ComboBox首位DTMF码延时.Items1"), resources.GetString("ComboBox首位DTMF码延时.Items2"), resources.GetString("ComboBox首位DTMF码延时.Items3"), resources.GetString("ComboBox首位DTMF码延时.Items4"), resources.GetString("ComboBox首位DTMF码延时.Items5"), resources.GetString("ComboBox首位DTMF码延时.Items6"), resources.GetString("ComboBox首位DTMF码延时.Items7"), resources.GetString("ComboBox首位DTMF码延时.Items8"), resources.GetString("ComboBox首位DTMF码延时.Items9"), resources.GetString("ComboBox首位DTMF码延时.Items10"), resources.GetString("ComboBox首位DTMF码延时.Items11"), resources.GetString("ComboBox首位DTMF码延时.Items12"), resources.GetString("ComboBox首位DTMF码延时.Items13"), resources.GetString("ComboBox首位DTMF码延时.Items14"), resources.GetString("ComboBox首位DTMF码延时.Items15"), resources.GetString("ComboBox首位DTMF码延时.Items16"), resources.GetString("ComboBox首位DTMF码延时.Items17"), resources.GetString("ComboBox首位DTMF码延时.Items18"), resources.GetString("ComboBox首位DTMF码延时.Items19")})
        resources.ApplyResources(Me.ComboBox首位DTMF码延时, "ComboBox首位DTMF码延时")
        Me.ComboBox首位DTMF码延时.Name = "ComboBox首位DTMF码延时"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBox数码间隔时间
        '
        Me.ComboBox数码间隔时间.FormattingEnabled = True
        Me.ComboBox数码间隔时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码间隔时间.Items"), resources.GetString("ComboBox数码间隔时间.Items1"), resources.GetString("ComboBox数码间隔时间.Items2"), resources.GetString("ComboBox数码间隔时间.Items3"), resources.GetString("ComboBox数码间隔时间.Items4"), resources.GetString("ComboBox数码间隔时间.Items5"), resources.GetString("ComboBox数码间隔时间.Items6"), resources.GetString("ComboBox数码间隔时间.Items7"), resources.GetString("ComboBox数码间隔时间.Items8"), resources.GetString("ComboBox数码间隔时间.Items9"), resources.GetString("ComboBox数码间隔时间.Items10"), resources.GetString("ComboBox数码间隔时间.Items11"), resources.GetString("ComboBox数码间隔时间.Items12"), resources.GetString("ComboBox数码间隔时间.Items13"), resources.GetString("ComboBox数码间隔时间.Items14"), resources.GetString("ComboBox数码间隔时间.Items15"), resources.GetString("ComboBox数码间隔时间.Items16"), resources.GetString("ComboBox数码间隔时间.Items17"), resources.GetString("ComboBox数码间隔时间.Items18"), resources.GetString("ComboBox数码间隔时间.Items19")})
        resources.ApplyResources(Me.ComboBox数码间隔时间, "ComboBox数码间隔时间")
        Me.ComboBox数码间隔时间.Name = "ComboBox数码间隔时间"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
    End Sub

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ComboBox紧急信道.Items.AddRange(New Object() {resources.GetString("ComboBox紧急信道.Items"), resources.GetString("ComboBox紧急信道.Items1"), resources.GetString("ComboBox紧急信道.Items2"), resources.GetString("ComboBox紧急信道.Items3"), resources.GetString("ComboBox紧急信道.Items4"), resources.GetString("ComboBox紧急信道.Items5"), resources.GetString("ComboBox紧急信道.Items6"), resources.GetString("ComboBox紧急信道.Items7"), resources.GetString("ComboBox紧急信道.Items8"), resources.GetString("ComboBox紧急信道.Items9"), resources.GetString("ComboBox紧急信道.Items10"), resources.GetString("ComboBox紧急信道.Items11"), resources.GetString("ComboBox紧急信道.Items12"), resources.GetString("ComboBox紧急信道.Items13"), resources.GetString("ComboBox紧急信道.Items14"), resources.GetString("ComboBox紧急信道.Items15"), resources.GetString("ComboBox紧急信道.Items16"), resources.GetString("ComboBox紧急信道.Items17"), resources.GetString("ComboBox紧急信道.Items18"), resources.GetString("ComboBox紧急信道.Items19"), resources.GetString("ComboBox紧急信道.Items20"), resources.GetString("ComboBox紧急信道.Items21"), resources.GetString("ComboBox紧急信道.Items22"), resources.GetString("ComboBox紧急信道.Items23"), resources.GetString("ComboBox紧急信道.Items24"), resources.GetString("ComboBox紧急信道.Items25"), resources.GetString("ComboBox紧急信道.Items26"), resources.GetString("ComboBox紧急信道.Items27"), resources.GetString("ComboBox紧急信道.Items28"), resources.GetString("ComboBox紧急信道.Items29"), resources.GetString("ComboBox紧急信道.Items30"), resources.GetString("ComboBox紧急信道.Items31"), resources.GetString("ComboBox紧急信道.Items32"), resources.GetString("ComboBox紧急信道.Items33"), resources.GetString("ComboBox紧急信道.Items34"), resources.GetString("ComboBox紧急信道.Items35"), resources.GetString("ComboBox紧急信道.Items36"), resources.GetString("ComboBox紧急信道.Items37"), resources.GetString("ComboBox紧急信道.Items38"), resources.GetString("ComboBox紧急信道.Items39"), resources.GetString("ComboBox紧急信道.Items40"), resources.GetString("ComboBox紧急信道.Items41"), resources.GetString("ComboBox紧急信道.Items42"), resources.GetString("ComboBox紧急信道.Items43"), resources.GetString("ComboBox紧急信道.Items44"), resources.GetString("ComboBox紧急信道.Items45"), resources.GetString("ComboBox紧急信道.Items46"), resources.GetString("ComboBox紧急信道.Items47"), resources.GetString("ComboBox紧急信道.Items48"), resources.GetString("ComboBox紧急信道.Items49"), resources.GetString("ComboBox紧急信道.Items50"), resources.GetString("ComboBox紧急信道.Items51"), resources.GetString("ComboBox紧急信道.Items52"), resources.GetString("ComboBox紧急信道.Items53"), resources.GetString("ComboBox紧急信道.Items54"), resources.GetString("ComboBox紧急信道.Items55"), resources.GetString("ComboBox紧急信道.Items56"), resources.GetString("ComboBox紧急信道.Items57"), resources.GetString("ComboBox紧急信道.Items58"), resources.GetString("ComboBox紧急信道.Items59"), resources.GetString("ComboBox紧急信道.Items60"), resources.GetString("ComboBox紧急信道.Items61"), resources.GetString("ComboBox紧急信道.Items62"), resources.GetString("ComboBox紧急信道.Items63"), resources.GetString("ComboBox紧急信道.Items64"), resources.GetString("ComboBox紧急信道.Items65"), resources.GetString("ComboBox紧急信道.Items66"), resources.GetString("ComboBox紧急信道.Items67"), resources.GetString("ComboBox紧急信道.Items68"), resources.GetString("ComboBox紧急信道.Items69"), resources.GetString("ComboBox紧急信道.Items70"), resources.GetString("ComboBox紧急信道.Items71"), resources.GetString("ComboBox紧急信道.Items72"), resources.GetString("ComboBox紧急信道.Items73"), resources.GetString("ComboBox紧急信道.Items74"), resources.GetString("ComboBox紧急信道.Items75"), resources.GetString("ComboBox紧急信道.Items76"), resources.GetString("ComboBox紧急信道.Items77"), resources.GetString("ComboBox紧急信道.Items78"), resources.GetString("ComboBox紧急信道.Items79"), resources.GetString("ComboBox紧急信道.Items80"), resources.GetString("ComboBox紧急信道.Items81"), resources.GetString("ComboBox紧急信道.Items82"), resources.GetString("ComboBox紧急信道.Items83"), resources.GetString("ComboBox紧急信道.Items84"), resources.GetString("ComboBox紧急信道.Items85"), resources.GetString("ComboBox紧急信道.Items86"), resources.GetString("ComboBox紧急信道.Items87"), resources.GetString("ComboBox紧急信道.Items88"), resources.GetString("ComboBox紧急信道.Items89"), resources.GetString("ComboBox紧急信道.Items90"), resources.GetString("ComboBox紧急信道.Items91"), resources.GetString("ComboBox紧急信道.Items92"), resources.GetString("ComboBox紧急信道.Items93"), resources.GetString("ComboBox紧急信道.Items94"), resources.GetString("ComboBox紧急信道.Items95"), resources.GetString("ComboBox紧急信道.Items96"), resources.GetString("ComboBox紧急信道.Items97"), resources.GetString("ComboBox紧急信道.Items98"), resources.GetString("ComboBox紧急信道.Items99"), resources.GetString("ComboBox紧急信道.Items100"), resources.GetString("ComboBox紧急信道.Items101"), resources.GetString("ComboBox紧急信道.Items102"), resources.GetString("ComboBox紧急信道.Items103"), resources.GetString("ComboBox紧急信道.Items104"), resources.GetString("ComboBox紧急信道.Items105"), resources.GetString("ComboBox紧急信道.Items106"), resources.GetString("ComboBox紧急信道.Items107"), resources.GetString("ComboBox紧急信道.Items108"), resources.GetString("ComboBox紧急信道.Items109"), resources.GetString("ComboBox紧急信道.Items110"), resources.GetString("ComboBox紧急信道.Items111"), resources.GetString("ComboBox紧急信道.Items112"), resources.GetString("ComboBox紧急信道.Items113"), resources.GetString("ComboBox紧急信道.Items114"), resources.GetString("ComboBox紧急信道.Items115"), resources.GetString("ComboBox紧急信道.Items116"), resources.GetString("ComboBox紧急信道.Items117"), resources.GetString("ComboBox紧急信道.Items118"), resources.GetString("ComboBox紧急信道.Items119"), resources.GetString("ComboBox紧急信道.Items120"), resources.GetString("ComboBox紧急信道.Items121"), resources.GetString("ComboBox紧急信道.Items122"), resources.GetString("ComboBox紧急信道.Items123"), resources.GetString("ComboBox紧急信道.Items124"), resources.GetString("ComboBox紧急信道.Items125"), resources.GetString("ComboBox紧急信道.Items126"), resources.GetString("ComboBox紧急信道.Items127"), resources.GetString("ComboBox紧急信道.Items128"), resources.GetString("ComboBox紧急信道.Items129"), resources.GetString("ComboBox紧急信道.Items130"), resources.GetString("ComboBox紧急信道.Items131"), resources.GetString("ComboBox紧急信道.Items132"), resources.GetString("ComboBox紧急信道.Items133"), resources.GetString("ComboBox紧急信道.Items134"), resources.GetString("ComboBox紧急信道.Items135"), resources.GetString("ComboBox紧急信道.Items136"), resources.GetString("ComboBox紧急信道.Items137"), resources.GetString("ComboBox紧急信道.Items138"), resources.GetString("ComboBox紧急信道.Items139"), resources.GetString("ComboBox紧急信道.Items140"), resources.GetString("ComboBox紧急信道.Items141"), resources.GetString("ComboBox紧急信道.Items142"), resources.GetString("ComboBox紧急信道.Items143"), resources.GetString("ComboBox紧急信道.Items144"), resources.GetString("ComboBox紧急信道.Items145"), resources.GetString("ComboBox紧急信道.Items146"), resources.GetString("ComboBox紧急信道.Items147"), resources.GetString("ComboBox紧急信道.Items148"), resources.GetString("ComboBox紧急信道.Items149"), resources.GetString("ComboBox紧急信道.Items150"), resources.GetString("ComboBox紧急信道.Items151"), resources.GetString("ComboBox紧急信道.Items152"), resources.GetString("ComboBox紧急信道.Items153"), resources.GetString("ComboBox紧急信道.Items154"), resources.GetString("ComboBox紧急信道.Items155"), resources.GetString("ComboBox紧急信道.Items156"), resources.GetString("ComboBox紧急信道.Items157"), resources.GetString("ComboBox紧急信道.Items158"), resources.GetString("ComboBox紧急信道.Items159"), resources.GetString("ComboBox紧急信道.Items160"), resources.GetString("ComboBox紧急信道.Items161"), resources.GetString("ComboBox紧急信道.Items162"), resources.GetString("ComboBox紧急信道.Items163"), resources.GetString("ComboBox紧急信道.Items164"), resources.GetString("ComboBox紧急信道.Items165"), resources.GetString("ComboBox紧急信道.Items166"), resources.GetString("ComboBox紧急信道.Items167"), resources.GetString("ComboBox紧急信道.Items168"), resources.GetString("ComboBox紧急信道.Items169"), resources.GetString("ComboBox紧急信道.Items170"), resources.GetString("ComboBox紧急信道.Items171"), resources.GetString("ComboBox紧急信道.Items172"), resources.GetString("ComboBox紧急信道.Items173"), resources.GetString("ComboBox紧急信道.Items174"), resources.GetString("ComboBox紧急信道.Items175"), resources.GetString("ComboBox紧急信道.Items176"), resources.GetString("ComboBox紧急信道.Items177"), resources.GetString("ComboBox紧急信道.Items178"), resources.GetString("ComboBox紧急信道.Items179"), resources.GetString("ComboBox紧急信道.Items180"), resources.GetString("ComboBox紧急信道.Items181"), resources.GetString("ComboBox紧急信道.Items182"), resources.GetString("ComboBox紧急信道.Items183"), resources.GetString("ComboBox紧急信道.Items184"), resources.GetString("ComboBox紧急信道.Items185"), resources.GetString("ComboBox紧急信道.Items186"), resources.GetString("ComboBox紧急信道.Items187"), resources.GetString("ComboBox紧急信道.Items188"), resources.GetString("ComboBox紧急信道.Items189"), resources.GetString("ComboBox紧急信道.Items190"), resources.GetString("ComboBox紧急信道.Items191"), resources.GetString("ComboBox紧急信道.Items192"), resources.GetString("ComboBox紧急信道.Items193"), resources.GetString("ComboBox紧急信道.Items194"), resources.GetString("ComboBox紧急信道.Items195"), resources.GetString("ComboBox紧急信道.Items196"), resources.GetString("ComboBox紧急信道.Items197"), resources.GetString("ComboBox紧急信道.Items198")})
        resources.ApplyResources(Me.ComboBox紧急信道, "ComboBox紧急信道")
        Me.ComboBox紧急信道.Name = "ComboBox紧急信道"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label频段1密码, "Label频段1密码")
        Me.Label频段1密码.Name = "Label频段1密码"
        Me.ComboBoxCall铃.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCall铃.FormattingEnabled = True
        Me.ComboBoxCall铃.Items.AddRange(New Object() {resources.GetString("ComboBoxCall铃.Items"), resources.GetString("ComboBoxCall铃.Items1"), resources.GetString("ComboBoxCall铃.Items2"), resources.GetString("ComboBoxCall铃.Items3")})
        resources.ApplyResources(Me.ComboBoxCall铃, "ComboBoxCall铃")
        Me.ComboBoxCall铃.Name = "ComboBoxCall铃"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.CheckBox扩频, "CheckBox扩频")
        Me.CheckBox扩频.Checked = True
        Me.CheckBox扩频.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox扩频.Name = "CheckBox扩频"
        Me.CheckBox扩频.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox电子串号, "TextBox电子串号")
        Me.TextBox电子串号.Name = "TextBox电子串号"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        resources.ApplyResources(Me.CheckBox启用收音机, "CheckBox启用收音机")
        Me.CheckBox启用收音机.Checked = True
        Me.CheckBox启用收音机.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox启用收音机.Name = "CheckBox启用收音机"
        Me.CheckBox启用收音机.UseVisualStyleBackColor = True
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道.FormattingEnabled = True
        Me.ComboBox优先信道.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道.Items"), resources.GetString("ComboBox优先信道.Items1"), resources.GetString("ComboBox优先信道.Items2"), resources.GetString("ComboBox优先信道.Items3"), resources.GetString("ComboBox优先信道.Items4"), resources.GetString("ComboBox优先信道.Items5"), resources.GetString("ComboBox优先信道.Items6"), resources.GetString("ComboBox优先信道.Items7"), resources.GetString("ComboBox优先信道.Items8"), resources.GetString("ComboBox优先信道.Items9"), resources.GetString("ComboBox优先信道.Items10"), resources.GetString("ComboBox优先信道.Items11"), resources.GetString("ComboBox优先信道.Items12"), resources.GetString("ComboBox优先信道.Items13"), resources.GetString("ComboBox优先信道.Items14"), resources.GetString("ComboBox优先信道.Items15"), resources.GetString("ComboBox优先信道.Items16"), resources.GetString("ComboBox优先信道.Items17"), resources.GetString("ComboBox优先信道.Items18"), resources.GetString("ComboBox优先信道.Items19"), resources.GetString("ComboBox优先信道.Items20"), resources.GetString("ComboBox优先信道.Items21"), resources.GetString("ComboBox优先信道.Items22"), resources.GetString("ComboBox优先信道.Items23"), resources.GetString("ComboBox优先信道.Items24"), resources.GetString("ComboBox优先信道.Items25"), resources.GetString("ComboBox优先信道.Items26"), resources.GetString("ComboBox优先信道.Items27"), resources.GetString("ComboBox优先信道.Items28"), resources.GetString("ComboBox优先信道.Items29"), resources.GetString("ComboBox优先信道.Items30"), resources.GetString("ComboBox优先信道.Items31"), resources.GetString("ComboBox优先信道.Items32"), resources.GetString("ComboBox优先信道.Items33"), resources.GetString("ComboBox优先信道.Items34"), resources.GetString("ComboBox优先信道.Items35"), resources.GetString("ComboBox优先信道.Items36"), resources.GetString("ComboBox优先信道.Items37"), resources.GetString("ComboBox优先信道.Items38"), resources.GetString("ComboBox优先信道.Items39"), resources.GetString("ComboBox优先信道.Items40"), resources.GetString("ComboBox优先信道.Items41"), resources.GetString("ComboBox优先信道.Items42"), resources.GetString("ComboBox优先信道.Items43"), resources.GetString("ComboBox优先信道.Items44"), resources.GetString("ComboBox优先信道.Items45"), resources.GetString("ComboBox优先信道.Items46"), resources.GetString("ComboBox优先信道.Items47"), resources.GetString("ComboBox优先信道.Items48"), resources.GetString("ComboBox优先信道.Items49"), resources.GetString("ComboBox优先信道.Items50"), resources.GetString("ComboBox优先信道.Items51"), resources.GetString("ComboBox优先信道.Items52"), resources.GetString("ComboBox优先信道.Items53"), resources.GetString("ComboBox优先信道.Items54"), resources.GetString("ComboBox优先信道.Items55"), resources.GetString("ComboBox优先信道.Items56"), resources.GetString("ComboBox优先信道.Items57"), resources.GetString("ComboBox优先信道.Items58"), resources.GetString("ComboBox优先信道.Items59"), resources.GetString("ComboBox优先信道.Items60"), resources.GetString("ComboBox优先信道.Items61"), resources.GetString("ComboBox优先信道.Items62"), resources.GetString("ComboBox优先信道.Items63"), resources.GetString("ComboBox优先信道.Items64"), resources.GetString("ComboBox优先信道.Items65"), resources.GetString("ComboBox优先信道.Items66"), resources.GetString("ComboBox优先信道.Items67"), resources.GetString("ComboBox优先信道.Items68"), resources.GetString("ComboBox优先信道.Items69"), resources.GetString("ComboBox优先信道.Items70"), resources.GetString("ComboBox优先信道.Items71"), resources.GetString("ComboBox优先信道.Items72"), resources.GetString("ComboBox优先信道.Items73"), resources.GetString("ComboBox优先信道.Items74"), resources.GetString("ComboBox优先信道.Items75"), resources.GetString("ComboBox优先信道.Items76"), resources.GetString("ComboBox优先信道.Items77"), resources.GetString("ComboBox优先信道.Items78"), resources.GetString("ComboBox优先信道.Items79"), resources.GetString("ComboBox优先信道.Items80"), resources.GetString("ComboBox优先信道.Items81"), resources.GetString("ComboBox优先信道.Items82"), resources.GetString("ComboBox优先信道.Items83"), resources.GetString("ComboBox优先信道.Items84"), resources.GetString("ComboBox优先信道.Items85"), resources.GetString("ComboBox优先信道.Items86"), resources.GetString("ComboBox优先信道.Items87"), resources.GetString("ComboBox优先信道.Items88"), resources.GetString("ComboBox优先信道.Items89"), resources.GetString("ComboBox优先信道.Items90"), resources.GetString("ComboBox优先信道.Items91"), resources.GetString("ComboBox优先信道.Items92"), resources.GetString("ComboBox优先信道.Items93"), resources.GetString("ComboBox优先信道.Items94"), resources.GetString("ComboBox优先信道.Items95"), resources.GetString("ComboBox优先信道.Items96"), resources.GetString("ComboBox优先信道.Items97"), resources.GetString("ComboBox优先信道.Items98"), resources.GetString("ComboBox优先信道.Items99"), resources.GetString("ComboBox优先信道.Items100"), resources.GetString("ComboBox优先信道.Items101"), resources.GetString("ComboBox优先信道.Items102"), resources.GetString("ComboBox优先信道.Items103"), resources.GetString("ComboBox优先信道.Items104"), resources.GetString("ComboBox优先信道.Items105"), resources.GetString("ComboBox优先信道.Items106"), resources.GetString("ComboBox优先信道.Items107"), resources.GetString("ComboBox优先信道.Items108"), resources.GetString("ComboBox优先信道.Items109"), resources.GetString("ComboBox优先信道.Items110"), resources.GetString("ComboBox优先信道.Items111"), resources.GetString("ComboBox优先信道.Items112"), resources.GetString("ComboBox优先信道.Items113"), resources.GetString("ComboBox优先信道.Items114"), resources.GetString("ComboBox优先信道.Items115"), resources.GetString("ComboBox优先信道.Items116"), resources.GetString("ComboBox优先信道.Items117"), resources.GetString("ComboBox优先信道.Items118"), resources.GetString("ComboBox优先信道.Items119"), resources.GetString("ComboBox优先信道.Items120"), resources.GetString("ComboBox优先信道.Items121"), resources.GetString("ComboBox优先信道.Items122"), resources.GetString("ComboBox优先信道.Items123"), resources.GetString("ComboBox优先信道.Items124"), resources.GetString("ComboBox优先信道.Items125"), resources.GetString("ComboBox优先信道.Items126"), resources.GetString("ComboBox优先信道.Items127"), resources.GetString("ComboBox优先信道.Items128"), resources.GetString("ComboBox优先信道.Items129"), resources.GetString("ComboBox优先信道.Items130"), resources.GetString("ComboBox优先信道.Items131"), resources.GetString("ComboBox优先信道.Items132"), resources.GetString("ComboBox优先信道.Items133"), resources.GetString("ComboBox优先信道.Items134"), resources.GetString("ComboBox优先信道.Items135"), resources.GetString("ComboBox优先信道.Items136"), resources.GetString("ComboBox优先信道.Items137"), resources.GetString("ComboBox优先信道.Items138"), resources.GetString("ComboBox优先信道.Items139"), resources.GetString("ComboBox优先信道.Items140"), resources.GetString("ComboBox优先信道.Items141"), resources.GetString("ComboBox优先信道.Items142"), resources.GetString("ComboBox优先信道.Items143"), resources.GetString("ComboBox优先信道.Items144"), resources.GetString("ComboBox优先信道.Items145"), resources.GetString("ComboBox优先信道.Items146"), resources.GetString("ComboBox优先信道.Items147"), resources.GetString("ComboBox优先信道.Items148"), resources.GetString("ComboBox优先信道.Items149"), resources.GetString("ComboBox优先信道.Items150"), resources.GetString("ComboBox优先信道.Items151"), resources.GetString("ComboBox优先信道.Items152"), resources.GetString("ComboBox优先信道.Items153"), resources.GetString("ComboBox优先信道.Items154"), resources.GetString("ComboBox优先信道.Items155"), resources.GetString("ComboBox优先信道.Items156"), resources.GetString("ComboBox优先信道.Items157"), resources.GetString("ComboBox优先信道.Items158"), resources.GetString("ComboBox优先信道.Items159"), resources.GetString("ComboBox优先信道.Items160"), resources.GetString("ComboBox优先信道.Items161"), resources.GetString("ComboBox优先信道.Items162"), resources.GetString("ComboBox优先信道.Items163"), resources.GetString("ComboBox优先信道.Items164"), resources.GetString("ComboBox优先信道.Items165"), resources.GetString("ComboBox优先信道.Items166"), resources.GetString("ComboBox优先信道.Items167"), resources.GetString("ComboBox优先信道.Items168"), resources.GetString("ComboBox优先信道.Items169"), resources.GetString("ComboBox优先信道.Items170"), resources.GetString("ComboBox优先信道.Items171"), resources.GetString("ComboBox优先信道.Items172"), resources.GetString("ComboBox优先信道.Items173"), resources.GetString("ComboBox优先信道.Items174"), resources.GetString("ComboBox优先信道.Items175"), resources.GetString("ComboBox优先信道.Items176"), resources.GetString("ComboBox优先信道.Items177"), resources.GetString("ComboBox优先信道.Items178"), resources.GetString("ComboBox优先信道.Items179"), resources.GetString("ComboBox优先信道.Items180"), resources.GetString("ComboBox优先信道.Items181"), resources.GetString("ComboBox优先信道.Items182"), resources.GetString("ComboBox优先信道.Items183"), resources.GetString("ComboBox优先信道.Items184"), resources.GetString("ComboBox优先信道.Items185"), resources.GetString("ComboBox优先信道.Items186"), resources.GetString("ComboBox优先信道.Items187"), resources.GetString("ComboBox优先信道.Items188"), resources.GetString("ComboBox优先信道.Items189"), resources.GetString("ComboBox优先信道.Items190"), resources.GetString("ComboBox优先信道.Items191"), resources.GetString("ComboBox优先信道.Items192"), resources.GetString("ComboBox优先信道.Items193"), resources.GetString("ComboBox优先信道.Items194"), resources.GetString("ComboBox优先信道.Items195"), resources.GetString("ComboBox优先信道.Items196"), resources.GetString("ComboBox优先信道.Items197"), resources.GetString("ComboBox优先信道.Items198"), resources.GetString("ComboBox优先信道.Items199")})
        resources.ApplyResources(Me.ComboBox优先信道, "ComboBox优先信道")
        Me.ComboBox优先信道.Name = "ComboBox优先信道"
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        Me.ComboBox自动关机.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动关机.FormattingEnabled = True
        Me.ComboBox自动关机.Items.AddRange(New Object() {resources.GetString("ComboBox自动关机.Items"), resources.GetString("ComboBox自动关机.Items1"), resources.GetString("ComboBox自动关机.Items2"), resources.GetString("ComboBox自动关机.Items3"), resources.GetString("ComboBox自动关机.Items4")})
        resources.ApplyResources(Me.ComboBox自动关机, "ComboBox自动关机")
        Me.ComboBox自动关机.Name = "ComboBox自动关机"
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.ComboBox声控延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控延时.FormattingEnabled = True
        Me.ComboBox声控延时.Items.AddRange(New Object() {resources.GetString("ComboBox声控延时.Items"), resources.GetString("ComboBox声控延时.Items1"), resources.GetString("ComboBox声控延时.Items2"), resources.GetString("ComboBox声控延时.Items3"), resources.GetString("ComboBox声控延时.Items4")})
        resources.ApplyResources(Me.ComboBox声控延时, "ComboBox声控延时")
        Me.ComboBox声控延时.Name = "ComboBox声控延时"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.ComboBox消除尾音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox消除尾音.FormattingEnabled = True
        Me.ComboBox消除尾音.Items.AddRange(New Object() {resources.GetString("ComboBox消除尾音.Items"), resources.GetString("ComboBox消除尾音.Items1")})
        resources.ApplyResources(Me.ComboBox消除尾音, "ComboBox消除尾音")
        Me.ComboBox消除尾音.Name = "ComboBox消除尾音"
        resources.ApplyResources(Me.Label消除尾音, "Label消除尾音")
        Me.Label消除尾音.Name = "Label消除尾音"
        resources.ApplyResources(Me.CheckBox键锁定, "CheckBox键锁定")
        Me.CheckBox键锁定.Checked = True
        Me.CheckBox键锁定.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox键锁定.Name = "CheckBox键锁定"
        Me.CheckBox键锁定.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox开机显示1, "TextBox开机显示1")
        Me.TextBox开机显示1.Name = "TextBox开机显示1"
        resources.ApplyResources(Me.CheckBox显示信道别名, "CheckBox显示信道别名")
        Me.CheckBox显示信道别名.Name = "CheckBox显示信道别名"
        Me.CheckBox显示信道别名.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        resources.ApplyResources(Me.TextBox_开机密码, "TextBox_开机密码")
        Me.TextBox_开机密码.Name = "TextBox_开机密码"
        resources.ApplyResources(Me.TextBox开机显示2, "TextBox开机显示2")
        Me.TextBox开机显示2.Name = "TextBox开机显示2"
        resources.ApplyResources(Me.CheckBox收音机自动切换, "CheckBox收音机自动切换")
        Me.CheckBox收音机自动切换.Name = "CheckBox收音机自动切换"
        Me.CheckBox收音机自动切换.UseVisualStyleBackColor = True
        Me.ComboBox步进频率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox步进频率.FormattingEnabled = True
        Me.ComboBox步进频率.Items.AddRange(New Object() {resources.GetString("ComboBox步进频率.Items"), resources.GetString("ComboBox步进频率.Items1"), resources.GetString("ComboBox步进频率.Items2"), resources.GetString("ComboBox步进频率.Items3"), resources.GetString("ComboBox步进频率.Items4")})
        resources.ApplyResources(Me.ComboBox步进频率, "ComboBox步进频率")
        Me.ComboBox步进频率.Name = "ComboBox步进频率"
        resources.ApplyResources(Me.CheckBox省电, "CheckBox省电")
        Me.CheckBox省电.Checked = True
        Me.CheckBox省电.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox省电.Name = "CheckBox省电"
        Me.CheckBox省电.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox按键音, "CheckBox按键音")
        Me.CheckBox按键音.Checked = True
        Me.CheckBox按键音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox按键音.Name = "CheckBox按键音"
        Me.CheckBox按键音.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ComboBox键盘锁.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox键盘锁.FormattingEnabled = True
        Me.ComboBox键盘锁.Items.AddRange(New Object() {resources.GetString("ComboBox键盘锁.Items"), resources.GetString("ComboBox键盘锁.Items1")})
        resources.ApplyResources(Me.ComboBox键盘锁, "ComboBox键盘锁")
        Me.ComboBox键盘锁.Name = "ComboBox键盘锁"
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ComboBox紧急呼叫开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急呼叫开关.FormattingEnabled = True
        Me.ComboBox紧急呼叫开关.Items.AddRange(New Object() {resources.GetString("ComboBox紧急呼叫开关.Items"), resources.GetString("ComboBox紧急呼叫开关.Items1"), resources.GetString("ComboBox紧急呼叫开关.Items2"), resources.GetString("ComboBox紧急呼叫开关.Items3")})
        resources.ApplyResources(Me.ComboBox紧急呼叫开关, "ComboBox紧急呼叫开关")
        Me.ComboBox紧急呼叫开关.Name = "ComboBox紧急呼叫开关"
        Me.ComboBox扫描模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描模式.FormattingEnabled = True
        Me.ComboBox扫描模式.Items.AddRange(New Object() {resources.GetString("ComboBox扫描模式.Items"), resources.GetString("ComboBox扫描模式.Items1")})
        resources.ApplyResources(Me.ComboBox扫描模式, "ComboBox扫描模式")
        Me.ComboBox扫描模式.Name = "ComboBox扫描模式"
        resources.ApplyResources(Me.Label紧急呼叫开关, "Label紧急呼叫开关")
        Me.Label紧急呼叫开关.Name = "Label紧急呼叫开关"
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ComboBox工作模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox工作模式.FormattingEnabled = True
        Me.ComboBox工作模式.Items.AddRange(New Object() {resources.GetString("ComboBox工作模式.Items"), resources.GetString("ComboBox工作模式.Items1"), resources.GetString("ComboBox工作模式.Items2")})
        resources.ApplyResources(Me.ComboBox工作模式, "ComboBox工作模式")
        Me.ComboBox工作模式.Name = "ComboBox工作模式"
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ComboBox发射结束音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射结束音.FormattingEnabled = True
        Me.ComboBox发射结束音.Items.AddRange(New Object() {resources.GetString("ComboBox发射结束音.Items"), resources.GetString("ComboBox发射结束音.Items1"), resources.GetString("ComboBox发射结束音.Items2"), resources.GetString("ComboBox发射结束音.Items3")})
        resources.ApplyResources(Me.ComboBox发射结束音, "ComboBox发射结束音")
        Me.ComboBox发射结束音.Name = "ComboBox发射结束音"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ComboBox超时禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox超时禁发.FormattingEnabled = True
        Me.ComboBox超时禁发.Items.AddRange(New Object() {resources.GetString("ComboBox超时禁发.Items"), resources.GetString("ComboBox超时禁发.Items1"), resources.GetString("ComboBox超时禁发.Items2"), resources.GetString("ComboBox超时禁发.Items3"), resources.GetString("ComboBox超时禁发.Items4"), resources.GetString("ComboBox超时禁发.Items5"), resources.GetString("ComboBox超时禁发.Items6"), resources.GetString("ComboBox超时禁发.Items7"), resources.GetString("ComboBox超时禁发.Items8")})
        resources.ApplyResources(Me.ComboBox超时禁发, "ComboBox超时禁发")
        Me.ComboBox超时禁发.Name = "ComboBox超时禁发"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ComboBox背光灯.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯.FormattingEnabled = True
        Me.ComboBox背光灯.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯.Items"), resources.GetString("ComboBox背光灯.Items1"), resources.GetString("ComboBox背光灯.Items2")})
        resources.ApplyResources(Me.ComboBox背光灯, "ComboBox背光灯")
        Me.ComboBox背光灯.Name = "ComboBox背光灯"
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ComboBox声控增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控增益.FormattingEnabled = True
        Me.ComboBox声控增益.Items.AddRange(New Object() {resources.GetString("ComboBox声控增益.Items"), resources.GetString("ComboBox声控增益.Items1"), resources.GetString("ComboBox声控增益.Items2"), resources.GetString("ComboBox声控增益.Items3"), resources.GetString("ComboBox声控增益.Items4"), resources.GetString("ComboBox声控增益.Items5"), resources.GetString("ComboBox声控增益.Items6"), resources.GetString("ComboBox声控增益.Items7"), resources.GetString("ComboBox声控增益.Items8"), resources.GetString("ComboBox声控增益.Items9")})
        resources.ApplyResources(Me.ComboBox声控增益, "ComboBox声控增益")
        Me.ComboBox声控增益.Name = "ComboBox声控增益"
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ComboBox静噪等级.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级.FormattingEnabled = True
        Me.ComboBox静噪等级.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级.Items"), resources.GetString("ComboBox静噪等级.Items1"), resources.GetString("ComboBox静噪等级.Items2"), resources.GetString("ComboBox静噪等级.Items3"), resources.GetString("ComboBox静噪等级.Items4"), resources.GetString("ComboBox静噪等级.Items5"), resources.GetString("ComboBox静噪等级.Items6"), resources.GetString("ComboBox静噪等级.Items7"), resources.GetString("ComboBox静噪等级.Items8"), resources.GetString("ComboBox静噪等级.Items9")})
        resources.ApplyResources(Me.ComboBox静噪等级, "ComboBox静噪等级")
        Me.ComboBox静噪等级.Name = "ComboBox静噪等级"
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.TabPage1.BackColor = System.Drawing.Color.DimGray
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column接收频率, Me.Column发射频率, Me.Column亚音频解码, Me.Column亚音频编码, Me.Column发射功率, Me.Column宽窄带, Me.Column繁忙禁发, Me.Column扫描添加, Me.Column倒频, Me.ColumnCompanding, Me.Column扰频, Me.ColumnWhisper, Me.Column静噪模式, Me.ColumnDTMF, Me.ColumnQuickCallID, Me.ColumnANIID, Me.Column信道别名})
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 23
        Me.Column接收频率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column接收频率.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column接收频率, "Column接收频率")
        Me.Column接收频率.MaxInputLength = 9
        Me.Column接收频率.Name = "Column接收频率"
        Me.Column接收频率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column接收频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column发射频率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column发射频率.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column发射频率, "Column发射频率")
        Me.Column发射频率.MaxInputLength = 9
        Me.Column发射频率.Name = "Column发射频率"
        Me.Column发射频率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column发射频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column亚音频解码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column亚音频解码.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column亚音频解码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音频解码, "Column亚音频解码")
        Me.Column亚音频解码.Items.AddRange(New Object() {"OFF", "63.0", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音频解码.Name = "Column亚音频解码"
        Me.Column亚音频解码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column亚音频编码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column亚音频编码.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column亚音频编码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音频编码, "Column亚音频编码")
    End Sub
End Class

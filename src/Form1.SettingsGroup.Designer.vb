Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯模式)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.CheckBox中功率)
        Me.GroupBox1.Controls.Add(Me.TextBox频段1密码)
        Me.GroupBox1.Controls.Add(Me.ComboBox_HomeCH)
        Me.GroupBox1.Controls.Add(Me.Label110)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急信道)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label频段1密码)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCall铃)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.CheckBox扩频)
        Me.GroupBox1.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.CheckBox启用收音机)
        Me.GroupBox1.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.ComboBox自动关机)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控延时)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.ComboBox消除尾音)
        Me.GroupBox1.Controls.Add(Me.Label消除尾音)
        Me.GroupBox1.Controls.Add(Me.CheckBox键锁定)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示1)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示信道别名)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox_开机密码)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示2)
        Me.GroupBox1.Controls.Add(Me.CheckBox收音机自动切换)
        Me.GroupBox1.Controls.Add(Me.ComboBox步进频率)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox键盘锁)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.ComboBox扫描模式)
        Me.GroupBox1.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox工作模式)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射结束音)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'ComboBox背光灯模式
        '
        Me.ComboBox背光灯模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯模式.FormattingEnabled = True
        Me.ComboBox背光灯模式.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯模式.Items"), resources.GetString("ComboBox背光灯模式.Items1"), resources.GetString("ComboBox背光灯模式.Items2")})
        resources.ApplyResources(Me.ComboBox背光灯模式, "ComboBox背光灯模式")
        Me.ComboBox背光灯模式.Name = "ComboBox背光灯模式"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'CheckBox中功率
        '
        resources.ApplyResources(Me.CheckBox中功率, "CheckBox中功率")
        Me.CheckBox中功率.Name = "CheckBox中功率"
        Me.CheckBox中功率.UseVisualStyleBackColor = True
        '
        'TextBox频段1密码
        '
        resources.ApplyResources(Me.TextBox频段1密码, "TextBox频段1密码")
        Me.TextBox频段1密码.MaxLength = 6
        Me.TextBox频段1密码.Name = "TextBox频段1密码"
        '
        'ComboBox_HomeCH
        '
        Me.ComboBox_HomeCH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_HomeCH.FormattingEnabled = True
        Me.ComboBox_HomeCH.Items.AddRange(New Object() {resources.GetString("ComboBox_HomeCH.Items"), resources.GetString("ComboBox_HomeCH.Items1"), resources.GetString("ComboBox_HomeCH.Items2"), resources.GetString("ComboBox_HomeCH.Items3"), resources.GetString("ComboBox_HomeCH.Items4"), resources.GetString("ComboBox_HomeCH.Items5"), resources.GetString("ComboBox_HomeCH.Items6"), resources.GetString("ComboBox_HomeCH.Items7"), resources.GetString("ComboBox_HomeCH.Items8"), resources.GetString("ComboBox_HomeCH.Items9"), resources.GetString("ComboBox_HomeCH.Items10"), resources.GetString("ComboBox_HomeCH.Items11"), resources.GetString("ComboBox_HomeCH.Items12"), resources.GetString("ComboBox_HomeCH.Items13"), resources.GetString("ComboBox_HomeCH.Items14"), resources.GetString("ComboBox_HomeCH.Items15"), resources.GetString("ComboBox_HomeCH.Items16"), resources.GetString("ComboBox_HomeCH.Items17"), resources.GetString("ComboBox_HomeCH.Items18"), resources.GetString("ComboBox_HomeCH.Items19"), resources.GetString("ComboBox_HomeCH.Items20"), resources.GetString("ComboBox_HomeCH.Items21"), resources.GetString("ComboBox_HomeCH.Items22"), resources.GetString("ComboBox_HomeCH.Items23"), resources.GetString("ComboBox_HomeCH.Items24"), resources.GetString("ComboBox_HomeCH.Items25"), resources.GetString("ComboBox_HomeCH.Items26"), resources.GetString("ComboBox_HomeCH.Items27"), resources.GetString("ComboBox_HomeCH.Items28"), resources.GetString("ComboBox_HomeCH.Items29"), resources.GetString("ComboBox_HomeCH.Items30"), resources.GetString("ComboBox_HomeCH.Items31"), resources.GetString("ComboBox_HomeCH.Items32"), resources.GetString("ComboBox_HomeCH.Items33"), resources.GetString("ComboBox_HomeCH.Items34"), resources.GetString("ComboBox_HomeCH.Items35"), resources.GetString("ComboBox_HomeCH.Items36"), resources.GetString("ComboBox_HomeCH.Items37"), resources.GetString("ComboBox_HomeCH.Items38"), resources.GetString("ComboBox_HomeCH.Items39"), resources.GetString("ComboBox_HomeCH.Items40"), resources.GetString("ComboBox_HomeCH.Items41"), resources.GetString("ComboBox_HomeCH.Items42"), resources.GetString("ComboBox_HomeCH.Items43"), resources.GetString("ComboBox_HomeCH.Items44"), resources.GetString("ComboBox_HomeCH.Items45"), resources.GetString("ComboBox_HomeCH.Items46"), resources.GetString("ComboBox_HomeCH.Items47"), resources.GetString("ComboBox_HomeCH.Items48"), resources.GetString("ComboBox_HomeCH.Items49"), resources.GetString("ComboBox_HomeCH.Items50"), resources.GetString("ComboBox_HomeCH.Items51"), resources.GetString("ComboBox_HomeCH.Items52"), resources.GetString("ComboBox_HomeCH.Items53"), resources.GetString("ComboBox_HomeCH.Items54"), resources.GetString("ComboBox_HomeCH.Items55"), resources.GetString("ComboBox_HomeCH.Items56"), resources.GetString("ComboBox_HomeCH.Items57"), resources.GetString("ComboBox_HomeCH.Items58"), resources.GetString("ComboBox_HomeCH.Items59"), resources.GetString("ComboBox_HomeCH.Items60"), resources.GetString("ComboBox_HomeCH.Items61"), resources.GetString("ComboBox_HomeCH.Items62"), resources.GetString("ComboBox_HomeCH.Items63"), resources.GetString("ComboBox_HomeCH.Items64"), resources.GetString("ComboBox_HomeCH.Items65"), resources.GetString("ComboBox_HomeCH.Items66"), resources.GetString("ComboBox_HomeCH.Items67"), resources.GetString("ComboBox_HomeCH.Items68"), resources.GetString("ComboBox_HomeCH.Items69"), resources.GetString("ComboBox_HomeCH.Items70"), resources.GetString("ComboBox_HomeCH.Items71"), resources.GetString("ComboBox_HomeCH.Items72"), resources.GetString("ComboBox_HomeCH.Items73"), resources.GetString("ComboBox_HomeCH.Items74"), resources.GetString("ComboBox_HomeCH.Items75"), resources.GetString("ComboBox_HomeCH.Items76"), resources.GetString("ComboBox_HomeCH.Items77"), resources.GetString("ComboBox_HomeCH.Items78"), resources.GetString("ComboBox_HomeCH.Items79"), resources.GetString("ComboBox_HomeCH.Items80"), resources.GetString("ComboBox_HomeCH.Items81"), resources.GetString("ComboBox_HomeCH.Items82"), resources.GetString("ComboBox_HomeCH.Items83"), resources.GetString("ComboBox_HomeCH.Items84"), resources.GetString("ComboBox_HomeCH.Items85"), resources.GetString("ComboBox_HomeCH.Items86"), resources.GetString("ComboBox_HomeCH.Items87"), resources.GetString("ComboBox_HomeCH.Items88"), resources.GetString("ComboBox_HomeCH.Items89"), resources.GetString("ComboBox_HomeCH.Items90"), resources.GetString("ComboBox_HomeCH.Items91"), resources.GetString("ComboBox_HomeCH.Items92"), resources.GetString("ComboBox_HomeCH.Items93"), resources.GetString("ComboBox_HomeCH.Items94"), resources.GetString("ComboBox_HomeCH.Items95"), resources.GetString("ComboBox_HomeCH.Items96"), resources.GetString("ComboBox_HomeCH.Items97"), resources.GetString("ComboBox_HomeCH.Items98"), resources.GetString("ComboBox_HomeCH.Items99"), resources.GetString("ComboBox_HomeCH.Items100"), resources.GetString("ComboBox_HomeCH.Items101"), resources.GetString("ComboBox_HomeCH.Items102"), resources.GetString("ComboBox_HomeCH.Items103"), resources.GetString("ComboBox_HomeCH.Items104"), resources.GetString("ComboBox_HomeCH.Items105"), resources.GetString("ComboBox_HomeCH.Items106"), resources.GetString("ComboBox_HomeCH.Items107"), resources.GetString("ComboBox_HomeCH.Items108"), resources.GetString("ComboBox_HomeCH.Items109"), resources.GetString("ComboBox_HomeCH.Items110"), resources.GetString("ComboBox_HomeCH.Items111"), resources.GetString("ComboBox_HomeCH.Items112"), resources.GetString("ComboBox_HomeCH.Items113"), resources.GetString("ComboBox_HomeCH.Items114"), resources.GetString("ComboBox_HomeCH.Items115"), resources.GetString("ComboBox_HomeCH.Items116"), resources.GetString("ComboBox_HomeCH.Items117"), resources.GetString("ComboBox_HomeCH.Items118"), resources.GetString("ComboBox_HomeCH.Items119"), resources.GetString("ComboBox_HomeCH.Items120"), resources.GetString("ComboBox_HomeCH.Items121"), resources.GetString("ComboBox_HomeCH.Items122"), resources.GetString("ComboBox_HomeCH.Items123"), resources.GetString("ComboBox_HomeCH.Items124"), resources.GetString("ComboBox_HomeCH.Items125"), resources.GetString("ComboBox_HomeCH.Items126"), resources.GetString("ComboBox_HomeCH.Items127"), resources.GetString("ComboBox_HomeCH.Items128"), resources.GetString("ComboBox_HomeCH.Items129"), resources.GetString("ComboBox_HomeCH.Items130"), resources.GetString("ComboBox_HomeCH.Items131"), resources.GetString("ComboBox_HomeCH.Items132"), resources.GetString("ComboBox_HomeCH.Items133"), resources.GetString("ComboBox_HomeCH.Items134"), resources.GetString("ComboBox_HomeCH.Items135"), resources.GetString("ComboBox_HomeCH.Items136"), resources.GetString("ComboBox_HomeCH.Items137"), resources.GetString("ComboBox_HomeCH.Items138"), resources.GetString("ComboBox_HomeCH.Items139"), resources.GetString("ComboBox_HomeCH.Items140"), resources.GetString("ComboBox_HomeCH.Items141"), resources.GetString("ComboBox_HomeCH.Items142"), resources.GetString("ComboBox_HomeCH.Items143"), resources.GetString("ComboBox_HomeCH.Items144"), resources.GetString("ComboBox_HomeCH.Items145"), resources.GetString("ComboBox_HomeCH.Items146"), resources.GetString("ComboBox_HomeCH.Items147"), resources.GetString("ComboBox_HomeCH.Items148"), resources.GetString("ComboBox_HomeCH.Items149"), resources.GetString("ComboBox_HomeCH.Items150"), resources.GetString("ComboBox_HomeCH.Items151"), resources.GetString("ComboBox_HomeCH.Items152"), resources.GetString("ComboBox_HomeCH.Items153"), resources.GetString("ComboBox_HomeCH.Items154"), resources.GetString("ComboBox_HomeCH.Items155"), resources.GetString("ComboBox_HomeCH.Items156"), resources.GetString("ComboBox_HomeCH.Items157"), resources.GetString("ComboBox_HomeCH.Items158"), resources.GetString("ComboBox_HomeCH.Items159"), resources.GetString("ComboBox_HomeCH.Items160"), resources.GetString("ComboBox_HomeCH.Items161"), resources.GetString("ComboBox_HomeCH.Items162"), resources.GetString("ComboBox_HomeCH.Items163"), resources.GetString("ComboBox_HomeCH.Items164"), resources.GetString("ComboBox_HomeCH.Items165"), resources.GetString("ComboBox_HomeCH.Items166"), resources.GetString("ComboBox_HomeCH.Items167"), resources.GetString("ComboBox_HomeCH.Items168"), resources.GetString("ComboBox_HomeCH.Items169"), resources.GetString("ComboBox_HomeCH.Items170"), resources.GetString("ComboBox_HomeCH.Items171"), resources.GetString("ComboBox_HomeCH.Items172"), resources.GetString("ComboBox_HomeCH.Items173"), resources.GetString("ComboBox_HomeCH.Items174"), resources.GetString("ComboBox_HomeCH.Items175"), resources.GetString("ComboBox_HomeCH.Items176"), resources.GetString("ComboBox_HomeCH.Items177"), resources.GetString("ComboBox_HomeCH.Items178"), resources.GetString("ComboBox_HomeCH.Items179"), resources.GetString("ComboBox_HomeCH.Items180"), resources.GetString("ComboBox_HomeCH.Items181"), resources.GetString("ComboBox_HomeCH.Items182"), resources.GetString("ComboBox_HomeCH.Items183"), resources.GetString("ComboBox_HomeCH.Items184"), resources.GetString("ComboBox_HomeCH.Items185"), resources.GetString("ComboBox_HomeCH.Items186"), resources.GetString("ComboBox_HomeCH.Items187"), resources.GetString("ComboBox_HomeCH.Items188"), resources.GetString("ComboBox_HomeCH.Items189"), resources.GetString("ComboBox_HomeCH.Items190"), resources.GetString("ComboBox_HomeCH.Items191"), resources.GetString("ComboBox_HomeCH.Items192"), resources.GetString("ComboBox_HomeCH.Items193"), resources.GetString("ComboBox_HomeCH.Items194"), resources.GetString("ComboBox_HomeCH.Items195"), resources.GetString("ComboBox_HomeCH.Items196"), resources.GetString("ComboBox_HomeCH.Items197"), resources.GetString("ComboBox_HomeCH.Items198")})
        resources.ApplyResources(Me.ComboBox_HomeCH, "ComboBox_HomeCH")
        Me.ComboBox_HomeCH.Name = "ComboBox_HomeCH"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        '
        'ComboBox紧急信道
        '
        Me.ComboBox紧急信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急信道.FormattingEnabled = True
    End Sub

End Class

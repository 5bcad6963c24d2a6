Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column1_W_RSSI.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "-0", "-1", "-2", "-3", "-4", "-5", "-6", "-7", "-8", "-9", "-10", "-11", "-12", "-13", "-14", "-15", "-16", "-17", "-18", "-19", "-20", "-21", "-22", "-23", "-24", "-25", "-26", "-27", "-28", "-29", "-30", "-31", "-32", "-33", "-34", "-35", "-36", "-37", "-38", "-39", "-40", "-41", "-42", "-43", "-44", "-45", "-46", "-47", "-48", "-49", "-50", "-51", "-52", "-53", "-54", "-55", "-56", "-57", "-58", "-59", "-60", "-61", "-62", "-63", "-64", "-65", "-66", "-67", "-68", "-69", "-70", "-71", "-72", "-73", "-74", "-75", "-76", "-77", "-78", "-79", "-80", "-81", "-82", "-83", "-84", "-85", "-86", "-87", "-88", "-89", "-90", "-91", "-92", "-93", "-94", "-95", "-96", "-97", "-98", "-99", "-100", "-101", "-102", "-103", "-104", "-105", "-106", "-107", "-108", "-109", "-110", "-111", "-112", "-113", "-114", "-115", "-116", "-117", "-118", "-119", "-120", "-121", "-122", "-123", "-124", "-125", "-126", "-127"})
        Me.Column1_W_RSSI.Name = "Column1_W_RSSI"
        Me.Column1_W_NOISE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1_W_NOISE.DefaultCellStyle = DataGridViewCellStyle95
        Me.Column1_W_NOISE.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column1_W_NOISE, "Column1_W_NOISE")
        Me.Column1_W_NOISE.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "-0", "-1", "-2", "-3", "-4", "-5", "-6", "-7", "-8", "-9", "-10", "-11", "-12", "-13", "-14", "-15", "-16", "-17", "-18", "-19", "-20", "-21", "-22", "-23", "-24", "-25", "-26", "-27", "-28", "-29", "-30", "-31", "-32", "-33", "-34", "-35", "-36", "-37", "-38", "-39", "-40", "-41", "-42", "-43", "-44", "-45", "-46", "-47", "-48", "-49", "-50", "-51", "-52", "-53", "-54", "-55", "-56", "-57", "-58", "-59", "-60", "-61", "-62", "-63", "-64", "-65", "-66", "-67", "-68", "-69", "-70", "-71", "-72", "-73", "-74", "-75", "-76", "-77", "-78", "-79", "-80", "-81", "-82", "-83", "-84", "-85", "-86", "-87", "-88", "-89", "-90", "-91", "-92", "-93", "-94", "-95", "-96", "-97", "-98", "-99", "-100", "-101", "-102", "-103", "-104", "-105", "-106", "-107", "-108", "-109", "-110", "-111", "-112", "-113", "-114", "-115", "-116", "-117", "-118", "-119", "-120", "-121", "-122", "-123", "-124", "-125", "-126", "-127"})
        Me.Column1_W_NOISE.Name = "Column1_W_NOISE"
        Me.Column1_N_RSSI.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1_N_RSSI.DefaultCellStyle = DataGridViewCellStyle96
        Me.Column1_N_RSSI.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column1_N_RSSI, "Column1_N_RSSI")
        Me.Column1_N_RSSI.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "-0", "-1", "-2", "-3", "-4", "-5", "-6", "-7", "-8", "-9", "-10", "-11", "-12", "-13", "-14", "-15", "-16", "-17", "-18", "-19", "-20", "-21", "-22", "-23", "-24", "-25", "-26", "-27", "-28", "-29", "-30", "-31", "-32", "-33", "-34", "-35", "-36", "-37", "-38", "-39", "-40", "-41", "-42", "-43", "-44", "-45", "-46", "-47", "-48", "-49", "-50", "-51", "-52", "-53", "-54", "-55", "-56", "-57", "-58", "-59", "-60", "-61", "-62", "-63", "-64", "-65", "-66", "-67", "-68", "-69", "-70", "-71", "-72", "-73", "-74", "-75", "-76", "-77", "-78", "-79", "-80", "-81", "-82", "-83", "-84", "-85", "-86", "-87", "-88", "-89", "-90", "-91", "-92", "-93", "-94", "-95", "-96", "-97", "-98", "-99", "-100", "-101", "-102", "-103", "-104", "-105", "-106", "-107", "-108", "-109", "-110", "-111", "-112", "-113", "-114", "-115", "-116", "-117", "-118", "-119", "-120", "-121", "-122", "-123", "-124", "-125", "-126", "-127"})
        Me.Column1_N_RSSI.Name = "Column1_N_RSSI"
        Me.Column1_N_NOISE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1_N_NOISE.DefaultCellStyle = DataGridViewCellStyle97
        Me.Column1_N_NOISE.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column1_N_NOISE, "Column1_N_NOISE")
        Me.Column1_N_NOISE.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "-0", "-1", "-2", "-3", "-4", "-5", "-6", "-7", "-8", "-9", "-10", "-11", "-12", "-13", "-14", "-15", "-16", "-17", "-18", "-19", "-20", "-21", "-22", "-23", "-24", "-25", "-26", "-27", "-28", "-29", "-30", "-31", "-32", "-33", "-34", "-35", "-36", "-37", "-38", "-39", "-40", "-41", "-42", "-43", "-44", "-45", "-46", "-47", "-48", "-49", "-50", "-51", "-52", "-53", "-54", "-55", "-56", "-57", "-58", "-59", "-60", "-61", "-62", "-63", "-64", "-65", "-66", "-67", "-68", "-69", "-70", "-71", "-72", "-73", "-74", "-75", "-76", "-77", "-78", "-79", "-80", "-81", "-82", "-83", "-84", "-85", "-86", "-87", "-88", "-89", "-90", "-91", "-92", "-93", "-94", "-95", "-96", "-97", "-98", "-99", "-100", "-101", "-102", "-103", "-104", "-105", "-106", "-107", "-108", "-109", "-110", "-111", "-112", "-113", "-114", "-115", "-116", "-117", "-118", "-119", "-120", "-121", "-122", "-123", "-124", "-125", "-126", "-127"})
        Me.Column1_N_NOISE.Name = "Column1_N_NOISE"
        Me.GroupBox13.Controls.Add(Me.Label123)
        Me.GroupBox13.Controls.Add(Me.Label111)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.Label112)
        Me.GroupBox13.Controls.Add(Me.Label113)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN)
        Me.GroupBox13.Controls.Add(Me.Label114)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Label117)
        Me.GroupBox13.Controls.Add(Me.Label118)
        Me.GroupBox13.Controls.Add(Me.Label119)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN)
        Me.GroupBox13.Controls.Add(Me.Label120)
        Me.GroupBox13.Controls.Add(Me.Label121)
        Me.GroupBox13.Controls.Add(Me.Label122)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Name = "Label123"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        '
        'NumericUpDown_SQL9_NOISE_SHUT_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT_N, "NumericUpDown_SQL9_NOISE_SHUT_N")
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Name = "NumericUpDown_SQL9_NOISE_SHUT_N"
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'NumericUpDown_SQL9_NOISE_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN_N, "NumericUpDown_SQL9_NOISE_OPEN_N")
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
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
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Name = "NumericUpDown_SQL1_NOISE_SHUT_N"
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'NumericUpDown_SQL1_NOISE_OPEN_N
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN_N, "NumericUpDown_SQL1_NOISE_OPEN_N")
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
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
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        '
        'NumericUpDown_SQL9_NOISE_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT, "NumericUpDown_SQL9_NOISE_SHUT")
        Me.NumericUpDown_SQL9_NOISE_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT.Name = "NumericUpDown_SQL9_NOISE_SHUT"
        Me.NumericUpDown_SQL9_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        '
        'NumericUpDown_SQL9_NOISE_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN, "NumericUpDown_SQL9_NOISE_OPEN")
        Me.NumericUpDown_SQL9_NOISE_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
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
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Name = "Label117"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Name = "Label118"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        '
        'NumericUpDown_SQL1_NOISE_SHUT
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_SHUT, "NumericUpDown_SQL1_NOISE_SHUT")
        Me.NumericUpDown_SQL1_NOISE_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT.Name = "NumericUpDown_SQL1_NOISE_SHUT"
        Me.NumericUpDown_SQL1_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        '
        'NumericUpDown_SQL1_NOISE_OPEN
        '
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN, "NumericUpDown_SQL1_NOISE_OPEN")
        Me.NumericUpDown_SQL1_NOISE_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN.Name = "NumericUpDown_SQL1_NOISE_OPEN"
        Me.NumericUpDown_SQL1_NOISE_OPEN.Value = New Decimal(New Integer() {62, 0, 0, 0})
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
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11"), resources.GetString("ComboBox1.Items12"), resources.GetString("ComboBox1.Items13"), resources.GetString("ComboBox1.Items14"), resources.GetString("ComboBox1.Items15"), resources.GetString("ComboBox1.Items16"), resources.GetString("ComboBox1.Items17"), resources.GetString("ComboBox1.Items18"), resources.GetString("ComboBox1.Items19"), resources.GetString("ComboBox1.Items20"), resources.GetString("ComboBox1.Items21"), resources.GetString("ComboBox1.Items22"), resources.GetString("ComboBox1.Items23"), resources.GetString("ComboBox1.Items24"), resources.GetString("ComboBox1.Items25"), resources.GetString("ComboBox1.Items26"), resources.GetString("ComboBox1.Items27"), resources.GetString("ComboBox1.Items28"), resources.GetString("ComboBox1.Items29"), resources.GetString("ComboBox1.Items30"), resources.GetString("ComboBox1.Items31"), resources.GetString("ComboBox1.Items32"), resources.GetString("ComboBox1.Items33"), resources.GetString("ComboBox1.Items34"), resources.GetString("ComboBox1.Items35"), resources.GetString("ComboBox1.Items36"), resources.GetString("ComboBox1.Items37"), resources.GetString("ComboBox1.Items38"), resources.GetString("ComboBox1.Items39"), resources.GetString("ComboBox1.Items40"), resources.GetString("ComboBox1.Items41"), resources.GetString("ComboBox1.Items42"), resources.GetString("ComboBox1.Items43"), resources.GetString("ComboBox1.Items44"), resources.GetString("ComboBox1.Items45"), resources.GetString("ComboBox1.Items46"), resources.GetString("ComboBox1.Items47"), resources.GetString("ComboBox1.Items48"), resources.GetString("ComboBox1.Items49"), resources.GetString("ComboBox1.Items50"), resources.GetString("ComboBox1.Items51"), resources.GetString("ComboBox1.Items52"), resources.GetString("ComboBox1.Items53"), resources.GetString("ComboBox1.Items54"), resources.GetString("ComboBox1.Items55"), resources.GetString("ComboBox1.Items56"), resources.GetString("ComboBox1.Items57"), resources.GetString("ComboBox1.Items58"), resources.GetString("ComboBox1.Items59"), resources.GetString("ComboBox1.Items60"), resources.GetString("ComboBox1.Items61"), resources.GetString("ComboBox1.Items62"), resources.GetString("ComboBox1.Items63"), resources.GetString("ComboBox1.Items64"), resources.GetString("ComboBox1.Items65"), resources.GetString("ComboBox1.Items66"), resources.GetString("ComboBox1.Items67"), resources.GetString("ComboBox1.Items68"), resources.GetString("ComboBox1.Items69"), resources.GetString("ComboBox1.Items70"), resources.GetString("ComboBox1.Items71"), resources.GetString("ComboBox1.Items72"), resources.GetString("ComboBox1.Items73"), resources.GetString("ComboBox1.Items74"), resources.GetString("ComboBox1.Items75"), resources.GetString("ComboBox1.Items76"), resources.GetString("ComboBox1.Items77"), resources.GetString("ComboBox1.Items78"), resources.GetString("ComboBox1.Items79"), resources.GetString("ComboBox1.Items80"), resources.GetString("ComboBox1.Items81"), resources.GetString("ComboBox1.Items82"), resources.GetString("ComboBox1.Items83"), resources.GetString("ComboBox1.Items84"), resources.GetString("ComboBox1.Items85"), resources.GetString("ComboBox1.Items86"), resources.GetString("ComboBox1.Items87"), resources.GetString("ComboBox1.Items88"), resources.GetString("ComboBox1.Items89")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Controls.Add(Me.Label42)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
    End Sub

End Class

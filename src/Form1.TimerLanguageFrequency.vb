' Runs the serial session timer, switches the interface language, and keeps the transmit, receive
' and offset frequency fields in step. Timer1 closes a running session by RS232State and counts
' down RS232Time. When that countdown ends with no reply, it resends the start command and moves
' through the ports listed in the COM menu combo box. A language switch sets the thread UI culture
' and reapplies form resources to controls, tool strip items, combo items and grid columns, then
' rebuilds grid combo columns by hand. The frequency LostFocus handlers format text as 000.00000,
' and Get_SFT_Freq and the direction handler keep TX, RX and offset agreeing.
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick first handles the session state, then the reply countdown. RS232Time counts ticks,
    ''' not seconds, so a value of 30 times out after 30 ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Select Case RS232State
            Case 3
                ' RS232_Wait counts ticks in state 3. It is set back to zero on close, so the next
                ' session starts counting from zero.
                RS232_Wait = RS232_Wait + 1
                ' After the sixth tick in state 3 the session closes. Channel_Data_Read runs only
                ' for read commands, and only after RS232_Exit.
                If RS232_Wait > 5 Then
                    RS232_Wait = 0
                    Select Case MscommCom
                        Case "Write", "Write_DebugP", "Write_All", "Write_Password"
                            RS232_Exit()
                        Case "Read", "Read_DebugP", "Read_Password"
                            RS232_Exit()
                            Channel_Data_Read()
                    End Select
                End If
            ' State 4 needs no delay: the session closes on the first tick that sees it.
            Case 4
                RS232_Exit()
        End Select
        ' Zero means no countdown is armed. Decrementing only while nonzero lets the timeout
        ' branch fire once for each arming.
        If RS232Time <> 0 Then
            RS232Time = RS232Time - 1
            If RS232Time = 0 Then
                ' State 0 at timeout means the start command got no answer, so the code retries.
                ' Any other state means a transfer stalled, and the session ends with a message
                ' instead.
                If RS232State = 0 Then
                    MSCommReconnectionCount = MSCommReconnectionCount + 1
                    ' Each port gets five attempts. Counts 1 to 4 re-arm the countdown and resend
                    ' the start command on the same port. The fifth switches to the next port.
                    If MSCommReconnectionCount >= 5 Then
                        COM_Count = COM_Count + 1
                        ' COM_Count counts port switches. Once it passes the number of listed
                        ' ports, the code stops trying and shows the message. With 3 ports, it
                        ' gives up when the count reaches 4.
                        If COM_Count > COMToolStripMenuItem.ComboBox.Items.Count Then
                            Select Case Language
                                Case "en"
                                    MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation, Type)
                                Case "zh-CHS"
                                    MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation, Type)
                            End Select
                            RS232_Exit()
                        Else
                            SerialPort1.DiscardNull = True
                            ' A SerialPort's PortName cannot be changed while the port is open, so
                            ' the port is closed before it is renamed below.
                            If SerialPort1.IsOpen Then
                                System.Threading.Thread.Sleep(500)
                                System.Windows.Forms.Application.DoEvents()
                                SerialPort1.Close()
                            End If

                            COM_SelectIndex = COM_SelectIndex + 1
                            ' The index wraps around the list. With 3 ports, index 2 goes to 3 and
                            ' then back to 0.
                            If COM_SelectIndex >= COMToolStripMenuItem.ComboBox.Items.Count Then COM_SelectIndex = 0
                            COMToolStripMenuItem.ComboBox.SelectedIndex = COM_SelectIndex
                            ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
                            SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
                            ' The countdown is armed and the attempt count cleared for the new
                            ' port, so it also gets five tries before the next switch.
                            RS232Time = 30
                            SerialPort1.Open()
                            MSCommReconnectionCount = 0
                            UART_Send_COM_START()
                        End If
                    Else
                        ' Retry on the same port: re-arm the countdown for another 30 ticks and
                        ' resend the start command.
                        RS232Time = 30
                        UART_Send_COM_START()
                    End If
                Else
                    ' The message appears only for "en" or "zh-CHS". The session closes whatever
                    ' the language.
                    Select Case Language
                        Case "en"
                            MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHS"
                            MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation, Type)
                    End Select
                    RS232_Exit()
                End If
            End If
        End If
    End Sub
    Public Delegate Sub DelegateForm(ByVal name As String)
    ''' <summary>
    ''' Invoke runs CloseForm on the thread that owns the form and blocks until it returns. This
    ''' lets code on another thread close the progress dialogs.
    ''' </summary>
    Public Sub FormClose(ByVal name As String)
        Me.Invoke(New DelegateForm(AddressOf CloseForm), New Object() {name})
    End Sub
    ''' <summary>
    ''' The button and progress bar are reset before closing, so the dialog starts clean the next
    ''' time it opens. Names other than the two listed do nothing.
    ''' </summary>
    Public Sub CloseForm(ByVal name As String)
        Select Case name
            Case "读频提示框"
                读频提示框.Button1.Enabled = True
                读频提示框.ProgressBar读频.Value = 0
                读频提示框.Close()
            Case "写频提示框"
                写频提示框.Button1.Enabled = True
                写频提示框.ProgressBar写频.Value = 0
                写频提示框.Close()
        End Select
    End Sub

    ''' <summary>
    ''' The culture is set before InitializeComponent so the designer's localized resources load in
    ''' Language. Language must be a valid culture name here, or CultureInfo throws.
    ''' </summary>
    Public Sub New()
        '设置线程 默认语言
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(Language)
        ' 此调用是设计器所必需的。
        InitializeComponent()
    End Sub
#Region "切换语言"
    ''' <summary>
    ''' EndEdit commits any cell still being edited so WriteLine_Text saves it. The channel table is
    ''' written before Language_rs clears and refills the grid combo columns, and read back after,
    ''' so cell values meet the new item lists.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        DataGridView3.EndEdit()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("zh-CHS")
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString()
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("zh-CHS")
        ReadLine_Text("信道表")
        Call TabControl1_SelectedIndexChanged(sender, e)
        ' Setting Parent to Nothing takes TabPage6 out of the tab control each time the language
        ' changes.
        TabPage6.Parent = Nothing
    End Sub

    ''' <summary>
    ''' Same steps as the Chinese switch, with the "en" culture.
    ''' </summary>
    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        DataGridView3.EndEdit()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString()
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("en")
        ReadLine_Text("信道表")
        Call TabControl1_SelectedIndexChanged(sender, e)
        TabPage6.Parent = Nothing
    End Sub
    ''' <summary>
    ''' Walks the control tree depth first. It applies resources to each child by its Name and
    ''' recurses into the child's own controls. Tool strip items, combo items and grid columns are
    ''' not in Controls, so each is handled separately.
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentResourceManager)
        Dim i As Integer = 0
        Dim count As Integer
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)
            ApplyResource(c, res)
            If (TypeOf c Is ToolStrip) Then
                ApplyResource(TryCast(c, ToolStrip), res)
            End If
            If (TypeOf c Is ComboBox) Then
                Dim cb As ComboBox = TryCast(c, ComboBox)
                ' Only existing item slots are replaced, with keys "Name.Items" for the first item
                ' and "Name.Items1", "Name.Items2" after. A combo with 3 items reads three keys.
                ' An empty combo gives -1, so the loop does not run.
                count = cb.Items.Count - 1
                For i = 0 To count
                    If i <> 0 Then
                        cb.Items(i) = res.GetString((cb.Name) + ".Items" + CStr(i))
                    Else
                        cb.Items(i) = res.GetString((cb.Name) + ".Items")
                    End If

                Next
            End If
            If (TypeOf c Is DataGridView) Then
                Dim dgv As DataGridView = TryCast(c, DataGridView)
                count = dgv.Columns.Count - 1
                For i = 0 To count
                    ' Grid columns take their resources keyed by column Name.
                    res.ApplyResources(dgv.Columns(i), dgv.Columns(i).Name)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Iterates through all ToolStripItems in the passed-in toolstrip and applies the resource to it
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        ' Hands each top-level item to the item overload, which handles any drop-down nesting.
        If (toolstrip.Items.Count > 0) Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResource(item, resources)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Applies the resource to the passed-in toolstrip item
    ''' </summary>
    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' IsSubclassOf is true for derived items such as ToolStripMenuItem and
        ' ToolStripDropDownButton. The recursion below reaches submenus at any depth.
        If (item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem))) Then
            Dim menu As ToolStripDropDownItem = TryCast(item, ToolStripDropDownItem)
            If (menu.DropDownItems.Count > 0) Then
                For Each subItem As ToolStripItem In menu.DropDownItems
                    ApplyResource(subItem, resources)
                Next
            End If
        End If
    End Sub

#End Region
    ''' <summary>
    ''' An empty handler counts as handled, so DataGridView1 shows no default error dialog for bad
    ''' cell values.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub
#Region "切换英文"

    ''' <summary>
    ''' Applies Form1's resources to the form itself ("$this") and then to every control. Grid combo
    ''' columns are not covered by ApplyResource, so they are refilled by hand below. A language
    ''' other than the two listed leaves those columns empty.
    ''' </summary>
    Public Sub Language_rs(ByVal Language_Temp As String)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(Language_Temp)
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString()
        Dim resources As New ComponentResourceManager(GetType(Form1))
        Cursor.Current = Cursors.WaitCursor
        resources.ApplyResources(Me, "$this")
        Call ApplyResource(Me, resources)
        Column发射功率.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                ' Item order is the same in both languages, such as low then high, so an index
                ' means the same choice in either.
                Column发射功率.Items.AddRange(New Object() {"低", "高"})
            Case "en"
                Column发射功率.Items.AddRange(New Object() {"Low", "High"})
        End Select
        Column宽窄带.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
            Case "en"
                Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
        End Select
        Column繁忙禁发.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column繁忙禁发.Items.AddRange(New Object() {"关闭", "载波", "信令"})
            Case "en"
                Column繁忙禁发.Items.AddRange(New Object() {"OFF", "Carrier", "QT/DQT"})
        End Select
        Column扫描添加.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
            Case "en"
                Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
        End Select
        Column倒频.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column倒频.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                Column倒频.Items.AddRange(New Object() {"OFF", "ON"})
        End Select
        ColumnDTMF.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                ColumnDTMF.Items.AddRange(New Object() {"OFF", "ON"})
        End Select

        '多语言
        Select Case Language
            Case "zh-CHS"
                DataGridView1.TopLeftHeaderCell.Value = "信道"
                DataGridView3.TopLeftHeaderCell.Value = "序号"
            Case "en"
                DataGridView1.TopLeftHeaderCell.Value = "CH"
                DataGridView3.TopLeftHeaderCell.Value = "NO."
        End Select
        ' These images are set again after the resource pass.
        ToolStripButton5.Image = My.Resources._1

        ToolStripLabel1.Image = My.Resources.china_flag
        ToolStripLabel2.Image = My.Resources.united_kingdom_great_britain

        ' The same resource pass goes to the read, write and about dialogs, so they switch
        ' language along with the main form.
        resources = New ComponentResourceManager(GetType(读频提示框))
        resources.ApplyResources(读频提示框, "$this")
        Call ApplyResource(读频提示框, resources)

        resources = New ComponentResourceManager(GetType(写频提示框))
        resources.ApplyResources(写频提示框, "$this")
        Call ApplyResource(写频提示框, resources)

        resources = New ComponentResourceManager(GetType(AboutBox关于))
        resources.ApplyResources(AboutBox关于, "$this")
        Call ApplyResource(AboutBox关于, resources)
        ' After the resource pass, the label text serves as a format template whose {0} to {3}
        ' take major, minor, build and revision. A template "{0}.{1}" with version 2.3 shows
        ' "2.3".
        AboutBox关于.LabelVersion.Text = String.Format(AboutBox关于.LabelVersion.Text, My.Application.Info.Version.Major, _
                                                         My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
    End Sub
#End Region
#Region "接收频率"


    ''' <summary>
    ''' An empty box means 144. Otherwise the typed value goes through the range check. The result
    ''' is then written back formatted, and the offset is recomputed.
    ''' </summary>
    Private Sub TextBox发射频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox发射频率.LostFocus
        Dim Temp_freq As Double
        If TextBox发射频率.Text = "" Then
            '默认频率 144
            Temp_freq = 144
        Else
            ' Val reads text that is no number, such as a lone ".", as 0, which is out of range.
            Temp_freq = Val(TextBox发射频率.Text)
            ' Freq_Change_Value gets the typed value with the MaxFreq and MinFreq bounds, and its
            ' result replaces the typed value.
            Temp_freq = Freq_Change_Value(Temp_freq, MaxFreq, MinFreq)
            ' A result of 0 from Freq_Change_Value is treated as out of range and falls back to
            ' 144. The box holds it before the message takes the focus, since the handler of the
            ' box that gets the focus reads this one while the message is open.
            If Temp_freq = 0 Then
                Temp_freq = 144
                TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
                MsgBox_Freq()
            End If
        End If
        ' The format pads to three integer and five decimal digits. 145.5 becomes "145.50000" and
        ' 50 becomes "050.00000".
        TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
        ' The two box texts are converted to Double for the Double parameters.
        Get_SFT_Freq(TextBox发射频率.Text, TextBox接收频率.Text)
    End Sub

    ''' <summary>
    ''' Mirrors the transmit handler for the receive box, with the same default of 144 and the same
    ''' range check.
    ''' </summary>
    Private Sub TextBox接收频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox接收频率.LostFocus
        Dim Temp_freq As Double
        If TextBox接收频率.Text = "" Then
            '默认频率 144
            Temp_freq = 144
        Else
            Temp_freq = Val(TextBox接收频率.Text)
            Temp_freq = Freq_Change_Value(Temp_freq, MaxFreq, MinFreq)
            If Temp_freq = 0 Then
                Temp_freq = 144
                TextBox接收频率.Text = String.Format("{0:000.00000}", Temp_freq)
                MsgBox_Freq()
            End If
        End If

        TextBox接收频率.Text = String.Format("{0:000.00000}", Temp_freq)
        Get_SFT_Freq(TextBox发射频率.Text, TextBox接收频率.Text)
    End Sub
    ''' <summary>
    ''' The direction index says how TX relates to RX: 0 is equal, 1 is TX above RX, and 2 is TX
    ''' below RX. TX 145.6 with RX 145.0 gives index 1 and offset "000.60000". TX 144.4 with RX
    ''' 145.0 gives index 2 and the same offset.
    ''' </summary>
    Public Sub Get_SFT_Freq(ByVal TX_Freq As Double, ByVal RX_Freq As Double)
        Dim SFT_Freq As Double
        If TX_Freq = RX_Freq Then
            ComboBox差频方向.SelectedIndex = 0
        ElseIf TX_Freq < RX_Freq Then
            ComboBox差频方向.SelectedIndex = 2
        Else
            ComboBox差频方向.SelectedIndex = 1
        End If
        SFT_Freq = Math.Abs(TX_Freq - RX_Freq)
        Me.TextBox差频值.Text = String.Format("{0:000.00000}", SFT_Freq)
    End Sub
    ''' <summary>
    ''' Rebuilds TX from RX and the offset in the chosen direction. An empty offset counts as 0.
    ''' Because one operand of + is a Double, the RX text is converted and added as a number: RX 145
    ''' with offset 0.6 in direction 1 gives "145.60000".
    ''' </summary>
    Private Sub ComboBox差频方向_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox差频方向.LostFocus
        Dim Temp_freq As Double
        If TextBox差频值.Text = "" Then
            Temp_freq = 0
        Else
            Temp_freq = TextBox差频值.Text
        End If

        Select Case ComboBox差频方向.SelectedIndex
            Case 0
                Me.TextBox发射频率.Text = TextBox接收频率.Text
            Case 1
                Temp_freq = TextBox接收频率.Text + Temp_freq

                Temp_freq = Freq_Change_Value(Temp_freq, MaxFreq, MinFreq)
                ' A TX out of range falls back to simplex: TX copies RX, the offset becomes zero
                ' and the direction returns to 0.
                If Temp_freq = 0 Then
                    TextBox发射频率.Text = TextBox接收频率.Text
                    TextBox差频值.Text = String.Format("{0:000.00000}", 0)
                    ComboBox差频方向.SelectedIndex = 0
                Else
                    TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
                End If

            Case 2
                Temp_freq = TextBox接收频率.Text - Temp_freq
                Temp_freq = Freq_Change_Value(Temp_freq, MaxFreq, MinFreq)
                If Temp_freq = 0 Then
                    TextBox发射频率.Text = TextBox接收频率.Text
                    TextBox差频值.Text = String.Format("{0:000.00000}", 0)
                    ComboBox差频方向.SelectedIndex = 0
                Else
                    TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The offset is checked against SFTMaxFreq and SFTMinFreq, not the band limits. A zero result
    ''' is kept as it is rather than replaced.
    ''' </summary>
    Private Sub TextBox差频值_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox差频值.LostFocus
        Dim Temp_freq As Double
        If TextBox差频值.Text = "" Then
            Temp_freq = 0
        Else
            Temp_freq = Val(TextBox差频值.Text)
            Temp_freq = Freq_Change_Value(Temp_freq, SFTMaxFreq, SFTMinFreq)

        End If
        TextBox差频值.Text = String.Format("{0:000.00000}", Temp_freq)
        Select Case ComboBox差频方向.SelectedIndex
            ' In simplex, TX stays as it is even though the new offset is still shown.
            Case 0
            Case 1
                Temp_freq = TextBox接收频率.Text + Temp_freq
                TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
            Case 2
                Temp_freq = TextBox接收频率.Text - Temp_freq
                TextBox发射频率.Text = String.Format("{0:000.00000}", Temp_freq)
        End Select
        ' The direction box's check follows: a TX outside the band falls back to simplex.
        If ComboBox差频方向.SelectedIndex <> 0 Then ComboBox差频方向_LostFocus(sender, e)
    End Sub
#End Region
    ''' <summary>
    ''' Accepts digits, #, *, A to D in either case, and Backspace. Any other key is swallowed by
    ''' setting Handled. Char.IsDigit also accepts other Unicode decimal digits.
    ''' </summary>
    Private Sub TextBoxPTTID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) _
            Or e.KeyChar = "#" _
            Or e.KeyChar = "*" _
            Or e.KeyChar = "A" _
             Or e.KeyChar = "B" _
             Or e.KeyChar = "C" _
             Or e.KeyChar = "D" _
            Or e.KeyChar = ChrW(Keys.Back) _
            Or e.KeyChar = "a" _
            Or e.KeyChar = "b" _
            Or e.KeyChar = "c" _
            Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class

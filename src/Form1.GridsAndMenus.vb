' Partial form code that handles user input and navigation for the channel grid (DataGridView1),
' the DTMF grid (DataGridView3), the frequency text boxes, the serial-port menu and the file and
' read/write menu commands. Grid editing works in two steps: EditingControlShowing hooks a
' KeyPress filter onto the editing control, and that filter accepts or rejects each keystroke
' according to the current column. Every menu command first calls EndEdit on all three grids so
' that pending cell edits are committed before any dialog, load or reset runs. The toolbar buttons
' only call PerformClick on the matching menu items, so both paths run the same code.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "定义"
    ''' <summary>
    ''' Derives Column静噪模式 for one row from its Column亚音频解码 and ColumnDTMF values. IndexOf returns
    ''' -1 for a value not in the list, so the "&lt;&gt; 0" tests treat an unknown DTMF value the
    ''' same as any non-first item.
    ''' </summary>
    Public Sub Get_SqlMode(ByVal input_channel_id As Integer)
        ' When the decode cell equals the first decode item, the mode is item 1 if a DTMF entry is
        ' set and item 0 if it is not.
        If (Column亚音频解码.Items(0) = (Me.DataGridView1.Item("Column亚音频解码", input_channel_id).Value)) Then
            If (ColumnDTMF.Items.IndexOf((Me.DataGridView1.Item("ColumnDTMF", input_channel_id).Value)) <> 0) Then
                Me.DataGridView1.Item("Column静噪模式", input_channel_id).Value = Column静噪模式.Items(1)
            Else
                Me.DataGridView1.Item("Column静噪模式", input_channel_id).Value = Column静噪模式.Items(0)
            End If
        Else
            ' When the decode cell holds any other value, a set DTMF entry moves a mode at index
            ' 0–2 up to item 4. For example, decode at item 2, DTMF at index 1 and mode at index 3
            ' leaves the mode unchanged.
            If (ColumnDTMF.Items.IndexOf((Me.DataGridView1.Item("ColumnDTMF", input_channel_id).Value)) <> 0) Then
                If (Column静噪模式.Items.IndexOf((Me.DataGridView1.Item("Column静噪模式", input_channel_id).Value)) < 3) Then
                    Me.DataGridView1.Item("Column静噪模式", input_channel_id).Value = Column静噪模式.Items(4)
                End If
            Else
                ' With no DTMF entry, the mode is always forced to item 2, whatever it was before.
                Me.DataGridView1.Item("Column静噪模式", input_channel_id).Value = Column静噪模式.Items(2)
            End If
        End If
    End Sub
    ''datagrideview1所相关的事件
    ''datagrideview1所相关的事件
    ''datagrideview1所相关的事件
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim RowIndex As Integer
        RowIndex = Me.DataGridView1.CurrentCell.RowIndex '获取焦点所在行号
        ' In VB an empty or Nothing cell value compares equal to "", so clicking anywhere on a row
        ' without a receive frequency sends the caret to column 0. BeginEdit(True) then selects
        ' the cell's text so typing replaces it.
        If "" = Me.DataGridView1("Column接收频率", RowIndex).Value Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(RowIndex).Cells(0)
            Me.DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The grid reuses its editing controls, so each branch removes the KeyPress handler before
        ' adding it again. Without the removal, each keystroke would be filtered once per earlier
        ' edit.
        If Me.DataGridView1.CurrentCell.ColumnIndex < 2 Then
            Dim tb As DataGridViewTextBoxEditingControl = e.Control
            RemoveHandler tb.KeyPress, AddressOf Cells_KeyPress
            AddHandler tb.KeyPress, AddressOf Cells_KeyPress
        ElseIf (Me.DataGridView1.CurrentCell.ColumnIndex = 2 Or Me.DataGridView1.CurrentCell.ColumnIndex = 3) Then
            ' Columns 2 and 3 edit through a combo box. DropDown style allows free typing limited
            ' to 5 characters, and that typed text goes through the same key filter.
            EditCellComboBox = e.Control
            With EditCellComboBox
                .DropDownStyle = ComboBoxStyle.DropDown
                .MaxLength = 5
                .AutoCompleteCustomSource.Clear()
            End With
            RemoveHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
            AddHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
        ElseIf Me.DataGridView1.CurrentCell.ColumnIndex = CHNameColumnIndex Then    '由于双击时会触发多次EditingControlShowing事件，加上三次“确定”对话框，所以在此处判断解决
            Dim tbs As DataGridViewTextBoxEditingControl = e.Control
            tbs.CharacterCasing = CharacterCasing.Upper
            ' Clearing F_KeyPress re-arms the invalid-character message, so at most one message
            ' box appears between two showings of the name editor.
            F_KeyPress = False
            RemoveHandler tbs.KeyPress, AddressOf Cells_KeyPress
            AddHandler tbs.KeyPress, AddressOf Cells_KeyPress
        End If
    End Sub

    Private Sub Cells_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The checks run in order: the name column first, then the ANI column, then every other
        ' hooked column. The first match decides, and setting e.Handled to True drops the
        ' keystroke.
        If (Me.DataGridView1.CurrentCell.ColumnIndex = CHNameColumnIndex) Then
            If e.KeyChar = ControlChars.Back _
                                    Or Char.IsLetterOrDigit(e.KeyChar) _
                                    Or e.KeyChar = "." _
                                    Or e.KeyChar = "+" _
                                    Or e.KeyChar = "-" _
                                    Or e.KeyChar = "*" _
                                    Or e.KeyChar = "/" _
                                    Or e.KeyChar = "#" _
                                    Or e.KeyChar = "?" Then
                e.Handled = False
            Else
                e.Handled = True
                ' F_KeyPress suppresses repeated message boxes after the first rejected character.
                ' The text shown depends on Language, and no message appears for any value other
                ' than "en" or "zh-CHS".
                If F_KeyPress Then
                Else
                    Select Case Language
                        Case "en"
                            MsgBox("Please enter the numbers and letters, special symbols + - * /?.", MsgBoxStyle.Information, [Type])
                        Case "zh-CHS"
                            MsgBox("请输入数字和字母,特殊符号+-*/?.", MsgBoxStyle.Information, [Type])
                    End Select
                    F_KeyPress = True
                End If
            End If
        ElseIf Me.DataGridView1.CurrentCell.ColumnIndex = Me.DataGridView1("ColumnANIID", 0).ColumnIndex Then
            If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" _
                Or e.KeyChar = "A" _
                Or e.KeyChar = "B" _
                Or e.KeyChar = "C" _
                Or e.KeyChar = "D" _
                Or e.KeyChar = ControlChars.Back _
                Or e.KeyChar = "a" _
                Or e.KeyChar = "b" _
                Or e.KeyChar = "c" _
                Or e.KeyChar = "d") Then
                ' Lowercase a–d are rewritten in place to uppercase before the key is accepted, so
                ' the cell only ever receives digits, #, *, and A–D.
                If (Char.IsLower(e.KeyChar)) Then e.KeyChar = Char.ToUpper(e.KeyChar)
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            If Char.IsDigit(e.KeyChar) _
                Or e.KeyChar = ControlChars.Back _
                Or e.KeyChar = "." Then
                e.Handled = False
            ElseIf (Me.DataGridView1.CurrentCellAddress.X = 2 Or Me.DataGridView1.CurrentCellAddress.X = 3) Then
                If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DataGridView3_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView3.EditingControlShowing
        ' Only column 1 of the DTMF grid gets a key filter. The other columns accept any input.
        If Me.DataGridView3.CurrentCell.ColumnIndex = 1 Then
            Dim TextBox_1 As DataGridViewTextBoxEditingControl = e.Control
            AddHandler TextBox_1.KeyPress, AddressOf DTMFCells_KeyPress
        End If
    End Sub

    Private Sub DTMFCells_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Uses the same DTMF character set and lowercase-to-uppercase rewrite as the ANI column
        ' filter on the channel grid.
        If Me.DataGridView3.CurrentCell.ColumnIndex = 1 Then
            If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" _
                Or e.KeyChar = "A" _
                Or e.KeyChar = "B" _
                Or e.KeyChar = "C" _
                Or e.KeyChar = "D" _
                Or e.KeyChar = ControlChars.Back _
                Or e.KeyChar = "a" _
                Or e.KeyChar = "b" _
                Or e.KeyChar = "c" _
                Or e.KeyChar = "d") Then
                If (Char.IsLower(e.KeyChar)) Then e.KeyChar = Char.ToUpper(e.KeyChar)
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        Dim RowIndex As Integer
        RowIndex = Me.DataGridView3.CurrentCell.RowIndex '获取焦点所在行号
        Try
            ' ToString throws when the alias cell holds Nothing, and the Catch branch does the
            ' same thing as the empty-string case. So both an empty alias and a missing alias move
            ' editing to column 0.
            If "" = Me.DataGridView3("Column别名", RowIndex).Value.ToString() Then
                Me.DataGridView3.CurrentCell = Me.DataGridView3.Rows(RowIndex).Cells(0)
                Me.DataGridView3.BeginEdit(True)
            End If
        Catch ex As Exception
            Me.DataGridView3.CurrentCell = Me.DataGridView3.Rows(RowIndex).Cells(0)
            Me.DataGridView3.BeginEdit(True)
        End Try
    End Sub

    Private Sub DataGridView3_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellEndEdit
        Dim RowIndex As Integer
        Dim Row_name As String
        ' The row comes from CurrentCell, not from the event arguments.
        RowIndex = Me.DataGridView3.CurrentCell.RowIndex
        ' Once the alias is emptied, the row's DTMF code is cleared as well, so a code cannot stay
        ' without an alias.
        Row_name = Me.DataGridView3("Column别名", RowIndex).Value
        If ("" = Row_name) Then Me.DataGridView3("ColumnDTMF码", RowIndex).Value = ""
    End Sub
    ''datagrideview3所相关的事件

    ''datagrideview3所相关的事件

    ''datagrideview3所相关的事件

    ''datagrideview2所相关的事件
    Private Sub TextBox发射频率_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox发射频率.KeyPress
        ' Accepts digits, backspace and at most one dot. For example, with "433.5" already in the
        ' box, a further "." is dropped because InStr finds the existing dot.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox发射频率.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox接收频率_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox接收频率.KeyPress
        ' Uses the same single-dot numeric rule as the transmit frequency box.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox接收频率.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox差频值_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox差频值.KeyPress
        ' Uses the same single-dot numeric rule as the two frequency boxes.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox差频值.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''datagrideview2所相关的事件

    ''金属栏的事件
    Public Sub GetSerialPortNames()
        Dim portName As String
        ' Appends the names to the existing items without clearing them, so callers that refresh
        ' the list must clear it first, as COMToolStripMenuItem_Click does.
        For Each portName In My.Computer.Ports.SerialPortNames
            ' Add the port name to the combobox.
            COMToolStripMenuItem.ComboBox.Items.Add(portName)
        Next
        ' Adding "COM1" when no port is found keeps the list non-empty, so setting SelectedIndex
        ' to 0 afterwards cannot go out of range.
        If COMToolStripMenuItem.ComboBox.Items.Count < 1 Then
            COMToolStripMenuItem.ComboBox.Items.Add("COM1")
        End If
    End Sub

    Private Sub COMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.Click
        Dim SelectIndex As Integer
        Dim PortName As String = COMToolStripMenuItem.ComboBox.Text
        Me.COMToolStripMenuItem.ComboBox.Items.Clear()
        GetSerialPortNames()
        ' The earlier port is looked up by its whole name in the refreshed list, where it may sit
        ' at another position. If it is gone, the first port is chosen.
        SelectIndex = Me.COMToolStripMenuItem.ComboBox.FindStringExact(PortName)
        If -1 = SelectIndex Then
            Me.COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        Else
            Me.COMToolStripMenuItem.ComboBox.SelectedIndex = SelectIndex
        End If
        ' COM_SelectIndex keeps the index of the port chosen after the refresh.
        COM_SelectIndex = Me.COMToolStripMenuItem.ComboBox.SelectedIndex
    End Sub

    Private Sub COMToolStripMenuItem_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.MouseLeave
        ' The chosen port is applied to the status label and to SerialPort1 only when the pointer
        ' leaves the menu item, not when the selection changes.
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
    End Sub

    ''金属栏的事件

    ''groupbox 所加的线
    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        ' Draws a black frame at y = 7 with a gap for the caption. The top edge runs from x = 1 to
        ' 8, then restarts after the measured text width plus 8. For example, a caption 40 pixels
        ' wide resumes the line at x = 48. The sides and bottom sit 2 pixels inside the box.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(Me.GroupBox1.Text, Me.GroupBox1.Font).Width + 8, 7, Me.GroupBox1.Width - 2, 7)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, Me.GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, Me.GroupBox1.Height - 2, Me.GroupBox1.Width - 2, Me.GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, Me.GroupBox1.Width - 2, 7, Me.GroupBox1.Width - 2, Me.GroupBox1.Height - 2)
    End Sub

    Private Sub GroupBox4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox4.Paint
        ' Draws the same captioned frame as GroupBox1_Paint, here sized to GroupBox4.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox4.Text, Me.GroupBox4.Font).Width + 8, 7, Me.GroupBox4.Width - 2, 7)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, Me.GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, Me.GroupBox4.Height - 2, Me.GroupBox4.Width - 2, Me.GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, Me.GroupBox4.Width - 2, 7, Me.GroupBox4.Width - 2, Me.GroupBox4.Height - 2)
    End Sub

    'datagrideview1 所在行上加序号
    Private Sub DataGridView1_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim b As Brush
        b = New SolidBrush(Me.DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
        ' Draws a 1-based number in the row header, so row index 0 shows "1", offset 10 pixels
        ' right and 5 down from the row's top-left corner. The brush is created for each row and
        ' disposed right after drawing.
        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView1.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        b.Dispose()
    End Sub

    'datagrideview3 所在行上加序号
    Private Sub DataGridView3_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView3.RowPostPaint
        Dim b As Brush
        b = New SolidBrush(Me.DataGridView3.RowHeadersDefaultCellStyle.ForeColor)
        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView3.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        b.Dispose()
    End Sub

    Private Sub 读频RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读频RToolStripMenuItem.Click
        ' Commits pending edits in all three grids and clears the debugging and password flags
        ' before the read dialog opens.
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        F_Debugging_Type = False
        F_Debugging = False
        F_WritePassword = False
        F_ReadPassword = False
        读频提示框.ShowDialog()
    End Sub
    Private Sub 关于TCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于TCToolStripMenuItem.Click
        AboutBox关于.ShowDialog()
    End Sub
    Private Sub 写频WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写频WToolStripMenuItem.Click
        ' Uses the same commit-and-clear sequence as the read command, then opens the write
        ' dialog.
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        F_Debugging_Type = False
        F_Debugging = False
        F_WritePassword = False
        F_ReadPassword = False
        写频提示框.ShowDialog()
    End Sub
    Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
        Dim i As Integer
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        ' Type options are reset first, then Channel_Nop runs once for each channel index from 0
        ' to CHSUM - 1.
        Type_Option_Reset()
        For i = 0 To CHSUM - 1
            Channel_Nop(i)
        Next
    End Sub
    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        ' F_Type_Mode stays False while the file loads and is set back to True afterwards.
        ' TabControl1_SelectedIndexChanged is then called so the current tab is refreshed from the
        ' loaded data.
        F_Type_Mode = False
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        Try
            ' Starts in the folder of the last saved file. If GetDirectoryName throws on that
            ' name, the dialog falls back to "C:\".
            If SaveFileDialog1.FileName <> "" Then OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        Catch ex As Exception
            OpenFileDialog1.InitialDirectory = "C:\"
        End Try
        OpenFileDialog1.RestoreDirectory = True
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' ReadLine_Text runs only when the user confirms the dialog. On cancel, the flag reset
            ' and tab refresh below still run.
            ReadLine_Text(OpenFileDialog1.FileName)
        End If
        F_Type_Mode = True
        TabControl1_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Title = "保存"
        SaveFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        Try
            ' Starts in the folder of the last opened file, mirroring the open command, with the
            ' same "C:\" fallback if the path cannot be parsed.
            If OpenFileDialog1.FileName <> "" Then SaveFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        Catch ex As Exception
            SaveFileDialog1.InitialDirectory = "C:\"
        End Try
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' WriteLine_Text runs only when the user confirms the dialog, and FileName was cleared
            ' beforehand so no earlier name is suggested.
            WriteLine_Text(SaveFileDialog1.FileName)
        End If
    End Sub
    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        ' Closes the form through the normal close path, so any form closing handlers still run.
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        新建NToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        打开OToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        保存SToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        写频WToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        读频RToolStripMenuItem.PerformClick()
    End Sub

#End Region

End Class

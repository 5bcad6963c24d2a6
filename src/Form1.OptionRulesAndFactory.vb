' Handles the main form's controls for a channel table held in the DataGridView1 grid and in the
' shared publicva.Channel_Data_Byte array. Read and write buttons each set exactly one of four
' publicva mode flags and then open a modal dialog. Validation and key filters keep tone entries,
' band frequencies and numeric codes in a fixed shape. A type-mode combo loads preset ranges and,
' for its first entry, refills the grid, but only while publicva.F_Type_Mode is True. Option
' Strict Off is what lets this code convert Object and String values to Double late-bound, as
' several handlers do.
Option Strict Off
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Compares the entry with a fixed code; on either branch the box is cleared at the end, so
        ' each try needs a fresh entry.
        If TextBox密码.Text = "771081" Then
            ' A language other than the three listed shows no message, but the visibility changes
            ' below still run.
            Select Case publicva.Language
                Case "en"
                    MsgBox("Password is OK !!!!", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("密码正确!!!", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("密码正确!!!", MsgBoxStyle.Exclamation, publicva.Type)
            End Select
            GroupBox7.Visible = True
            ' Setting Parent to TabControl1 shows TabPage6 as a tab again; setting it to Nothing
            ' on a wrong entry takes the page off the control but keeps the object for a later
            ' match.
            TabPage6.Parent = TabControl1
        Else
            Select Case publicva.Language
                Case "en"
                    MsgBox("Password is incorrect , please re- enter!!!", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("密码错误，请重输入!!!", MsgBoxStyle.Exclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("密碼錯誤請重輸入!!!", MsgBoxStyle.Exclamation, publicva.Type)
            End Select
            GroupBox7.Visible = False
            TabPage6.Parent = Nothing
        End If
        TextBox密码.Text = ""
    End Sub

    Private Sub Button参数读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Exactly one of the four publicva mode flags is True when the modal dialog opens; here it
        ' is F_Debugging.
        publicva.F_Debugging = True
        publicva.F_WritePassword = False
        publicva.F_Debugging_Type = False
        publicva.F_ReadPassword = False
        ' EndEdit commits any cell still in edit mode, so the three grids hold what was typed
        ' before the dialog opens.
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        读频提示框.ShowDialog()

    End Sub

    Private Sub Button参数写频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same flags and commits as the read button above; only the dialog shown differs.
        publicva.F_Debugging = True
        publicva.F_WritePassword = False
        publicva.F_Debugging_Type = False
        publicva.F_ReadPassword = False
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        写频提示框.ShowDialog()

    End Sub

    Private Sub ComboBox工作模式_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox工作模式.SelectedIndexChanged
        ' Index 2 of ComboBox工作模式 is allowed only while CheckBox_FRDispEn is checked.
        If (CheckBox_FRDispEn.Checked = True) Then

        Else
            If ComboBox工作模式.SelectedIndex = 2 Then
                ' Setting SelectedIndex raises this handler again, but the index is then 0 and the
                ' loop stops there.
                ComboBox工作模式.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub CheckBox_FRDispEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FRDispEn.CheckedChanged
        ' Same rule as the combo handler above, applied from the other side: unchecking while
        ' index 2 is selected drops the combo to 0.
        If (CheckBox_FRDispEn.Checked = True) Then

        Else
            If ComboBox工作模式.SelectedIndex = 2 Then
                ComboBox工作模式.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same flags as Button2 but opens the write dialog; unlike the parameter buttons above,
        ' these buttons do not call EndEdit on the grids.
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = True
        publicva.F_WritePassword = False
        publicva.F_ReadPassword = False
        写频提示框.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        publicva.F_Debugging = True
        publicva.F_Debugging_Type = False
        publicva.F_WritePassword = False
        publicva.F_ReadPassword = False
        读频提示框.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The only button here that sets F_Debugging_Type, with F_Debugging cleared.
        publicva.F_Debugging_Type = True
        publicva.F_Debugging = False
        publicva.F_WritePassword = False
        publicva.F_ReadPassword = False
        写频提示框.ShowDialog()

    End Sub

    Private Sub Button密码修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button密码修改.Click
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = False
        ' F_WritePassword alone is True, and the write dialog opens.
        publicva.F_WritePassword = True
        publicva.F_ReadPassword = False
        写频提示框.ShowDialog()

    End Sub

    Private Sub Button读密码_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button读密码.Click
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = False
        publicva.F_WritePassword = False
        ' F_ReadPassword alone is True, and the read dialog opens; it is the read counterpart of
        ' Button密码修改.
        publicva.F_ReadPassword = True
        读频提示框.ShowDialog()

    End Sub
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim TempStr, ch As String
        Dim Tone As Double
        Dim RowIndex As Integer
        ' The row and column come from CurrentCell, not from e.
        RowIndex = DataGridView1.CurrentCell.RowIndex
        ' Only columns 2 and 3 are checked; every other column passes validation unchanged.
        If DataGridView1.CurrentCell.ColumnIndex <> 2 And DataGridView1.CurrentCell.ColumnIndex <> 3 Then
            Exit Sub
        End If
        ' With Option Strict Off, the Object FormattedValue is compared late-bound; a blank cell
        ' or the first list entry needs no work.
        If e.FormattedValue = "" Or Me.Column亚音频编码.Items.IndexOf(e.FormattedValue) = 0 Then
            Exit Sub
        End If
        ' Substring(0, 1) is safe here because blank values returned above.
        If e.FormattedValue.Substring(0, 1) = "D" Then
            TempStr = e.FormattedValue
            ' A D-code is kept only when it is five characters long and ends in N or I; "D123N"
            ' passes, while "D12N" or "D123X" leaves both lists and the cell unchanged.
            If TempStr.Length <> 5 Then
                Exit Sub
            End If
            If TempStr.Substring(0, 1) <> "D" Then
                Exit Sub
            End If
            If TempStr.Substring(4, 1) = "N" Or TempStr.Substring(4, 1) = "I" Then

            Else
                Exit Sub
            End If
            ch = TempStr
        Else
            Try
                ' Text that is not a number fails this late-bound conversion and is caught,
                ' leaving the cell as typed.
                Tone = e.FormattedValue
            Catch ex As Exception
                Exit Sub
            End Try
            ' Accepted tones run from 63 to 254.1 inclusive; values outside return without
            ' touching the lists.
            If Tone > 254.1 Or Tone < 63 Then
                ch = Column亚音频解码.Items(0)
                Exit Sub
            End If
            ' Normalizes to one decimal place: 67 becomes "67.0" and 88.5 stays "88.5".
            ch = String.Format("{0:###.0}", Tone)
        End If
        ' The new value goes into both lists, so decode and encode can each take any tone entered
        ' in either column. Each list is checked for the value as it is stored, such as "67.0"
        ' for a typed "67".
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            ' The cell is rewritten with the normalized value only when the text as entered is not
            ' already in the list.
            If Me.Column亚音频解码.Items.Contains(e.FormattedValue) = False Then
                If Me.Column亚音频解码.Items.Contains(ch) = False Then Me.Column亚音频解码.Items.Add(ch)
                Me.DataGridView1("Column亚音频解码", RowIndex).Value = ch
                If Me.Column亚音频编码.Items.Contains(ch) = False Then
                    Me.Column亚音频编码.Items.Add(ch)
                End If
            End If
        End If
        ' Mirror of the column 2 branch, with the two lists swapped.
        If DataGridView1.CurrentCell.ColumnIndex = 3 Then
            If Me.Column亚音频编码.Items.Contains(e.FormattedValue) = False Then
                If Me.Column亚音频编码.Items.Contains(ch) = False Then Me.Column亚音频编码.Items.Add(ch)
                Me.DataGridView1("Column亚音频编码", RowIndex).Value = ch
                If Me.Column亚音频解码.Items.Contains(ch) = False Then
                    Me.Column亚音频解码.Items.Add(ch)
                End If
            End If
        End If
    End Sub

    Private Sub ComboBox亚音频编码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频编码.KeyPress
        If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Or Char.IsDigit(e.KeyChar) = True Or e.KeyChar = "." Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub


    Private Sub ComboBox亚音频解码_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音频解码.Validating
        Dim TempStr As String
        Dim Tone As Double
        TempStr = Me.ComboBox亚音频解码.Text
        ' AndAlso keeps Substring from running on empty text; empty text goes to the Else branch,
        ' where converting "" to Double fails and the box resets to Items(0).
        If TempStr <> "" AndAlso TempStr.Substring(0, 1) = "D" Then
            If TempStr.Length <> 5 Then
                ' Invalid text falls back to the first list entry; e.Cancel is never set, so focus
                ' always leaves the box.
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items(0)
                Exit Sub
            End If
            If TempStr.Substring(4, 1) = "N" Or TempStr.Substring(4, 1) = "I" Then

            Else
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items(0)
                Exit Sub
            End If

        Else
            Try
                Tone = TempStr
            Catch ex As Exception
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items(0)
                Exit Sub
            End Try
            If Tone > 254.1 Or Tone < 63 Then
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items(0)
                Exit Sub
            End If
            ' Valid numbers are rewritten in list form; "100" becomes "100.0".
            Me.ComboBox亚音频解码.Text = String.Format("{0:###.0}", Tone)
        End If
    End Sub

    Private Sub ComboBox亚音频解码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频解码.KeyPress
        ' Same filter as the other tone combo.
        If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Or Char.IsDigit(e.KeyChar) = True Or e.KeyChar = "." Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Same rules as the ComboBox亚音频解码 validator, applied to this combo and its own list.
    ''' </summary>
    Private Sub ComboBox亚音频编码_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音频编码.Validating
        Dim TempStr As String
        Dim Tone As Double
        TempStr = Me.ComboBox亚音频编码.Text
        If TempStr <> "" AndAlso TempStr.Substring(0, 1) = "D" Then
            If TempStr.Length <> 5 Then
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items(0)
                Exit Sub
            End If
            If TempStr.Substring(4, 1) = "N" Or TempStr.Substring(4, 1) = "I" Then

            Else
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items(0)
                Exit Sub
            End If

        Else
            Try
                Tone = TempStr
            Catch ex As Exception
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items(0)
                Exit Sub
            End Try
            If Tone > 254.1 Or Tone < 63 Then
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items(0)
                Exit Sub
            End If
            Me.ComboBox亚音频编码.Text = String.Format("{0:###.0}", Tone)
        End If
    End Sub


    Private Sub TextBox频段频率1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段频率1.KeyPress
        ' Digits and backspace only, with no decimal point, so the band boxes take whole numbers.
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub TextBox频段2频率_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段2频率.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Lays out 80 channel records of 16 bytes each, starting at Address, so channel a begins at
    ''' Address + a * 16. Bytes 0 and 4 get the frequency and bytes 8 to 13 get fixed fill values.
    ''' Each channel is 0.0125 above the last: from 245.0, channel 79 ends at 245.0 + 79 * 0.0125 =
    ''' 245.9875.
    ''' </summary>
    Public Sub BandFreqReset(ByVal Address As Integer, ByVal Freq As Double)
        ' Freq is passed ByVal, so the 0.0125 steps below do not change the caller's variable.
        Dim a As Integer
        For a = 0 To 79
            Channel_Freq_Write(Address + a * 16, Freq)
            Channel_Freq_Write(Address + a * 16 + 4, Freq)
            publicva.Channel_Data_Byte(Address + a * 16 + 9) = 255
            publicva.Channel_Data_Byte(Address + a * 16 + 8) = 255
            publicva.Channel_Data_Byte(Address + a * 16 + 11) = 255
            publicva.Channel_Data_Byte(Address + a * 16 + 10) = 255
            publicva.Channel_Data_Byte(Address + a * 16 + 12) = 52
            publicva.Channel_Data_Byte(Address + a * 16 + 13) = 0
            Freq = Freq + 0.0125
        Next a
    End Sub


    Private Sub TextBox频段1密码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段1密码.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub TextBox频段2密码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段2密码.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub TextBox频段频率1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox频段频率1.LostFocus
        ' Only the length is checked, so any three digits, "999" among them, stay as typed.
        If Me.TextBox频段频率1.Text.Length <> 3 Then
            Me.TextBox频段频率1.Text = 246
        End If
    End Sub

    Private Sub TextBox频段2频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox频段2频率.LostFocus
        If Me.TextBox频段2频率.Text.Length <> 3 Then
            ' Same three-digit rule, with a different default.
            Me.TextBox频段2频率.Text = 244
        End If
    End Sub

    Private Sub TextBox频段1密码_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox频段1密码.LostFocus
        ' Anything but six digits is replaced by a fixed six-digit default.
        If Me.TextBox频段1密码.Text.Length <> 6 Then
            Me.TextBox频段1密码.Text = 771081
        End If
    End Sub

    Private Sub TextBox频段2密码_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox频段2密码.LostFocus
        If Me.TextBox频段2密码.Text.Length <> 6 Then
            ' Same six-digit rule, with its own default.
            Me.TextBox频段2密码.Text = 771082
        End If
    End Sub

    Private Sub CheckBox扩频_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox扩频.CheckedChanged
        ' ComboBoxSpread_Type_Mode_SelectedIndexChanged sets Enabled on these same six controls,
        ' so whichever of the two handlers runs last decides their state.
        If Me.CheckBox扩频.Checked = True Then
            Me.TextBox频段频率1.Enabled = False
            Me.TextBox频段2频率.Enabled = False
            Me.TextBox频段1密码.Enabled = False
            Me.TextBox频段2密码.Enabled = False
            Me.ComboBox频段号.Enabled = False
            Me.ComboBox频段数.Enabled = False
        Else
            Me.TextBox频段频率1.Enabled = True
            Me.TextBox频段2频率.Enabled = True
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = True
            Me.ComboBox频段号.Enabled = True
            Me.ComboBox频段数.Enabled = True
        End If
    End Sub

    Private Sub ComboBox频段数_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox频段数.SelectedIndexChanged
        ' Choice n fills ComboBox频段号 with 0 to n and selects n; for example, choice 2 gives 0, 1,
        ' 2 with 2 selected, after which ComboBox频段号's own handler may force it back to 0.
        Select Case Me.ComboBox频段数.SelectedIndex
            Case 0
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.SelectedIndex = 0
            Case 1
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.Items.Add(1)
                Me.ComboBox频段号.SelectedIndex = 1
            Case 2
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.Items.Add(1)
                Me.ComboBox频段号.Items.Add(2)
                Me.ComboBox频段号.SelectedIndex = 2
        End Select


    End Sub

    Private Sub ComboBox频段号_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox频段号.SelectedIndexChanged
        ' A nonzero choice survives only when the type combo is on index 0 and the work-mode combo
        ' is on index 1; otherwise it snaps to 0, and the repeated set to 0 raises no further
        ' change.
        If ComboBoxSpread_Type_Mode.SelectedIndex = 0 Then
            If ComboBox工作模式.SelectedIndex = 1 Then


            Else
                Me.ComboBox频段号.SelectedIndex = 0
            End If
        Else
            Me.ComboBox频段号.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Packs a six-digit value into three BCD bytes after a zero byte, with tens in the high nibble
    ''' and ones in the low nibble; 123456 gives 0x00, 0x12, 0x34, 0x56. Values from 0 to 999999 put
    ''' one decimal digit in each nibble.
    ''' </summary>
    Public Sub IntegerToBcd(ByVal add As Integer, ByVal value As Integer)
        Dim i As Integer
        i = value \ 10000
        publicva.Channel_Data_Byte(add + 1) = ((i \ 10) << 4) Or (i Mod 10)
        i = (value Mod 10000) \ 100
        publicva.Channel_Data_Byte(add + 2) = ((i \ 10) << 4) Or (i Mod 10)
        i = (value Mod 10000) Mod 100
        publicva.Channel_Data_Byte(add + 3) = ((i \ 10) << 4) Or (i Mod 10)
        publicva.Channel_Data_Byte(add + 0) = 0
    End Sub

    Private Sub 恢复出厂设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 恢复出厂设置ToolStripMenuItem.Click
        Dim Freq As Double
        Dim a As Integer

        ' Type_Option_Reset runs before the grid is refilled.
        Type_Option_Reset()


        ' The text is converted late-bound to Double, so a non-numeric range box throws here.
        Freq = Me.TextBoxMinFreqRang.Text
        ' The loop runs over CHSUM rows, so the grid needs at least that many rows.
        For a = 0 To CHSUM - 1
            If a < 80 Then
                ' Rows step by 0.0125 from the minimum: "245.00000" gives "245.01250" in row 1 and
                ' "245.98750" in row 79.
                Me.DataGridView1("Column接收频率", a).Value = String.Format("{0:000.00000}", Freq)
                ' The transmit cell copies the formatted receive string, so both columns start
                ' equal.
                Me.DataGridView1("Column发射频率", a).Value = Me.DataGridView1("Column接收频率", a).Value
                Me.DataGridView1("Column亚音频解码", a).Value = Me.Column亚音频解码.Items(0)
                Me.DataGridView1("Column亚音频编码", a).Value = Me.Column亚音频编码.Items(0)
                ' Power and the scan column default to their second list entry; the other columns
                ' take the first.
                Me.DataGridView1("Column发射功率", a).Value = Me.Column发射功率.Items(1)
                Me.DataGridView1("Column宽窄带", a).Value = Me.Column宽窄带.Items(0)
                Me.DataGridView1("Column扫描添加", a).Value = Me.Column扫描添加.Items(1)
                Me.DataGridView1("Column繁忙禁发", a).Value = Me.Column繁忙禁发.Items(0)
                Me.DataGridView1("ColumnDTMF", a).Value = Me.ColumnDTMF.Items(0)
                Me.DataGridView1("Column倒频", a).Value = Me.Column倒频.Items(0)
                Me.DataGridView1("ColumnCompanding", a).Value = Me.ColumnCompanding.Items(0)
                Me.DataGridView1("Column扰频", a).Value = Me.Column扰频.Items(0)
                Me.DataGridView1("ColumnWhisper", a).Value = Me.ColumnWhisper.Items(0)
                Me.DataGridView1("Column静噪模式", a).Value = Me.Column静噪模式.Items(0)
                Me.DataGridView1("ColumnQuickCallID", a).Value = Me.ColumnQuickCallID.Items(0)
                ' Aliases are one-based and three digits wide: row 0 becomes "CH.001".
                Me.DataGridView1("Column信道别名", a).Value = "CH." + String.Format("{0:000}", a + 1)
                Freq = Freq + 0.0125
            Else
                ' Rows from 80 to CHSUM - 1 are blanked.
                Me.DataGridView1("Column接收频率", a).Value = ""
                Me.DataGridView1("Column发射频率", a).Value = ""
                Me.DataGridView1("Column亚音频解码", a).Value = ""
                Me.DataGridView1("Column亚音频编码", a).Value = ""
                Me.DataGridView1("Column发射功率", a).Value = ""
                Me.DataGridView1("Column宽窄带", a).Value = ""
                Me.DataGridView1("Column扫描添加", a).Value = ""
                Me.DataGridView1("Column繁忙禁发", a).Value = ""
                Me.DataGridView1("ColumnDTMF", a).Value = ""
                Me.DataGridView1("Column倒频", a).Value = ""
                Me.DataGridView1("ColumnCompanding", a).Value = ""
                Me.DataGridView1("Column扰频", a).Value = ""
                Me.DataGridView1("ColumnWhisper", a).Value = ""
                Me.DataGridView1("Column静噪模式", a).Value = ""
                Me.DataGridView1("ColumnQuickCallID", a).Value = ""
                Me.DataGridView1("Column信道别名", a).Value = ""
            End If
        Next a

    End Sub


    Private Sub ComboBoxSpread_Type_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpread_Type_Mode.SelectedIndexChanged
        ' Type_Mode is stored before any early exit, so it always follows the combo.
        publicva.Type_Mode = ComboBoxSpread_Type_Mode.SelectedIndex
        If ComboBoxSpread_Type_Mode.SelectedIndex = 0 Then
            Me.TextBox频段频率1.Enabled = True
            Me.TextBox频段2频率.Enabled = True
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = True
            Me.ComboBox频段号.Enabled = True
            Me.ComboBox频段数.Enabled = True
        Else
            ' For non-zero modes, TextBox频段1密码 is the only one of these six controls left enabled.
            Me.TextBox频段频率1.Enabled = False
            Me.TextBox频段2频率.Enabled = False
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = False
            Me.ComboBox频段号.Enabled = False
            Me.ComboBox频段数.Enabled = False
        End If

        ' When F_Type_Mode is False, the enable states and Type_Mode change, but no preset ranges
        ' are loaded.
        If publicva.F_Type_Mode = True Then

        Else
            Exit Sub
        End If

        Select Case ComboBoxSpread_Type_Mode.SelectedIndex
            Case 0
                ' 245.98750 is 245 + 79 × 0.0125, the last of the 80 rows the factory reset fills.
                Me.TextBoxMinFreqRang.Text = "245.00000"
                Me.TextBoxMaxFreqRang.Text = "245.98750"
                ' Setting these two texts raises TextBoxSpread_Brand_1_TextChanged, which
                ' recomputes MaxFreq and MinFreq; after both are set, mode 0 gives 247000000 and
                ' 244000000.
                Me.TextBoxSpread_MinBrand_1.Text = "244.00000"
                Me.TextBoxSpread_MaxBrand_1.Text = "247.00000"
                Me.TextBoxSpread_MinBrand_2.Text = "245.00000"
                Me.TextBoxSpread_MaxBrand_2.Text = "245.98750"
                ' Setting Checked raises CheckBoxChangeSTEPEn_CheckedChanged, which disables
                ' ComboBox步进频率 for this mode and enables it for the others.
                Me.CheckBoxChangeSTEPEn.Checked = False
                Me.TextBox低频率.Text = "244.00000"
                Me.TextBox中频率.Text = "246.00000"
                Me.TextBox高频率.Text = "247.00000"
                ' Only mode 0 refills the grid, and it must come after TextBoxMinFreqRang is set,
                ' because the reset reads that box; modes 1 and up leave the grid rows as they
                ' were.
                Me.恢复出厂设置ToolStripMenuItem_Click(sender, e)

            Case 1
                Me.TextBoxMinFreqRang.Text = "144.00000"
                Me.TextBoxMaxFreqRang.Text = "146.50000"
                Me.TextBoxSpread_MinBrand_1.Text = "136.00000"
                Me.TextBoxSpread_MaxBrand_1.Text = "174.00000"
                Me.TextBoxSpread_MinBrand_2.Text = "144.00000"
                Me.TextBoxSpread_MaxBrand_2.Text = "146.50000"
                Me.CheckBoxChangeSTEPEn.Checked = True
                Me.TextBox低频率.Text = "136.00000"
                Me.TextBox中频率.Text = "155.00000"
                Me.TextBox高频率.Text = "174.00000"
            Case Else
                Me.TextBoxMinFreqRang.Text = "400.00000"
                Me.TextBoxMaxFreqRang.Text = "470.00000"
                Me.TextBoxSpread_MinBrand_1.Text = "400.00000"
                Me.TextBoxSpread_MaxBrand_1.Text = "470.00000"
                Me.TextBoxSpread_MinBrand_2.Text = "400.00000"
                Me.TextBoxSpread_MaxBrand_2.Text = "470.00000"
                Me.CheckBoxChangeSTEPEn.Checked = True
                Me.TextBox低频率.Text = "400.00000"
                Me.TextBox中频率.Text = "435.00000"
                Me.TextBox高频率.Text = "470.00000"
        End Select

    End Sub

    Private Sub CheckBoxChangeSTEPEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxChangeSTEPEn.CheckedChanged
        ' The step combo is usable only while the checkbox is ticked.
        If Me.CheckBoxChangeSTEPEn.Checked = True Then
            Me.ComboBox步进频率.Enabled = True
        Else
            Me.ComboBox步进频率.Enabled = False
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The grid width does not depend on the type mode: both inner cases set it to 1165, giving
        ' a tab control of 1175 and a form of 1205.
        Select Case TabControl1.SelectedIndex
            Case 0
                Select Case Me.ComboBoxSpread_Type_Mode.SelectedIndex
                    Case 0
                        Me.DataGridView1.Width = 1165
                        Me.TabControl1.Width = Me.DataGridView1.Width + 10
                        Me.Width = Me.DataGridView1.Width + 40
                    Case Else
                        Me.DataGridView1.Width = 1165
                        Me.TabControl1.Width = Me.DataGridView1.Width + 10
                        Me.Width = Me.DataGridView1.Width + 40
                End Select

            Case Else
                ' On other tabs the grid keeps its current width, and the tab control and form are
                ' sized from it as on tab 0.
                Me.TabControl1.Width = 1165
                Me.TabControl1.Width = Me.DataGridView1.Width + 10
                Me.Width = Me.DataGridView1.Width + 40
        End Select


    End Sub

    Private Sub ToolStripButton5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseEnter

    End Sub

    Private Sub ToolStripButton5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseLeave

    End Sub


    ''' <summary>
    ''' Fills ten bytes from Add. Add+1 to Add+9 step evenly in eighths from first_ad to end_ad. For
    ''' example, 10 and 50 give 10,10,15,20,25,30,35,40,45,50. Add+0 and Add+9 then get the exact
    ''' end points.
    ''' </summary>
    Public Sub calculate_ad(ByVal Add As UInt32, ByVal first_ad As UInt32, ByVal end_ad As UInt32)
        Dim i As Integer
        ' The two branches keep the UInt32 subtraction non-negative; end_ad - first_ad with end_ad
        ' smaller would overflow.
        If end_ad > first_ad Then
            For i = 0 To 8
                ' The division is floating-point (/), not integer (\); a descending pair such as
                ' 50 and 10 gives 50, 45 … 10.
                publicva.Channel_Data_Byte(Add + 1 + i) = (end_ad - first_ad) * i / 8 + first_ad
            Next
        Else
            For i = 0 To 8
                publicva.Channel_Data_Byte(Add + 1 + i) = first_ad - (first_ad - end_ad) * i / 8
            Next
        End If
        ' The ends are written last, so Add+0 and Add+9 hold first_ad and end_ad exactly.
        publicva.Channel_Data_Byte(Add + 0) = first_ad
        publicva.Channel_Data_Byte(Add + 9) = end_ad
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Only the Delete key calls Channel_CLR; other keys reach the grid as usual.
        If e.KeyCode = Keys.Delete Then
            Channel_CLR()
        End If
    End Sub

    Private Sub ComboBox亚音频解码_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox亚音频解码.SelectedIndexChanged
        ' The mode follows two combos: decode 0 with DTMF 0 gives 0, decode 0 with DTMF set gives
        ' 1, decode set with DTMF 0 gives 2, and both set gives 4.
        If ComboBox亚音频解码.SelectedIndex = 0 Then
            If Me.ComboBoxDTMF.SelectedIndex <> 0 Then
                Me.ComboBox_静噪模式.SelectedIndex = 1
            Else
                Me.ComboBox_静噪模式.SelectedIndex = 0
            End If
        Else
            If Me.ComboBoxDTMF.SelectedIndex <> 0 Then
                ' With both set, a mode already at 3 or above is kept, so a choice of 3 or more
                ' survives.
                If Me.ComboBox_静噪模式.SelectedIndex < 3 Then
                    Me.ComboBox_静噪模式.SelectedIndex = 4
                End If
            Else
                Me.ComboBox_静噪模式.SelectedIndex = 2
            End If
        End If
    End Sub

    Private Sub ComboBoxDTMF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDTMF.SelectedIndexChanged
        ' A DTMF change reuses the same rule, so 静噪模式 always follows both combos.
        ComboBox亚音频解码_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub ComboBox_DTMF信令_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_DTMF信令.SelectedIndexChanged
        ' Any nonzero choice ticks CheckBox发送ANI, and choice 0 clears it.
        If Me.ComboBox_DTMF信令.SelectedIndex <> 0 Then
            Me.CheckBox发送ANI.Checked = True
        Else
            Me.CheckBox发送ANI.Checked = False
        End If
    End Sub

    Private Sub TextBox_开机密码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_开机密码.KeyPress
        ' Digits and backspace only.
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub TextBox_开机密码_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_开机密码.LostFocus
        ' Unlike the band code boxes, anything but six digits empties this box instead of
        ' restoring a default.
        If Me.TextBox_开机密码.Text.Length <> 6 Then
            Me.TextBox_开机密码.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps MaxFreq and MinFreq (Hz) in step with the type's widest band (扩频1上限/扩频1下限), and the
    ''' offset limits at 0 to that band's width.
    ''' </summary>
    Private Sub TextBoxSpread_Brand_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSpread_MaxBrand_1.TextChanged, TextBoxSpread_MinBrand_1.TextChanged
        ' Val reads the leading number and gives 0 for non-numeric text instead of throwing;
        ' rounding after scaling removes float error, so 245.9875 becomes 245987500.
        MaxFreq = Math.Round(Val(TextBoxSpread_MaxBrand_1.Text) * 1000000)
        MinFreq = Math.Round(Val(TextBoxSpread_MinBrand_1.Text) * 1000000)
        SFTMaxFreq = MaxFreq - MinFreq
        SFTMinFreq = 0
    End Sub

End Class

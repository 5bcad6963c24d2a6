' Drives the main form of a radio channel programming tool. On load it sizes the channel,
' signal-table and DTMF grids, applies control defaults through Type_Option_Reset, picks the first
' serial port and applies the saved language. When a cell in the channel grid finishes editing,
' the typed receive or transmit frequency is parsed and snapped by Input_Freq_culi and
' Freq_Change_Value. The shared F_Freq flag then decides whether the row is filled with default
' channel settings or blanked. Function keys can start the write dialog's timer and trigger the
' write buttons.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both shortcuts act only when their option checkbox is ticked and the dialog's Button1 is
    ''' enabled; the timer is started before the click handler is called.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F8 Then
            If CheckBox整机快捷键.Checked Then
                If 写频提示框.Button1.Enabled Then
                    写频提示框.Timer1.Enabled = True
                    Button4_Click(sender, e)
                End If

            End If
        ElseIf e.KeyCode = Keys.ControlKey Then
            '写频的快捷键为CTRL.
            If CheckBox写频快捷键Alt.Checked Then
                If 写频提示框.Button1.Enabled Then
                    写频提示框.Timer1.Enabled = True
                    ToolStripButton4_Click(sender, e)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The order matters: Type_Option_Reset clears all 32 DataGridView3 rows by index, so that
    ''' grid's RowCount must be set first.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.RowCount = CHSUM
        DataGridView2.RowCount = 12
        DataGridView3.RowCount = 32

        ComboBoxSpread_Type_Mode.SelectedIndex = 1
        Type_Option_Reset()

        ' Setting Parent to Nothing detaches these tab pages, so they disappear from the
        ' TabControl.
        TabPage3.Parent = Nothing
        TabPage5.Parent = Nothing
        TabPage6.Parent = Nothing

        Dim i As Integer
        ' Labels the 12 rows 130, 140 … 240 and sets each combo column to its first item.
        For i = 0 To DataGridView2.RowCount - 1
            DataGridView2.Item("Column1_Freq", i).Value = String.Format("{0:000}", 130 + 10 * i)
            DataGridView2.Item("Column1_W_RSSI", i).Value = Column1_W_RSSI.Items(0)
            DataGridView2.Item("Column1_W_NOISE", i).Value = Column1_W_NOISE.Items(0)
            DataGridView2.Item("Column1_N_RSSI", i).Value = Column1_N_RSSI.Items(0)
            DataGridView2.Item("Column1_N_NOISE", i).Value = Column1_N_NOISE.Items(0)
        Next
        GetSerialPortNames()
        ' Assumes GetSerialPortNames left at least one entry; with an empty list, index 0 is out
        ' of range.
        COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        COM_Count = 0
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
        SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        ' If reading the saved language fails, the setting is written instead so that a later read
        ' can find it.
        Try
            ReadLine_Text("语言")
        Catch ex As Exception
            WriteLine_Text("语言")
        End Try
        ' Any other Language value leaves the current UI language unchanged.
        Select Case Language
            Case "zh-CHS"
                ToolStripLabel1_Click(sender, e)
            Case "en"
                ToolStripLabel2_Click(sender, e)
        End Select
        ' Cached so CellEndEdit can recognise the alias column by index.
        CHNameColumnIndex = DataGridView1.Item("Column信道别名", 0).ColumnIndex
        ' The index was set to 1 above, so this branch runs only if something called in between
        ' changes it to 0.
        If ComboBoxSpread_Type_Mode.SelectedIndex = 0 Then
            恢复出厂设置ToolStripMenuItem_Click(sender, e)
            CheckBox扩频_CheckedChanged(sender, e)
        End If
        ' Called directly so the form matches whichever tab is selected at startup.
        TabControl1_SelectedIndexChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Rx_or_Tx_freq is a column name, and the current row is edited. F_Freq tells CellEndEdit
    ''' whether the input was accepted.
    ''' </summary>
    Public Sub Input_Freq_culi(ByVal Rx_or_Tx_freq As String)
        Dim Freq As Double
        Dim RowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        Dim Freq_After As Double
        ' Text that cannot convert to Double clears the cell and marks the input invalid.
        Try
            Freq = CType(DataGridView1.Item(Rx_or_Tx_freq, RowIndex).Value, Double)
        Catch ex As Exception
            MsgBox_Freq()
            F_Freq = False
            DataGridView1.Item(Rx_or_Tx_freq, RowIndex).Value = ""
            Exit Sub
        End Try
        F_Freq = True
        Freq_After = Freq_Change_Value(Freq, MaxFreq, MinFreq)
        ' Zero is Freq_Change_Value's signal for out of range, so the cell is blanked rather than
        ' written as 000.00000.
        If 0 = Freq_After Then
            MsgBox_Freq()
            DataGridView1.Item(Rx_or_Tx_freq, RowIndex).Value = ""
            F_Freq = False
        Else
            ' A valid result is written back in the same three-digit, five-decimal form that
            ' Freq_Change_Value parses.
            DataGridView1.Item(Rx_or_Tx_freq, RowIndex).Value = String.Format("{0:000.00000}", Freq_After)
        End If

    End Sub
    ''' <summary>
    ''' Only "en" and "zh-CHS" show a message; any other Language shows nothing.
    ''' </summary>
    Public Sub MsgBox_Freq()
        Select Case Language
            Case "en"
                MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, [Type])
            Case "zh-CHS"
                MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, [Type])
        End Select

    End Sub
    ''' <summary>
    ''' Works in integer units of 10 Hz, where 5 kHz is 500 and 6.25 kHz is 625. It snaps to the
    ''' nearest multiple of each and keeps the closer one, and on a tie it keeps the 6.25 kHz
    ''' multiple. Example: 145.0130 becomes 14501300. Dividing by 625 gives 23202.08, which rounds
    ''' to 23202 and gives 14501250 (off by 50). Dividing by 500 gives 29002.6, which rounds to
    ''' 29003 and gives 14501500 (off by 200). The result is 145.01250. Out-of-range input returns
    ''' 0.
    ''' </summary>
    Function Freq_Change_Value(ByVal Freq As Double, ByVal MaxFreq_Temp As Double, ByVal MinFreq_Temp As Double)
        Dim str_Freq As String
        Dim int_Freq As Integer
        Dim int5K, int625K As Integer '将百位至十万的数.
        Dim Multiplier As Integer
        Dim FreqAfter_5K, FreqAfter_625K As Integer
        str_Freq = String.Format("{0:000.00000}", Freq)
        ' Drops the decimal point by slicing "145.01250" into "145" and "01250". This assumes the
        ' formatted value has exactly three integer digits.
        int_Freq = CType(str_Freq.Substring(0, 3) & str_Freq.Substring(4, 5), Integer)
        int5K = int_Freq Mod 500
        int625K = int_Freq Mod 625 '将百位至十万的数.
        ' The limits are compared after dividing by 10, so MaxFreq and MinFreq are taken as ten
        ' times the 10 Hz unit.
        If MaxFreq_Temp / 10 >= int_Freq And int_Freq >= MinFreq_Temp / 10 Then
            ' Assigning the Double quotient to an Integer rounds it to the nearest whole number,
            ' with halves going to even. This rounding does the snapping.
            Multiplier = int_Freq / 625 '乘数为商及求余的商
            If int625K > 1250 Then '求明显的余数。
                Multiplier = Multiplier + 1
            End If
            FreqAfter_625K = Multiplier * 625
            Multiplier = int_Freq / 500 '乘数为商及求余的商
            If int5K > 1000 Then '求明显的余数。
                Multiplier = Multiplier + 1
            End If
            FreqAfter_5K = Multiplier * 500
            If Math.Abs(FreqAfter_625K - int_Freq) > Math.Abs(FreqAfter_5K - int_Freq) Then

                int_Freq = FreqAfter_5K
            Else
                int_Freq = FreqAfter_625K
            End If
        Else
            int_Freq = 0
        End If
        ' Converts back from 10 Hz units to the displayed scale, for example 14501250 to 145.0125.
        Return int_Freq / 100000
    End Function

    ''' <summary>
    ''' Called during load and possibly on reset. The indexes assume each combo box was filled with
    ''' enough items beforehand.
    ''' </summary>
    Public Sub Type_Option_Reset()
        ComboBox自动关机.SelectedIndex = 0
        Me.ComboBox静噪等级.SelectedIndex = 5
        Me.ComboBox声控增益.SelectedIndex = 0
        Me.ComboBox超时禁发.SelectedIndex = 1
        Me.ComboBox声控延时.SelectedIndex = 2
        Me.ComboBox优先信道.SelectedIndex = 0
        Me.ComboBox消除尾音.SelectedIndex = 1
        Me.ComboBoxPTTID发射.SelectedIndex = 0
        Me.CheckBox侧音.Checked = True
        Me.CheckBox按键音.Checked = True
        Me.CheckBox省电.Checked = True
        Me.ComboBox紧急呼叫开关.SelectedIndex = 0
        Me.ComboBox扫描模式.SelectedIndex = 1
        Me.CheckBox收音机自动切换.Checked = False
        Me.ComboBox键盘锁.SelectedIndex = 0
        Me.CheckBox显示信道别名.Checked = False
        Me.CheckBox显示PTTID.Checked = True
        Me.CheckBox键锁定.Checked = False
        Me.CheckBox扩频.Checked = True
        Me.ComboBox背光灯.SelectedIndex = 0
        Me.ComboBox工作模式.SelectedIndex = 0
        Me.CheckBox启用收音机.Checked = False
        Me.ComboBoxCall铃.SelectedIndex = 0
        Me.ComboBox发射结束音.SelectedIndex = 0
        Me.ComboBox紧急信道.SelectedIndex = 0

        Me.ComboBox步进频率.SelectedIndex = 3

        Me.CheckBox中功率.Checked = False

        Me.ComboBox预载波时间.SelectedIndex = 0


        Me.ComboBox首位DTMF码延时.SelectedIndex = 1
        Me.ComboBox特殊码延时.SelectedIndex = 1
        Me.ComboBox数码间隔时间.SelectedIndex = 1
        Me.ComboBox数码延时时间.SelectedIndex = 1
        ComboBox_DKey.SelectedIndex = 0
        TextBox_ANI_EndTx.Text = ""
        CheckBox发送ANI.Checked = True
        ComboBox自动复位时间.SelectedIndex = 15


        Me.ComboBox组码.SelectedIndex = 5


        ComboBox_中间代码.SelectedIndex = 15
        ComboBox_DTMF信令.SelectedIndex = 1
        ComboBox_帧解码超时.SelectedIndex = 1
        ComboBox_自动应答.SelectedIndex = 1
        ComboBoxDTMF工作状态.SelectedIndex = 0


        TextBox遥晕.Text = ""
        TextBox遥毙.Text = ""
        TextBox激活.Text = ""
        TextBox_紧急报警码.Text = "09ABCD*#"

        TextBox开机显示2.Text = "CYVEVEX"
        TextBox开机显示1.Text = "TC-275"
        TextBoxPTTID.Text = ""
        TextBox电子串号.Text = ""
        ' Both frequency boxes start at the configured minimum of the range.
        TextBox接收频率.Text = TextBoxMinFreqRang.Text
        TextBox发射频率.Text = TextBoxMinFreqRang.Text


        ComboBox亚音频解码.SelectedIndex = 0
        ComboBox亚音频编码.SelectedIndex = 0
        ComboBox繁忙禁发.SelectedIndex = 0
        ComboBox宽窄带.SelectedIndex = 0
        ComboBox扫描添加.SelectedIndex = 1
        ComboBox发射功率.SelectedIndex = 1
        ComboBox倒频.SelectedIndex = 0
        ComboBoxDTMF.SelectedIndex = 0
        TextBox差频值.Text = "000.00000"
        ComboBox差频方向.SelectedIndex = 0



        ComboBox_Companding.SelectedIndex = 0
        ComboBox_扰频.SelectedIndex = 0
        ComboBox_Whisper.SelectedIndex = 0
        ComboBox_静噪模式.SelectedIndex = 0
        ComboBox_QuickCallID.SelectedIndex = 0
        TextBox_ANIID.Text = ""

        ComboBox背光灯模式.SelectedIndex = 2
        ComboBox频段数.SelectedIndex = 0
        ComboBox频段号.SelectedIndex = 0
        ComboBox_HomeCH.SelectedIndex = 4
        TextBox_开机密码.Text = ""
        Dim i As Integer
        ' The bound of 31 matches the 32 rows set on DataGridView3 in Form1_Load.
        For i = 0 To 31
            DataGridView3.Item("ColumnDTMF码", i).Value = ""
            DataGridView3.Item("Column别名", i).Value = ""
        Next
    End Sub
    ''' <summary>
    ''' Fills the current row with per-channel defaults. Transmit copies receive, so a new channel
    ''' starts as simplex. Scan-add and power take the second list item, and the alias is built from
    ''' the row number, so row 0 becomes "CH.001".
    ''' </summary>
    Public Sub Channel_Reset()
        Dim RowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Item("Column发射频率", RowIndex).Value = DataGridView1.Item("Column接收频率", RowIndex).Value
        DataGridView1.Item("Column亚音频解码", RowIndex).Value = Column亚音频解码.Items(0)
        DataGridView1.Item("Column亚音频编码", RowIndex).Value = Column亚音频编码.Items(0)
        DataGridView1.Item("Column繁忙禁发", RowIndex).Value = Column繁忙禁发.Items(0)
        DataGridView1.Item("Column宽窄带", RowIndex).Value = Column宽窄带.Items(0)
        DataGridView1.Item("Column扫描添加", RowIndex).Value = Column扫描添加.Items(1)
        DataGridView1.Item("Column发射功率", RowIndex).Value = Column发射功率.Items(1)
        DataGridView1.Item("ColumnDTMF", RowIndex).Value = ColumnDTMF.Items(0)
        DataGridView1.Item("Column倒频", RowIndex).Value = Column倒频.Items(0)
        DataGridView1.Item("Column信道别名", RowIndex).Value = "CH." & String.Format("{0:000}", RowIndex + 1)
        DataGridView1.Item("ColumnCompanding", RowIndex).Value = ColumnCompanding.Items(0)
        DataGridView1.Item("Column扰频", RowIndex).Value = Column扰频.Items(0)
        DataGridView1.Item("ColumnWhisper", RowIndex).Value = ColumnWhisper.Items(0)
        DataGridView1.Item("Column静噪模式", RowIndex).Value = Column静噪模式.Items(0)
        DataGridView1.Item("ColumnQuickCallID", RowIndex).Value = ColumnQuickCallID.Items(0)
        DataGridView1.Item("ColumnANIID", RowIndex).Value = "123"
    End Sub
    Public Sub Channel_CLR()
        Dim RowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        Channel_Nop(RowIndex)
    End Sub
    ''' <summary>
    ''' Blanks every listed column of the row Ch_No. An empty receive frequency is what CellEndEdit
    ''' treats as an unused channel.
    ''' </summary>
    Public Sub Channel_Nop(ByVal Ch_No As Integer)
        DataGridView1.Item("Column接收频率", Ch_No).Value = ""
        DataGridView1.Item("Column发射频率", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频解码", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频编码", Ch_No).Value = ""
        DataGridView1.Item("Column繁忙禁发", Ch_No).Value = ""
        DataGridView1.Item("Column宽窄带", Ch_No).Value = ""
        DataGridView1.Item("Column扫描添加", Ch_No).Value = ""
        DataGridView1.Item("Column发射功率", Ch_No).Value = ""
        DataGridView1.Item("Column倒频", Ch_No).Value = ""
        DataGridView1.Item("ColumnDTMF", Ch_No).Value = ""
        DataGridView1.Item("Column信道别名", Ch_No).Value = ""
        DataGridView1.Item("ColumnCompanding", Ch_No).Value = ""
        DataGridView1.Item("Column扰频", Ch_No).Value = ""
        DataGridView1.Item("ColumnWhisper", Ch_No).Value = ""
        DataGridView1.Item("Column静噪模式", Ch_No).Value = ""
        DataGridView1.Item("ColumnQuickCallID", Ch_No).Value = ""
        DataGridView1.Item("ColumnANIID", Ch_No).Value = ""
    End Sub

    ''' <summary>
    ''' Row and column come from CurrentCell, not from e. Clearing the receive frequency wipes the
    ''' whole channel regardless of which column was edited.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim RowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        Dim ColumnIndex As Integer = DataGridView1.CurrentCell.ColumnIndex
        If "" = DataGridView1.Item("Column接收频率", RowIndex).Value Then
            Channel_CLR()
        Else
            Select Case ColumnIndex
                ' The literal indexes 0, 1 and 2 assume the receive, transmit and decode columns
                ' stay first in that order.
                Case 0
                    Input_Freq_culi("Column接收频率")
                    ' A channel that only has a receive frequency gets default settings if that
                    ' frequency was accepted. If it was rejected, the row is cleared.
                    If "" = DataGridView1.Item("Column发射频率", RowIndex).Value Then

                        If F_Freq Then
                            Channel_Reset()
                        Else
                            Channel_CLR()
                        End If
                    End If

                Case 1
                    Input_Freq_culi("Column发射频率")
                Case 2

                    ' When encode is still on its first item, it follows the chosen decode value
                    ' so that both tones match.
                    If Column亚音频编码.Items(0) = DataGridView1.Item("Column亚音频编码", RowIndex).Value Then
                        DataGridView1.Item("Column亚音频编码", RowIndex).Value = DataGridView1.Item("Column亚音频解码", RowIndex).Value
                    End If
                    Get_SqlMode(RowIndex)
                ' The cases are tested in order, so if this column's index equalled 0, 1 or 2, the
                ' earlier case would handle it.
                Case DataGridView1.Item("ColumnDTMF", 0).ColumnIndex
                    Get_SqlMode(RowIndex)
                Case CHNameColumnIndex

                    If "" = DataGridView1.Item("Column信道别名", RowIndex).Value Then
                        DataGridView1.Item("Column信道别名", RowIndex).Value = ""

                    End If

            End Select
        End If
    End Sub

End Class

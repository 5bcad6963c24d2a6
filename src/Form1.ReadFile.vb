' Restores the form's state from a plain text file that holds one value per line in a fixed order.
' ReadLine_Text picks the source from its argument: two reserved names map to files next to the
' executable, and any other value is opened as a path. The language file supplies a single line
' for publicva.Language. Every other file is read from top to bottom, first into the scalar
' controls, then into the rows of DataGridView2, DataGridView3 and DataGridView1. Nothing in the
' file marks which line is which, so the order of reads here is the file format itself, and adding
' or removing one read shifts every later value.
Imports System.IO

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Fills the form's controls from the file named or located by File_Name. Each line arrives as
    ''' a String and is converted by the target it is assigned to: Integer for widths and
    ''' SelectedIndex, Decimal for NumericUpDown.Value, Boolean for Checked. So "True" or "3" is
    ''' expected where those targets sit, and an unconvertible or out-of-range line throws and ends
    ''' the load with the later controls left as they were.
    ''' </summary>
    Public Sub ReadLine_Text(ByVal File_Name As String)
        Dim k, Row As Integer
        ' Reset at the start of each channel row in the DataGridView1 loop, and set to True only
        ' when both frequency cells of that row are empty.
        Dim Empty_Row As Boolean = False
        ' Assigned in exactly one of the three branches below, and closed at each of the two
        ' exits.
        Dim sr As StreamReader

        ' The two reserved names must match exactly and are resolved against
        ' Application.StartupPath. Any other string, such as a full path, goes straight to the
        ' StreamReader constructor.
        If File_Name = "信道表" Then
            sr = File.OpenText(Application.StartupPath + "\信道表") '读入信道预览表
        ElseIf File_Name = "语言" Then
            sr = File.OpenText(Application.StartupPath + "\语言") '语言
        Else
            sr = New StreamReader(File_Name)
        End If
        ' Only the first line of the language file is used. The stream is closed here because the
        ' early exit skips the Close at the end of the method.
        If File_Name = "语言" Then
            publicva.Language = sr.ReadLine
            sr.Close()
            Exit Sub
        End If
        '以下为参数文件
        TabControl1.Width = sr.ReadLine
        ' The first two parameter lines set TabControl1's width and then the form's width, both as
        ' Integer. From here on, each line feeds exactly one control in the order written.
        Me.Width = sr.ReadLine
        TextBox电子串号.Text = sr.ReadLine
        TextBoxMaxFreqRang.Text = sr.ReadLine
        TextBoxMinFreqRang.Text = sr.ReadLine

        ' A NumericUpDown converts the line to Decimal, so a value outside that control's Minimum
        ' to Maximum raises ArgumentOutOfRangeException.
        NumericUpDownSI_CTRL0.Value = sr.ReadLine
        NumericUpDownSI_CTRL1.Value = sr.ReadLine
        NumericUpDownVOC_CTRL.Value = sr.ReadLine
        NumericUpDownAAF_G.Value = sr.ReadLine
        NumericUpDownCOMP_T.Value = sr.ReadLine
        NumericUpDownCOMP_CTRL.Value = sr.ReadLine
        NumericUpDownDAC_FS.Value = sr.ReadLine
        NumericUpDownFNG_TX.Value = sr.ReadLine
        NumericUpDownTX_G.Value = sr.ReadLine
        NumericUpDownFNG_RX.Value = sr.ReadLine
        NumericUpDownTONE_G.Value = sr.ReadLine
        NumericUpDownMOD_G.Value = sr.ReadLine
        NumericUpDownPA_G.Value = sr.ReadLine
        NumericUpDownCOMP_CTRL_TX.Value = sr.ReadLine
        '电压
        TextBox待机低压.Text = sr.ReadLine
        TextBox待机1级.Text = sr.ReadLine
        TextBox待机2级.Text = sr.ReadLine
        TextBox发射低压.Text = sr.ReadLine
        TextBox发射1级.Text = sr.ReadLine
        TextBox发射2级.Text = sr.ReadLine
        TextBox发射最高电压.Text = sr.ReadLine
        '单点频
        TextBox低频率.Text = sr.ReadLine
        TextBox中频率.Text = sr.ReadLine
        TextBox高频率.Text = sr.ReadLine
        TextBox低频率高功率.Text = sr.ReadLine
        TextBox中频率高功率.Text = sr.ReadLine
        TextBox高频率高功率.Text = sr.ReadLine
        TextBox低频率中功率.Text = sr.ReadLine
        TextBox中频率中功率.Text = sr.ReadLine
        TextBox高频率中功率.Text = sr.ReadLine
        TextBox低频率低功率.Text = sr.ReadLine
        TextBox中频率低功率.Text = sr.ReadLine
        TextBox高频率低功率.Text = sr.ReadLine
        ' The high, middle and low frequency boxes were already filled at the start of this group.
        ' These three reads overwrite them, so the later values are the ones kept, while the
        ' earlier lines still count toward the position of everything after them.
        TextBox高频率.Text = sr.ReadLine
        TextBox中频率.Text = sr.ReadLine
        TextBox低频率.Text = sr.ReadLine
        TextBox晶体偏差.Text = sr.ReadLine

        NumericUpDown_WhisperMICGain.Value = sr.ReadLine
        NumericUpDown_pow_gain.Value = sr.ReadLine
        NumericUpDown_pga_gain.Value = sr.ReadLine
        NumericUpDown_gain_tx.Value = sr.ReadLine
        NumericUpDown_voice_gain_tx.Value = sr.ReadLine
        NumericUpDown_40H.Value = sr.ReadLine
        NumericUpDown_voice_gain_rx.Value = sr.ReadLine
        ' Checked takes the line as Boolean, so text such as "True" or "False" is expected here
        ' and in every other check box read.
        CheckBox_41H_14BIT.Checked = sr.ReadLine
        '静噪
        CheckBoxsq_fm_modu_w.Checked = sr.ReadLine
        ' Together with the check box above, this begins twelve _w settings. The same twelve
        ' settings for _n follow in identical order.
        CheckBoxsq_pkdet_w.Checked = sr.ReadLine
        NumericUpDownpkdet_th_h_w.Value = sr.ReadLine
        NumericUpDownpkdet_th_l_w.Value = sr.ReadLine
        NumericUpDownrssi3_th_h_w.Value = sr.ReadLine
        NumericUpDownrssi3_th_l_w.Value = sr.ReadLine
        NumericUpDownnoise2_th_h_w.Value = sr.ReadLine
        NumericUpDownnnoise2_th_l_w.Value = sr.ReadLine
        NumericUpDownmodu_th_h_w.Value = sr.ReadLine
        NumericUpDownwnmodu_th_l_w.Value = sr.ReadLine
        NumericUpDown_w_agc_target_pwr.Value = sr.ReadLine
        NumericUpDown_w_agc_thd.Value = sr.ReadLine
        CheckBoxsq_fm_modu_n.Checked = sr.ReadLine
        CheckBoxsq_pkdet_n.Checked = sr.ReadLine
        NumericUpDownpkdet_th_h_n.Value = sr.ReadLine
        NumericUpDownpkdet_th_l_n.Value = sr.ReadLine
        NumericUpDownrssi3_th_h_n.Value = sr.ReadLine
        NumericUpDownrssi3_th_l_n.Value = sr.ReadLine
        NumericUpDownnoise2_th_h_n.Value = sr.ReadLine
        NumericUpDownnnoise2_th_l_n.Value = sr.ReadLine
        NumericUpDownmodu_th_h_n.Value = sr.ReadLine
        NumericUpDownwnmodu_th_l_n.Value = sr.ReadLine
        NumericUpDown_n_agc_target_pwr.Value = sr.ReadLine
        NumericUpDown_n_agc_thd.Value = sr.ReadLine


        ' Text box assignments keep the line exactly as written with no conversion, so unlike the
        ' numeric reads they cannot fail on content.
        TextBox调试静噪等级1级.Text = sr.ReadLine
        TextBox调试静噪等级9级.Text = sr.ReadLine
        TextBox宽带噪声开启阀值.Text = sr.ReadLine
        TextBox宽带关闭阀值.Text = sr.ReadLine
        TextBox窄带开启阀值.Text = sr.ReadLine
        TextBox窄带关闭阀值.Text = sr.ReadLine

        TextBox调试VOX等级1级.Text = sr.ReadLine
        TextBox调试VOX等级9级.Text = sr.ReadLine
        TextBoxVOX关闭阀值.Text = sr.ReadLine

        TextBox宽频偏.Text = sr.ReadLine
        TextBox宽CTC频偏.Text = sr.ReadLine
        TextBox宽DCS频偏.Text = sr.ReadLine
        TextBox宽DTMF幅度.Text = sr.ReadLine
        TextBox宽1750幅度.Text = sr.ReadLine
        TextBox宽4095MHZ频偏.Text = sr.ReadLine
        TextBox宽4550MHZ频偏.Text = sr.ReadLine

        TextBox窄频偏.Text = sr.ReadLine
        TextBox窄CTC频偏.Text = sr.ReadLine
        TextBox窄DCS频偏.Text = sr.ReadLine
        TextBox窄DTMF幅度.Text = sr.ReadLine
        TextBox窄1750幅度.Text = sr.ReadLine
        TextBox窄4095MHZ频偏.Text = sr.ReadLine
        TextBox窄4550MHZ频偏.Text = sr.ReadLine

        ' Fifteen _W values in five groups of three (正常, 特1, 特2), followed by the matching fifteen
        ' _N values in the same order.
        NumericUpDown_正常_DEV_1_W.Value = sr.ReadLine
        NumericUpDown_特1_DEV_1_W.Value = sr.ReadLine
        NumericUpDown_特2_DEV_1_W.Value = sr.ReadLine
        NumericUpDown_正常_DEV_2_W.Value = sr.ReadLine
        NumericUpDown_特1_DEV_2_W.Value = sr.ReadLine
        NumericUpDown_特2_DEV_2_W.Value = sr.ReadLine
        NumericUpDown_正常_DEV_3_W.Value = sr.ReadLine
        NumericUpDown_特1_DEV_3_W.Value = sr.ReadLine
        NumericUpDown_特2_DEV_3_W.Value = sr.ReadLine
        NumericUpDown_正常_DEV_4_W.Value = sr.ReadLine
        NumericUpDown_特1_DEV_4_W.Value = sr.ReadLine
        NumericUpDown_特2_DEV_4_W.Value = sr.ReadLine
        NumericUpDown_正常_DEV_5_W.Value = sr.ReadLine
        NumericUpDown_特1_DEV_5_W.Value = sr.ReadLine
        NumericUpDown_特2_DEV_5_W.Value = sr.ReadLine

        NumericUpDown_正常_DEV_1_N.Value = sr.ReadLine
        NumericUpDown_特1_DEV_1_N.Value = sr.ReadLine
        NumericUpDown_特2_DEV_1_N.Value = sr.ReadLine
        NumericUpDown_正常_DEV_2_N.Value = sr.ReadLine
        NumericUpDown_特1_DEV_2_N.Value = sr.ReadLine
        NumericUpDown_特2_DEV_2_N.Value = sr.ReadLine
        NumericUpDown_正常_DEV_3_N.Value = sr.ReadLine
        NumericUpDown_特1_DEV_3_N.Value = sr.ReadLine
        NumericUpDown_特2_DEV_3_N.Value = sr.ReadLine
        NumericUpDown_正常_DEV_4_N.Value = sr.ReadLine
        NumericUpDown_特1_DEV_4_N.Value = sr.ReadLine
        NumericUpDown_特2_DEV_4_N.Value = sr.ReadLine
        NumericUpDown_正常_DEV_5_N.Value = sr.ReadLine
        NumericUpDown_特1_DEV_5_N.Value = sr.ReadLine
        NumericUpDown_特2_DEV_5_N.Value = sr.ReadLine

        ' Eight values for the first set, then the same eight in the same order for the _N set.
        NumericUpDown_SQL1_49H_OPEN.Value = sr.ReadLine
        NumericUpDown_SQL9_49H_OPEN.Value = sr.ReadLine
        NumericUpDown_SQL1_49H_SHUT.Value = sr.ReadLine
        NumericUpDown_SQL9_49H_SHUT.Value = sr.ReadLine
        NumericUpDown_SQL1_NOISE_OPEN.Value = sr.ReadLine
        NumericUpDown_SQL9_NOISE_OPEN.Value = sr.ReadLine
        NumericUpDown_SQL1_NOISE_SHUT.Value = sr.ReadLine
        NumericUpDown_SQL9_NOISE_SHUT.Value = sr.ReadLine

        NumericUpDown_SQL1_49H_OPEN_N.Value = sr.ReadLine
        NumericUpDown_SQL9_49H_OPEN_N.Value = sr.ReadLine
        NumericUpDown_SQL1_49H_SHUT_N.Value = sr.ReadLine
        NumericUpDown_SQL9_49H_SHUT_N.Value = sr.ReadLine
        NumericUpDown_SQL1_NOISE_OPEN_N.Value = sr.ReadLine
        NumericUpDown_SQL9_NOISE_OPEN_N.Value = sr.ReadLine
        NumericUpDown_SQL1_NOISE_SHUT_N.Value = sr.ReadLine
        NumericUpDown_SQL9_NOISE_SHUT_N.Value = sr.ReadLine

        '读入信道的多少行
        For k = 0 To DataGridView2.RowCount - 1
            ' Each DataGridView2 row uses five lines: the frequency as text, then four item
            ' indexes. Items.Item converts each line to an integer index, so "2" puts the third
            ' entry of that column's list into the cell, and a missing or out-of-range index
            ' throws. The loop runs over the grid's current RowCount, so a file written for a
            ' different row count shifts every value after this block.
            DataGridView2.Item("Column1_Freq", k).Value = sr.ReadLine()
            DataGridView2.Item("Column1_W_RSSI", k).Value = Column1_W_RSSI.Items.Item(sr.ReadLine())
            DataGridView2.Item("Column1_W_NOISE", k).Value = Column1_W_NOISE.Items.Item(sr.ReadLine())
            DataGridView2.Item("Column1_N_RSSI", k).Value = Column1_N_RSSI.Items.Item(sr.ReadLine())
            DataGridView2.Item("Column1_N_NOISE", k).Value = Column1_N_NOISE.Items.Item(sr.ReadLine())
        Next

        TextBoxSpread_MinBrand_1.Text = sr.ReadLine
        TextBoxSpread_MaxBrand_1.Text = sr.ReadLine
        TextBoxSpread_MinBrand_2.Text = sr.ReadLine
        TextBoxSpread_MaxBrand_2.Text = sr.ReadLine
        CheckBoxChangeSTEPEn.Checked = sr.ReadLine
        CheckBox_FRDispEn.Checked = sr.ReadLine
        CheckBox_ToneChangEn.Checked = sr.ReadLine
        ' SelectedIndex takes the line as Integer. A value of -1 clears the selection, and any
        ' index past the last item throws ArgumentOutOfRangeException.
        ComboBoxSpread_Type_Mode.SelectedIndex = sr.ReadLine
        NumericUpDown_对比度.Value = sr.ReadLine

        TextBoxPTTID.Text = sr.ReadLine
        TextBox_ANI_EndTx.Text = sr.ReadLine
        TextBox_紧急报警码.Text = sr.ReadLine
        TextBox遥晕.Text = sr.ReadLine
        TextBox遥毙.Text = sr.ReadLine
        TextBox激活.Text = sr.ReadLine
        TextBox开机显示2.Text = sr.ReadLine
        TextBox开机显示1.Text = sr.ReadLine
        TextBox频段1密码.Text = sr.ReadLine
        TextBox显示写频密码.Text = sr.ReadLine
        TextBox写频密码.Text = sr.ReadLine
        TextBox_开机密码.Text = sr.ReadLine






        TextBox差频值.Text = sr.ReadLine

        ComboBox预载波时间.SelectedIndex = sr.ReadLine
        ComboBox首位DTMF码延时.SelectedIndex = sr.ReadLine
        ComboBox特殊码延时.SelectedIndex = sr.ReadLine
        ComboBox数码间隔时间.SelectedIndex = sr.ReadLine
        ComboBox数码延时时间.SelectedIndex = sr.ReadLine
        ComboBox_DKey.SelectedIndex = sr.ReadLine
        ComboBoxPTTID发射.SelectedIndex = sr.ReadLine
        CheckBox发送ANI.Checked = sr.ReadLine

        CheckBox侧音.Checked = sr.ReadLine
        ComboBox自动复位时间.SelectedIndex = sr.ReadLine
        ComboBox组码.SelectedIndex = sr.ReadLine
        ComboBox_帧解码超时.SelectedIndex = sr.ReadLine
        ComboBox_中间代码.SelectedIndex = sr.ReadLine
        ComboBox_自动应答.SelectedIndex = sr.ReadLine
        ComboBox_DTMF信令.SelectedIndex = sr.ReadLine

        CheckBox显示PTTID.Checked = sr.ReadLine

        ' DataGridView3 is read column by column: all 32 codes first, then all 32 aliases. Row 0's
        ' alias is therefore the 33rd line of this block.
        For Row = 0 To 31
            DataGridView3.Item("ColumnDTMF码", Row).Value = sr.ReadLine()
        Next
        For Row = 0 To 31
            DataGridView3.Item("Column别名", Row).Value = sr.ReadLine()
        Next

        ComboBox自动关机.SelectedIndex = sr.ReadLine
        ComboBox静噪等级.SelectedIndex = sr.ReadLine
        ComboBox声控增益.SelectedIndex = sr.ReadLine
        ComboBox超时禁发.SelectedIndex = sr.ReadLine
        ComboBox声控延时.SelectedIndex = sr.ReadLine
        ComboBox消除尾音.SelectedIndex = sr.ReadLine

        CheckBox中功率.Checked = sr.ReadLine
        CheckBox按键音.Checked = sr.ReadLine
        CheckBox省电.Checked = sr.ReadLine
        ComboBox紧急呼叫开关.SelectedIndex = sr.ReadLine
        ComboBox扫描模式.SelectedIndex = sr.ReadLine
        CheckBox收音机自动切换.Checked = sr.ReadLine
        ComboBox键盘锁.SelectedIndex = sr.ReadLine
        CheckBox显示信道别名.Checked = sr.ReadLine
        CheckBox键锁定.Checked = sr.ReadLine

        CheckBox扩频.Checked = sr.ReadLine
        ComboBox背光灯.SelectedIndex = sr.ReadLine
        ComboBox工作模式.SelectedIndex = sr.ReadLine
        ComboBoxDTMF工作状态.SelectedIndex = sr.ReadLine
        CheckBox启用收音机.Checked = sr.ReadLine
        ComboBoxCall铃.SelectedIndex = sr.ReadLine
        ComboBox发射结束音.SelectedIndex = sr.ReadLine
        ComboBox步进频率.SelectedIndex = sr.ReadLine
        ComboBox背光灯模式.SelectedIndex = sr.ReadLine

        '快捷键
        ComboBox_HomeCH.SelectedIndex = sr.ReadLine
        ComboBox优先信道.SelectedIndex = sr.ReadLine
        ComboBox紧急信道.SelectedIndex = sr.ReadLine

        TextBox接收频率.Text = sr.ReadLine
        TextBox发射频率.Text = sr.ReadLine
        ' The two tone combo boxes are restored through Text rather than SelectedIndex, so the
        ' line is kept as written instead of being read as an index.
        ComboBox亚音频解码.Text = sr.ReadLine
        ComboBox亚音频编码.Text = sr.ReadLine

        ComboBox繁忙禁发.SelectedIndex = sr.ReadLine
        ComboBox宽窄带.SelectedIndex = sr.ReadLine
        ComboBox_Companding.SelectedIndex = sr.ReadLine
        ComboBox扫描添加.SelectedIndex = sr.ReadLine
        ComboBox发射功率.SelectedIndex = sr.ReadLine
        ComboBox_扰频.SelectedIndex = sr.ReadLine
        ComboBoxDTMF.SelectedIndex = sr.ReadLine
        ComboBox_静噪模式.SelectedIndex = sr.ReadLine
        ComboBox差频方向.SelectedIndex = sr.ReadLine
        ComboBox倒频.SelectedIndex = sr.ReadLine
        ComboBox_Whisper.SelectedIndex = sr.ReadLine
        ComboBox_QuickCallID.SelectedIndex = sr.ReadLine
        TextBox_ANIID.Text = sr.ReadLine
        ' Each of the CHSUM channel records takes 17 lines: the receive and transmit frequencies,
        ' then 15 settings. Both branches below read exactly 15 more lines, so the next record
        ' stays aligned whichever branch runs.
        For k = 0 To CHSUM - 1
            Empty_Row = False
            DataGridView1.Item("Column接收频率", k).Value = sr.ReadLine()
            DataGridView1.Item("Column发射频率", k).Value = sr.ReadLine()
            ' A row counts as empty only when both frequencies are empty strings. One filled
            ' frequency is enough to send the row to the index-mapping branch.
            If DataGridView1.Item("Column接收频率", k).Value = "" Then
                If DataGridView1.Item("Column发射频率", k).Value = "" Then
                    Empty_Row = True
                End If
            End If
            ' In an empty row the 15 setting lines are stored as raw text without any index
            ' lookup, so blank or non-numeric lines there do not throw.
            If Empty_Row = True Then
                DataGridView1.Item("Column亚音频解码", k).Value = sr.ReadLine()
                DataGridView1.Item("Column亚音频编码", k).Value = sr.ReadLine()
                DataGridView1.Item("Column繁忙禁发", k).Value = sr.ReadLine()
                DataGridView1.Item("Column宽窄带", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnCompanding", k).Value = sr.ReadLine()
                DataGridView1.Item("Column扫描添加", k).Value = sr.ReadLine()
                DataGridView1.Item("Column发射功率", k).Value = sr.ReadLine()
                DataGridView1.Item("Column扰频", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnDTMF", k).Value = sr.ReadLine()
                DataGridView1.Item("Column静噪模式", k).Value = sr.ReadLine()
                DataGridView1.Item("Column倒频", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnWhisper", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnQuickCallID", k).Value = sr.ReadLine()
                DataGridView1.Item("Column信道别名", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnANIID", k).Value = sr.ReadLine()
            Else
                ' Tone values are stored as text. If a value is not yet among the column's choices
                ' it is added first, so the cell's value is present in that column's item list.
                DataGridView1.Item("Column亚音频解码", k).Value = sr.ReadLine()
                If Column亚音频解码.Items.Contains(DataGridView1.Item("Column亚音频解码", k).Value) = True Then
                Else
                    Column亚音频解码.Items.Add(DataGridView1.Item("Column亚音频解码", k).Value)
                End If
                DataGridView1.Item("Column亚音频编码", k).Value = sr.ReadLine()
                If Column亚音频编码.Items.Contains(DataGridView1.Item("Column亚音频编码", k).Value) = True Then
                Else
                    Column亚音频编码.Items.Add(DataGridView1.Item("Column亚音频编码", k).Value)
                End If
                ' The remaining combo columns treat the line as an index into the column's items,
                ' as in DataGridView2. For example, "0" selects the first entry.
                DataGridView1.Item("Column繁忙禁发", k).Value = Column繁忙禁发.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column宽窄带", k).Value = Column宽窄带.Items.Item(sr.ReadLine())
                DataGridView1.Item("ColumnCompanding", k).Value = ColumnCompanding.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column扫描添加", k).Value = Column扫描添加.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column发射功率", k).Value = Column发射功率.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column扰频", k).Value = Column扰频.Items.Item(sr.ReadLine())
                DataGridView1.Item("ColumnDTMF", k).Value = ColumnDTMF.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column静噪模式", k).Value = Column静噪模式.Items.Item(sr.ReadLine())
                DataGridView1.Item("Column倒频", k).Value = Column倒频.Items.Item(sr.ReadLine())
                DataGridView1.Item("ColumnWhisper", k).Value = ColumnWhisper.Items.Item(sr.ReadLine())
                DataGridView1.Item("ColumnQuickCallID", k).Value = ColumnQuickCallID.Items.Item(sr.ReadLine())
                ' The alias and ID columns stay as plain text in both branches.
                DataGridView1.Item("Column信道别名", k).Value = sr.ReadLine()
                DataGridView1.Item("ColumnANIID", k).Value = sr.ReadLine()
            End If
        Next
        ' Five check box lines follow the channel records. The stream is closed after the last of
        ' them.
        CheckBox整机快捷键.Checked = sr.ReadLine
        CheckBox写频快捷键Alt.Checked = sr.ReadLine
        CheckBox_Write_Range.Checked = sr.ReadLine
        CheckBox_投产日期.Checked = sr.ReadLine
        CheckBox_出厂日期.Checked = sr.ReadLine
        sr.Close()
    End Sub
End Class

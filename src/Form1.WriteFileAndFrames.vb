' Saves the form's radio settings to a text file with one value per line, and builds the byte
' frames of a serial protocol that reads and writes a device memory image held in
' Channel_Data_Byte. WriteLine_Text serializes controls and grid rows in a fixed order.
' RS232_StartInit opens SerialPort1, resets the session counters, copies the address/length list,
' enables Timer1 and sends a one-byte start command. Tx_ReadDataCOM_Frame, Tx_WriteDataCOM_Frame
' and WriteDataToPC_EEPROM_Byte all act on the list entry selected by
' Rw_EEPROM_Add_Length_ListIndex, so that index must point at the block being transferred before
' each call. Frames share Rs232SendBuffer and end with a Get_XOR checksum, and RS232_Exit disables
' Timer1 and closes the port.
Imports System.IO.Ports
Imports System.Threading
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The line order here is the whole file format, because no field names or counts are stored. A
    ''' loader has to read the lines in exactly this order, and adding, removing or moving one line
    ''' shifts every field after it.
    ''' </summary>
    Public Sub WriteLine_Text(ByVal File_Name As String)
        Dim i As Integer = 0
        Dim MemoryNull As Boolean = False
        Dim myfile As System.IO.StreamWriter
        ' The two fixed names resolve to files in the application folder. Any other value is used
        ' as a path as given. Both CreateText and the StreamWriter constructor overwrite an
        ' existing file.
        If File_Name = "信道表" Then
            myfile = System.IO.File.CreateText(Application.StartupPath + "\信道表")
        ElseIf File_Name = "语言" Then
            myfile = System.IO.File.CreateText(Application.StartupPath + "\语言")
        Else
            myfile = New System.IO.StreamWriter(File_Name)
        End If
        ' The language file holds only the Language value and returns before any form data is
        ' written.
        If File_Name = "语言" Then
            myfile.WriteLine(Language)
            myfile.Close()
            Exit Sub
        End If
        ' Two layout widths come first, ahead of the device calibration fields.
        myfile.WriteLine(TabControl1.Width)
        myfile.WriteLine(Me.Width)
        myfile.WriteLine(TextBox电子串号.Text)
        myfile.WriteLine(TextBoxMaxFreqRang.Text)
        myfile.WriteLine(TextBoxMinFreqRang.Text)
        ' NumericUpDown values are Decimals written with the writer's culture formatting. Later
        ' CheckBox lines write True or False, and ComboBox SelectedIndex lines write -1 when
        ' nothing is selected.
        myfile.WriteLine(NumericUpDownSI_CTRL0.Value)
        myfile.WriteLine(NumericUpDownSI_CTRL1.Value)
        myfile.WriteLine(NumericUpDownVOC_CTRL.Value)
        myfile.WriteLine(NumericUpDownAAF_G.Value)
        myfile.WriteLine(NumericUpDownCOMP_T.Value)
        myfile.WriteLine(NumericUpDownCOMP_CTRL.Value)
        myfile.WriteLine(NumericUpDownDAC_FS.Value)
        myfile.WriteLine(NumericUpDownFNG_TX.Value)
        myfile.WriteLine(NumericUpDownTX_G.Value)
        myfile.WriteLine(NumericUpDownFNG_RX.Value)
        myfile.WriteLine(NumericUpDownTONE_G.Value)
        myfile.WriteLine(NumericUpDownMOD_G.Value)
        myfile.WriteLine(NumericUpDownPA_G.Value)
        myfile.WriteLine(NumericUpDownCOMP_CTRL_TX.Value)

        myfile.WriteLine(TextBox待机低压.Text)
        myfile.WriteLine(TextBox待机1级.Text)
        myfile.WriteLine(TextBox待机2级.Text)
        myfile.WriteLine(TextBox发射低压.Text)
        myfile.WriteLine(TextBox发射1级.Text)
        myfile.WriteLine(TextBox发射2级.Text)
        myfile.WriteLine(TextBox发射最高电压.Text)

        myfile.WriteLine(TextBox低频率.Text)
        myfile.WriteLine(TextBox中频率.Text)
        myfile.WriteLine(TextBox高频率.Text)

        myfile.WriteLine(TextBox低频率高功率.Text)
        myfile.WriteLine(TextBox中频率高功率.Text)
        myfile.WriteLine(TextBox高频率高功率.Text)

        myfile.WriteLine(TextBox低频率中功率.Text)
        myfile.WriteLine(TextBox中频率中功率.Text)
        myfile.WriteLine(TextBox高频率中功率.Text)

        myfile.WriteLine(TextBox低频率低功率.Text)
        myfile.WriteLine(TextBox中频率低功率.Text)
        myfile.WriteLine(TextBox高频率低功率.Text)

        ' The high, middle and low frequency boxes are written a second time here in reverse
        ' order, so each one fills two slots in the file.
        myfile.WriteLine(TextBox高频率.Text)
        myfile.WriteLine(TextBox中频率.Text)
        myfile.WriteLine(TextBox低频率.Text)
        myfile.WriteLine(TextBox晶体偏差.Text)

        myfile.WriteLine(NumericUpDown_WhisperMICGain.Value)
        myfile.WriteLine(NumericUpDown_pow_gain.Value)

        myfile.WriteLine(NumericUpDown_pga_gain.Value)
        myfile.WriteLine(NumericUpDown_gain_tx.Value)

        myfile.WriteLine(NumericUpDown_voice_gain_tx.Value)
        myfile.WriteLine(NumericUpDown_40H.Value)
        myfile.WriteLine(NumericUpDown_voice_gain_rx.Value)

        myfile.WriteLine(CheckBox_41H_14BIT.Checked)

        myfile.WriteLine(CheckBoxsq_fm_modu_w.Checked)
        myfile.WriteLine(CheckBoxsq_pkdet_w.Checked)
        myfile.WriteLine(NumericUpDownpkdet_th_h_w.Value)
        myfile.WriteLine(NumericUpDownpkdet_th_l_w.Value)
        myfile.WriteLine(NumericUpDownrssi3_th_h_w.Value)
        myfile.WriteLine(NumericUpDownrssi3_th_l_w.Value)
        myfile.WriteLine(NumericUpDownnoise2_th_h_w.Value)
        myfile.WriteLine(NumericUpDownnnoise2_th_l_w.Value)
        myfile.WriteLine(NumericUpDownmodu_th_h_w.Value)
        myfile.WriteLine(NumericUpDownwnmodu_th_l_w.Value)
        myfile.WriteLine(NumericUpDown_w_agc_target_pwr.Value)
        myfile.WriteLine(NumericUpDown_w_agc_thd.Value)

        myfile.WriteLine(CheckBoxsq_fm_modu_n.Checked)
        myfile.WriteLine(CheckBoxsq_pkdet_n.Checked)
        myfile.WriteLine(NumericUpDownpkdet_th_h_n.Value)
        myfile.WriteLine(NumericUpDownpkdet_th_l_n.Value)
        myfile.WriteLine(NumericUpDownrssi3_th_h_n.Value)
        myfile.WriteLine(NumericUpDownrssi3_th_l_n.Value)
        myfile.WriteLine(NumericUpDownnoise2_th_h_n.Value)
        myfile.WriteLine(NumericUpDownnnoise2_th_l_n.Value)
        myfile.WriteLine(NumericUpDownmodu_th_h_n.Value)
        myfile.WriteLine(NumericUpDownwnmodu_th_l_n.Value)
        myfile.WriteLine(NumericUpDown_n_agc_target_pwr.Value)
        myfile.WriteLine(NumericUpDown_n_agc_thd.Value)

        myfile.WriteLine(TextBox调试静噪等级1级.Text)
        myfile.WriteLine(TextBox调试静噪等级9级.Text)

        myfile.WriteLine(TextBox宽带噪声开启阀值.Text)
        myfile.WriteLine(TextBox宽带关闭阀值.Text)

        myfile.WriteLine(TextBox窄带开启阀值.Text)
        myfile.WriteLine(TextBox窄带关闭阀值.Text)
        '调试VOX门限调A1-1Selecf  43H 
        myfile.WriteLine(TextBox调试VOX等级1级.Text)
        myfile.WriteLine(TextBox调试VOX等级9级.Text)
        '关闭45H
        myfile.WriteLine(TextBoxVOX关闭阀值.Text)
        '宽窄带设置C3B_MANEMode宽带
        myfile.WriteLine(TextBox宽频偏.Text)
        myfile.WriteLine(TextBox宽CTC频偏.Text)
        myfile.WriteLine(TextBox宽DCS频偏.Text)
        myfile.WriteLine(TextBox宽DTMF幅度.Text)
        myfile.WriteLine(TextBox宽1750幅度.Text)
        myfile.WriteLine(TextBox宽4095MHZ频偏.Text)
        myfile.WriteLine(TextBox宽4550MHZ频偏.Text)
        '宽窄带设置C3B_MANEMode窄带
        myfile.WriteLine(TextBox窄频偏.Text)
        myfile.WriteLine(TextBox窄CTC频偏.Text)
        myfile.WriteLine(TextBox窄DCS频偏.Text)
        myfile.WriteLine(TextBox窄DTMF幅度.Text)
        myfile.WriteLine(TextBox窄1750幅度.Text)
        myfile.WriteLine(TextBox窄4095MHZ频偏.Text)
        myfile.WriteLine(TextBox窄4550MHZ频偏.Text)
        'DEV_B1-B5

        myfile.WriteLine(NumericUpDown_正常_DEV_1_W.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_1_W.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_1_W.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_2_W.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_2_W.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_2_W.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_3_W.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_3_W.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_3_W.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_4_W.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_4_W.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_4_W.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_5_W.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_5_W.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_5_W.Value)


        myfile.WriteLine(NumericUpDown_正常_DEV_1_N.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_1_N.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_1_N.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_2_N.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_2_N.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_2_N.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_3_N.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_3_N.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_3_N.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_4_N.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_4_N.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_4_N.Value)
        myfile.WriteLine(NumericUpDown_正常_DEV_5_N.Value)
        myfile.WriteLine(NumericUpDown_特1_DEV_5_N.Value)
        myfile.WriteLine(NumericUpDown_特2_DEV_5_N.Value)


        'SQL_49H_B10-B17 
        myfile.WriteLine(NumericUpDown_SQL1_49H_OPEN.Value)

        myfile.WriteLine(NumericUpDown_SQL9_49H_OPEN.Value)
        myfile.WriteLine(NumericUpDown_SQL1_49H_SHUT.Value)
        myfile.WriteLine(NumericUpDown_SQL9_49H_SHUT.Value)
        'SQL_50HB20-B23 
        myfile.WriteLine(NumericUpDown_SQL1_NOISE_OPEN.Value)

        myfile.WriteLine(NumericUpDown_SQL9_NOISE_OPEN.Value)
        myfile.WriteLine(NumericUpDown_SQL1_NOISE_SHUT.Value)
        myfile.WriteLine(NumericUpDown_SQL9_NOISE_SHUT.Value)

        myfile.WriteLine(NumericUpDown_SQL1_49H_OPEN_N.Value)

        myfile.WriteLine(NumericUpDown_SQL9_49H_OPEN_N.Value)
        myfile.WriteLine(NumericUpDown_SQL1_49H_SHUT_N.Value)
        myfile.WriteLine(NumericUpDown_SQL9_49H_SHUT_N.Value)
        'SQL_50HB20-B23 
        myfile.WriteLine(NumericUpDown_SQL1_NOISE_OPEN_N.Value)

        myfile.WriteLine(NumericUpDown_SQL9_NOISE_OPEN_N.Value)
        myfile.WriteLine(NumericUpDown_SQL1_NOISE_SHUT_N.Value)
        myfile.WriteLine(NumericUpDown_SQL9_NOISE_SHUT_N.Value)


        ' Each row of DataGridView2 adds five lines: the frequency cell, then the position of each
        ' combo cell's value within its column's Items. IndexOf gives -1 for a value not in the
        ' list. The number of rows is not stored, so the length of this block depends on RowCount
        ' when the file is saved.
        For i = 0 To DataGridView2.RowCount - 1
            myfile.WriteLine(DataGridView2.Item("Column1_Freq", i).Value)

            myfile.WriteLine(Me.Column1_W_RSSI.Items.IndexOf(DataGridView2.Item("Column1_W_RSSI", i).Value))

            myfile.WriteLine(Me.Column1_W_NOISE.Items.IndexOf(DataGridView2.Item("Column1_W_NOISE", i).Value))

            myfile.WriteLine(Me.Column1_N_RSSI.Items.IndexOf(DataGridView2.Item("Column1_N_RSSI", i).Value))
            myfile.WriteLine(Me.Column1_N_NOISE.Items.IndexOf(DataGridView2.Item("Column1_N_NOISE", i).Value))
        Next
        myfile.WriteLine(TextBoxSpread_MinBrand_1.Text)
        myfile.WriteLine(TextBoxSpread_MaxBrand_1.Text)
        myfile.WriteLine(TextBoxSpread_MinBrand_2.Text)
        myfile.WriteLine(TextBoxSpread_MaxBrand_2.Text)
        myfile.WriteLine(CheckBoxChangeSTEPEn.Checked)
        myfile.WriteLine(CheckBox_FRDispEn.Checked)
        myfile.WriteLine(CheckBox_ToneChangEn.Checked)
        ' The spread type is saved as a list position, not as text, so reordering that ComboBox's
        ' items changes the meaning of files already saved.
        myfile.WriteLine(ComboBoxSpread_Type_Mode.SelectedIndex)
        '对比度
        myfile.WriteLine(NumericUpDown_对比度.Value)
        '写PTTID

        myfile.WriteLine(TextBoxPTTID.Text)

        '写遥晕遥毙ANI
        myfile.WriteLine(TextBox_ANI_EndTx.Text)
        '紧急报警码
        myfile.WriteLine(TextBox_紧急报警码.Text)
        myfile.WriteLine(TextBox遥晕.Text)
        myfile.WriteLine(TextBox遥毙.Text)
        myfile.WriteLine(TextBox激活.Text)

        myfile.WriteLine(TextBox开机显示2.Text)
        myfile.WriteLine(TextBox开机显示1.Text)

        '频段-密码写频参数
        myfile.WriteLine(TextBox频段1密码.Text)
        myfile.WriteLine(TextBox显示写频密码.Text)
        myfile.WriteLine(TextBox写频密码.Text)
        myfile.WriteLine(TextBox_开机密码.Text)
        '差频值

        myfile.WriteLine(TextBox差频值.Text)
        '预载波时间
        myfile.WriteLine(ComboBox预载波时间.SelectedIndex)
        '首位DTMF码延时

        myfile.WriteLine(ComboBox首位DTMF码延时.SelectedIndex)
        '特殊码延时
        myfile.WriteLine(ComboBox特殊码延时.SelectedIndex)
        '数码间隔时间
        myfile.WriteLine(ComboBox数码间隔时间.SelectedIndex)
        myfile.WriteLine(ComboBox数码延时时间.SelectedIndex)
        myfile.WriteLine(ComboBox_DKey.SelectedIndex)
        myfile.WriteLine(ComboBoxPTTID发射.SelectedIndex)

        myfile.WriteLine(CheckBox发送ANI.Checked)
        myfile.WriteLine(CheckBox侧音.Checked)

        myfile.WriteLine(ComboBox自动复位时间.SelectedIndex)
        myfile.WriteLine(ComboBox组码.SelectedIndex)
        myfile.WriteLine(ComboBox_帧解码超时.SelectedIndex)
        myfile.WriteLine(ComboBox_中间代码.SelectedIndex)
        myfile.WriteLine(ComboBox_自动应答.SelectedIndex)
        myfile.WriteLine(ComboBox_DTMF信令.SelectedIndex)
        myfile.WriteLine(CheckBox显示PTTID.Checked)
        'DTMF存储码自定义
        For i = 0 To 31
            ' Exactly 32 rows are read, all codes first and then all aliases, so DataGridView3
            ' must have at least 32 rows or Item throws.
            myfile.WriteLine(DataGridView3.Item("ColumnDTMF码", i).Value)
        Next
        For i = 0 To 31
            myfile.WriteLine(DataGridView3.Item("Column别名", i).Value)
        Next
        ''功能设置
        '自动关机
        myfile.WriteLine(ComboBox自动关机.SelectedIndex)
        '静噪等级
        myfile.WriteLine(ComboBox静噪等级.SelectedIndex)
        '声控增益
        myfile.WriteLine(ComboBox声控增益.SelectedIndex)
        '超时禁发
        myfile.WriteLine(ComboBox超时禁发.SelectedIndex)
        '声控延时
        myfile.WriteLine(ComboBox声控延时.SelectedIndex)
        '消除尾音

        myfile.WriteLine(ComboBox消除尾音.SelectedIndex)
        '中功率
        myfile.WriteLine(CheckBox中功率.Checked)
        '按键音
        myfile.WriteLine(CheckBox按键音.Checked)
        '省电
        myfile.WriteLine(CheckBox省电.Checked)
        '紧急呼叫开关
        myfile.WriteLine(ComboBox紧急呼叫开关.SelectedIndex)
        '扫描模式
        myfile.WriteLine(ComboBox扫描模式.SelectedIndex)
        '收音机自动切换
        myfile.WriteLine(CheckBox收音机自动切换.Checked)
        '键盘锁
        myfile.WriteLine(ComboBox键盘锁.SelectedIndex)
        '显示信道别名
        myfile.WriteLine(CheckBox显示信道别名.Checked)
        '键盘锁定
        myfile.WriteLine(CheckBox键锁定.Checked)
        '扩频
        myfile.WriteLine(CheckBox扩频.Checked)
        '背光灯
        myfile.WriteLine(ComboBox背光灯.SelectedIndex)
        '工作模式
        myfile.WriteLine(ComboBox工作模式.SelectedIndex)
        'DTMF工作状态
        myfile.WriteLine(ComboBoxDTMF工作状态.SelectedIndex)
        '收音机工作状态
        myfile.WriteLine(CheckBox启用收音机.Checked)
        'Call铃
        myfile.WriteLine(ComboBoxCall铃.SelectedIndex)

        '发射结束音

        myfile.WriteLine(ComboBox发射结束音.SelectedIndex)
        '步进频率
        myfile.WriteLine(ComboBox步进频率.SelectedIndex)
        '背光灯模式
        myfile.WriteLine(ComboBox背光灯模式.SelectedIndex)
        '开机信道
        myfile.WriteLine(ComboBox_HomeCH.SelectedIndex)
        '优先信道
        myfile.WriteLine(ComboBox优先信道.SelectedIndex)
        '紧急信道
        myfile.WriteLine(ComboBox紧急信道.SelectedIndex)
        '频率范围设置
        myfile.WriteLine(TextBox接收频率.Text)
        myfile.WriteLine(TextBox发射频率.Text)
        ' The tone combos are saved by their Text rather than by SelectedIndex, so a typed or
        ' displayed string is kept as is.
        myfile.WriteLine(ComboBox亚音频解码.Text)
        myfile.WriteLine(ComboBox亚音频编码.Text)
        '信道表 
        myfile.WriteLine(ComboBox繁忙禁发.SelectedIndex)
        myfile.WriteLine(ComboBox宽窄带.SelectedIndex)
        myfile.WriteLine(ComboBox_Companding.SelectedIndex)
        myfile.WriteLine(ComboBox扫描添加.SelectedIndex)
        myfile.WriteLine(ComboBox发射功率.SelectedIndex)
        '扰码
        myfile.WriteLine(ComboBox_扰频.SelectedIndex)
        myfile.WriteLine(ComboBoxDTMF.SelectedIndex)
        myfile.WriteLine(ComboBox_静噪模式.SelectedIndex)

        myfile.WriteLine(ComboBox差频方向.SelectedIndex)
        myfile.WriteLine(ComboBox倒频.SelectedIndex)
        myfile.WriteLine(ComboBox_Whisper.SelectedIndex)
        myfile.WriteLine(ComboBox_QuickCallID.SelectedIndex)
        myfile.WriteLine(TextBox_ANIID.Text)

        ' Each of the CHSUM channels takes exactly 17 lines, whether it is empty or not. This
        ' keeps a fixed stride, so channel k starts 17*k lines after the first channel. For
        ' example, channel 3 starts 51 lines in.
        For i = 0 To CHSUM - 1
            MemoryNull = False
            ' A channel counts as empty only when both the receive and transmit cells compare
            ' equal to an empty string. A row with only one frequency set is written in full.
            If "" = DataGridView1.Item("Column接收频率", i).Value Then
                If "" = DataGridView1.Item("Column发射频率", i).Value Then
                    MemoryNull = True
                End If
            End If
            If MemoryNull = True Then

                ' Seventeen blank lines match the 17 fields written in the Else branch.
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
                myfile.WriteLine("")
            Else
                myfile.WriteLine(DataGridView1.Item("Column接收频率", i).Value)
                myfile.WriteLine(DataGridView1.Item("Column发射频率", i).Value)
                myfile.WriteLine(DataGridView1.Item("Column亚音频解码", i).Value)
                myfile.WriteLine(DataGridView1.Item("Column亚音频编码", i).Value)
                ' Combo columns are stored as the item position of the cell value, so a loader
                ' must use the same Items order to turn them back into values.
                myfile.WriteLine(Me.Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", i).Value))
                myfile.WriteLine(Me.Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", i).Value))
                myfile.WriteLine(Me.ColumnCompanding.Items.IndexOf(DataGridView1.Item("ColumnCompanding", i).Value))
                myfile.WriteLine(Me.Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", i).Value))
                myfile.WriteLine(Me.Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", i).Value))
                myfile.WriteLine(Me.Column扰频.Items.IndexOf(DataGridView1.Item("Column扰频", i).Value))
                myfile.WriteLine(Me.ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", i).Value))
                myfile.WriteLine(Me.Column静噪模式.Items.IndexOf(DataGridView1.Item("Column静噪模式", i).Value))

                myfile.WriteLine(Me.Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", i).Value))
                myfile.WriteLine(Me.ColumnWhisper.Items.IndexOf(DataGridView1.Item("ColumnWhisper", i).Value))
                myfile.WriteLine(Me.ColumnQuickCallID.Items.IndexOf(DataGridView1.Item("ColumnQuickCallID", i).Value))

                ' Unlike the neighbouring lines this calls ToString, so the alias cell must hold a
                ' value for every channel that is not empty.
                myfile.WriteLine(DataGridView1.Item("Column信道别名", i).Value.ToString)
                myfile.WriteLine(DataGridView1.Item("ColumnANIID", i).Value)
            End If

        Next
        ' These global flags follow all channel blocks, so where they sit in the file depends on
        ' CHSUM.
        myfile.WriteLine(CheckBox整机快捷键.Checked)
        myfile.WriteLine(CheckBox写频快捷键Alt.Checked)

        myfile.WriteLine(CheckBox_Write_Range.Checked)
        myfile.WriteLine(CheckBox_投产日期.Checked)
        myfile.WriteLine(CheckBox_出厂日期.Checked)

        ' Closing flushes the buffered text. Nothing reaches the file for certain until this line
        ' runs.
        myfile.Close()
    End Sub
    ''' <summary>
    ''' Returns False without touching session state if the port is already open or if Open throws.
    ''' Either way it shows a message in the language chosen by Language, and for any other Language
    ''' value it shows nothing. A new session therefore needs RS232_Exit, or an otherwise closed
    ''' port, first.
    ''' </summary>
    Public Function RS232_StartInit(ByVal ComStr As String, ByVal AddressList(,) As UInt32) As Boolean
        Dim i As UInt32
        Try
            If Not SerialPort1.IsOpen Then
                SerialPort1.Open()
            Else
                If Language = "en" Then
                    MsgBox("Can not open serial port, check whether the port is occupied by other programs!!!", MsgBoxStyle.Exclamation, [Type])
                ElseIf Language = "zh-CHS" Then
                    MsgBox("无法打开串口,请检查端口是否被其它程序占用!!!", MsgBoxStyle.Exclamation, [Type])
                End If
                Return (False)
            End If
        Catch ex As Exception
            If Language = "en" Then
                MsgBox("Can not open serial port, check whether the port is occupied by other programs!!!", MsgBoxStyle.Exclamation, [Type])
            ElseIf Language = "zh-CHS" Then
                MsgBox("无法打开串口,请检查端口是否被其它程序占用!!!", MsgBoxStyle.Exclamation, [Type])
            End If
            Return (False)
        End Try
        ' The shared counters are reset only after the port opened, so a failed attempt leaves the
        ' previous values alone.
        F_RS232_End = False
        RS232Time = 30
        MSCommReconnectionCount = 0
        COM_Count = 0
        RS232State = 0
        ' ComStr is only stored in MscommCom here. SerialPort1 keeps whatever port settings it
        ' already had.
        MscommCom = ComStr
        Rs232Received_JS = 1
        Rs232ReceivedBuffer_Index = 0
        Rw_EEPROM_Add_Length_ListIndex = 0
        ' AddressList is an N×2 table: column 0 is a start address and column 1 a byte count.
        ' UBound returns the last row index, so three rows give 2 and ListSum becomes 3. The
        ' target list must have at least that many rows.
        Rw_EEPROM_Add_Length_ListSum = UBound(AddressList) + 1
        For i = 0 To UBound(AddressList)
            Rw_EEPROM_Add_Length_List(i, 0) = AddressList(i, 0)
            Rw_EEPROM_Add_Length_List(i, 1) = AddressList(i, 1)
        Next
        ' Timer1 is enabled before Get_Password runs and before the start byte goes out.
        Timer1.Enabled = True
        Get_Password()
        UART_Send_COM_START()
        Return True

    End Function
    Public Sub UART_Send_COM_START()
        ' DiscardNull makes SerialPort drop received 0x00 bytes.
        SerialPort1.DiscardNull = True
        ' The start command is a single byte with no address, length or checksum.
        Rs232SendBuffer(0) = C_UART_COM_START
        SerialPort1.Write(Rs232SendBuffer, 0, 1)
    End Sub
    Public Sub RS232_Exit()
        ' The timer is disabled and F_RS232_End set before the port closes.
        Timer1.Enabled = False
        F_RS232_End = True
        RS232Time = 0
        ChangeCOM_CNT = 0
        Rs232Received_JS = 1
        SerialPort1.DiscardNull = True
        If SerialPort1.IsOpen Then
            ' The 500 ms pause and DoEvents let pending UI messages run before Close. Checking
            ' IsOpen lets this method run more than once.
            System.Threading.Thread.Sleep(500)
            Application.DoEvents()
            SerialPort1.Close()
        End If
    End Sub
    ''' <summary>
    ''' XORs bytes 0 through Index-1, and an Index of 0 gives 0. For example, 0x52, 0x01, 0x20, 0x10
    ''' gives 0x53, then 0x73, then 0x63. No return type is declared, so the Byte comes back as
    ''' Object and is converted where it is assigned.
    ''' </summary>
    Public Function Get_XOR(ByVal DataBuf() As Byte, ByVal Index As Integer)
        Dim BCC As Byte = 0
        Dim i As Integer
        For i = 0 To Index - 1
            BCC = BCC Xor (DataBuf(i))
        Next
        Return BCC
    End Function
    Public Sub RS232_SendCom(ByVal CloseCom As Byte)
        ' Bytes 1 and 2 are not set here, so they keep whatever the previous frame left. They are
        ' still covered by the checksum over bytes 0 to 4.
        Rs232SendBuffer(0) = C_UART_COM_CLOSE

        Rs232SendBuffer(3) = 1
        Rs232SendBuffer(4) = CloseCom
        Rs232SendBuffer(5) = Get_XOR(Rs232SendBuffer, 5)
        SerialPort1.Write(Rs232SendBuffer, 0, 6)
    End Sub
    ''' <summary>
    ''' Frame layout: command byte, address high and low bytes, length, payload, checksum. Address
    ''' 288 gives 288\256 = 1 and 288 Mod 256 = 32, so bytes 0x01 and 0x20 are sent.
    ''' </summary>
    Public Sub Tx_WriteDataCOM_Frame()
        'TX: {0x55,0xAA,0x00,0xa6,0x00,0x20,0x01,0xb0,0xf5}
        '[D0] [D1 D2] LEN[D3] [D4..] BCC

        Rs232SendBuffer(0) = C_UART_COM_WRITEDATA '写数据为0x55,读数据为0x52,关闭串口0x53
        Rs232SendBuffer(1) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) \ 256
        Rs232SendBuffer(2) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) Mod 256
        ' The length is stored in one buffer byte, so a list entry's length must fit in 0 to 255.
        ' Rs232SendBuffer must hold LEN+5 bytes.
        Rs232SendBuffer(3) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 1)
        For m As UInt32 = 0 To Rs232SendBuffer(3) - 1
            ' The payload is taken from Channel_Data_Byte starting at the entry's address, so the
            ' memory image must cover address plus length.
            Rs232SendBuffer(m + 4) = Channel_Data_Byte(Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) + m)
        Next
        ' The checksum covers indexes 0 to LEN+3 and is stored at LEN+4. With LEN 32 it sits at
        ' index 36, and 37 bytes are written.
        Rs232SendBuffer(Rs232SendBuffer(3) + 4) = Get_XOR(Rs232SendBuffer, Rs232SendBuffer(3) + 4)  'Rs232SendBuffer(3)+4 = LEN

        SerialPort1.Write(Rs232SendBuffer, 0, Rs232SendBuffer(3) + 4 + 1)
        ' Rs232Received_JS is set back to 1 after each frame, the same value StartInit and Exit
        ' use.
        Rs232Received_JS = 1
    End Sub
    Public Sub WriteDataToPC_EEPROM_Byte()
        ' Uses the length byte of the received frame, not the requested length, and copies from
        ' index 4 onward. Rw_EEPROM_Add_Length_ListIndex must still point at the entry this reply
        ' answers, or the bytes land at another entry's address.
        For L As UInt32 = 0 To Rs232ReceivedBuffer(3) - 1
            Channel_Data_Byte(Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) + L) = Rs232ReceivedBuffer(4 + L)
        Next
    End Sub
    ''' <summary>
    ''' A read request is five bytes with no payload: command, address high, address low, length,
    ''' and the XOR of the first four. The reply's data is then copied in by
    ''' WriteDataToPC_EEPROM_Byte.
    ''' </summary>
    Public Sub Tx_ReadDataCOM_Frame()
        'RX: 0x52 ADDH ADDL LEN BCC
        'TX: {0x52,0xAB,0x00,0x20,0x24}
        'Rw_EEPROM_Add_Length_List(begin,length)

        Rs232SendBuffer(0) = C_UART_COM_READDATA '写数据为0x55,读数据为0x52,关闭串口0x53
        Rs232SendBuffer(1) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) \ 256
        Rs232SendBuffer(2) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) Mod 256
        Rs232SendBuffer(3) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 1)
        ' The checksum covers only the four header bytes, so it is placed at index 4.
        Rs232SendBuffer(4) = Get_XOR(Rs232SendBuffer, 4)
        SerialPort1.Write(Rs232SendBuffer, 0, 5)
        Rs232Received_JS = 1
    End Sub


End Class

' Copies the radio memory image held in the shared Channel_Data_Byte array onto the form's
' controls, in one of three modes. Each field is found at a fixed address. Multi-byte numbers are
' stored high byte first, and packed flag bytes are split with the Bit masks and shifts.
' Frequencies, tone codes, DTMF strings and channel status are decoded by Channel_Freq,
' CTCSS_DCS_Freq, SFT_Freq, ReadDTMFCode and CHStatus_Read. F_ReadPassword and F_Debugging choose
' which block runs, so they and the array must be set before the call. Option Strict Off lets
' bytes and integers go straight into Text, Value, Checked and SelectedIndex through implicit
' conversion, and any nonzero value becomes True.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Text

Partial Public Class Form1
	Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Decodes the memory image in Channel_Data_Byte into the form, in one of three modes.
    ''' F_ReadPassword shows only the password and returns at once. F_Debugging shows the
    ''' calibration tables. Any other state shows user settings and the channel table.
    ''' </summary>
    Public Sub Channel_Data_Read()
        Dim i As Integer
        Dim j, X, Y As Integer
        Dim Strings As String
        X = 0
        Y = 0
        ' Eight-byte scratch buffer. The password path fills three of its bytes and the
        ' serial-number path fills all eight, but GetChars always decodes the whole buffer.
        Dim Channel16Byte(7) As Byte
        Dim Temp1 As String
        Dim Temp2 As Integer
        ' In password-only mode, three bytes are read from C_PasswordAddress and the sub returns
        ' before any other control is touched.
        If F_ReadPassword Then
            Y = C_PasswordAddress
            For j = 0 To 2
                Channel16Byte(j) = Channel_Data_Byte(j + Y)
            Next
            ' The five unfilled buffer bytes are still zero from the declaration, and because the
            ' whole array is decoded they become part of the resulting text.
            TextBox显示写频密码.Text = New String(Encoding.Default.GetChars(Channel16Byte))
            Exit Sub
        End If
        '----------------------调试0-253行----------------------------2014-10-20
        If F_Debugging Then

            ' Calibration view: reads factory registers and tables, and also fills the same three
            ' date labels as the normal branch. Y is reassigned several times in a row here and
            ' further down. Only the value in force at the next read matters, so this date text
            ' comes from &H20.
            Y = 0
            Y = &H10 '出厂日期
            Y = &H20
            ' Sixteen bytes are decoded with the system default encoding and trailing spaces are
            ' trimmed. Characters 0-3, 4-5 and 6-7 are joined by dashes and characters 8-15 follow
            ' a space, so ABCDEFGHIJKLMNOP shows as ABCD-EF-GH IJKLMNOP. Substring throws if fewer
            ' than 16 characters remain after RTrim.
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_投产日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))
            Y = &H30 '收发频段范围
            Y = &H80

            ' Channel_Freq decodes the four bytes at its address. The upper limit is read from
            ' &H80 and the lower limit from &H84.
            TextBoxMaxFreqRang.Text = Channel_Freq(Y)
            TextBoxMinFreqRang.Text = Channel_Freq(Y + 4)

            Y = &H90
            ' Register block at &H90-&H9C. Whole bytes go straight to the controls, while packed
            ' fields are masked and then shifted down so that they start at bit zero. For example,
            ' if the masks pick out the top three bits, a byte of &HA0 gives 5 for VOC_CTRL.
            ' NumericUpDown.Value throws if the result lies outside the control's Minimum to
            ' Maximum range.
            NumericUpDownSI_CTRL0.Value = Channel_Data_Byte(Y + 0)
            NumericUpDownSI_CTRL1.Value = Channel_Data_Byte(Y + 1)
            NumericUpDownVOC_CTRL.Value = ((Channel_Data_Byte(Y + 2) And (Bit7 Or Bit6 Or Bit5)) >> 5)

            ' A field held in the low bits of a byte needs a mask but no shift.
            NumericUpDownAAF_G.Value = (Channel_Data_Byte(Y + 2) And (Bit2 Or Bit1 Or Bit0))
            NumericUpDownCOMP_T.Value = ((Channel_Data_Byte(Y + 3) And (Bit7 Or Bit6 Or Bit5 Or Bit4)) >> 4)

            NumericUpDownCOMP_CTRL.Value = Channel_Data_Byte(Y + 4)

            NumericUpDownDAC_FS.Value = ((Channel_Data_Byte(Y + 5) And (Bit7 Or Bit6)) >> 6)

            NumericUpDownFNG_TX.Value = Channel_Data_Byte(Y + 6)

            ' The Bit3-Bit1 field is shifted right by one so that its lowest bit lands on bit 0.
            NumericUpDownTX_G.Value = ((Channel_Data_Byte(Y + 7) And (Bit3 Or Bit2 Or Bit1)) >> 1)

            NumericUpDownFNG_RX.Value = (Channel_Data_Byte(Y + 8))

            NumericUpDownTONE_G.Value = (Channel_Data_Byte(Y + 9))

            NumericUpDownMOD_G.Value = (Channel_Data_Byte(Y + 10))

            NumericUpDownPA_G.Value = (Channel_Data_Byte(Y + 11) And (Bit0 Or Bit1))

            NumericUpDownCOMP_CTRL_TX.Value = (Channel_Data_Byte(Y + 12))

            Y = &HB0
            ' Each level is a 16-bit value from two bytes, high byte first: bytes &H03 and &H20
            ' give 3*256+32 = 800. Option Strict Off converts the integer to text on assignment.
            TextBox待机低压.Text = Channel_Data_Byte(Y + 0) * 256 + Channel_Data_Byte(Y + 1)
            TextBox待机1级.Text = Channel_Data_Byte(Y + 2) * 256 + Channel_Data_Byte(Y + 3)
            TextBox待机2级.Text = Channel_Data_Byte(Y + 4) * 256 + Channel_Data_Byte(Y + 5)
            TextBox发射低压.Text = Channel_Data_Byte(Y + 6) * 256 + Channel_Data_Byte(Y + 7)
            TextBox发射1级.Text = Channel_Data_Byte(Y + 8) * 256 + Channel_Data_Byte(Y + 9)
            TextBox发射2级.Text = Channel_Data_Byte(Y + 10) * 256 + Channel_Data_Byte(Y + 11)
            TextBox发射最高电压.Text = Channel_Data_Byte(Y + 12) * 256 + Channel_Data_Byte(Y + 13)

            Y = &HC0
            Y = &H220
            Y = &H240
            Y = &H260
            ' Three 16-bit frequencies at &H260-&H265 come first, then nine single-byte power
            ' values. High power is at &H266-&H268, middle at &H269-&H26B and low at &H26C-&H26E,
            ' each group in low, middle, high frequency order.
            TextBox低频率.Text = Channel_Data_Byte(Y + 0) * 256 + Channel_Data_Byte(Y + 1)
            TextBox中频率.Text = Channel_Data_Byte(Y + 2) * 256 + Channel_Data_Byte(Y + 3)
            TextBox高频率.Text = Channel_Data_Byte(Y + 4) * 256 + Channel_Data_Byte(Y + 5)
            TextBox低频率高功率.Text = Channel_Data_Byte(Y + 6)
            TextBox中频率高功率.Text = Channel_Data_Byte(Y + 7)
            TextBox高频率高功率.Text = Channel_Data_Byte(Y + 8)

            Y = &H269
            TextBox低频率中功率.Text = Channel_Data_Byte(Y + 0)
            TextBox中频率中功率.Text = Channel_Data_Byte(Y + 1)
            TextBox高频率中功率.Text = Channel_Data_Byte(Y + 2)

            Y = &H26C
            TextBox低频率低功率.Text = Channel_Data_Byte(Y + 0)
            TextBox中频率低功率.Text = Channel_Data_Byte(Y + 1)
            TextBox高频率低功率.Text = Channel_Data_Byte(Y + 2)

            Y = &H270
            TextBox晶体偏差.Text = Channel_Data_Byte(Y)

            Y = &H271
            NumericUpDown_WhisperMICGain.Value = Channel_Data_Byte(Y)

            Y = &H280

            ' Registers at &H280 are read one byte past their offset, high byte first, so Temp2 is
            ' built from bytes &H28D and &H28E. pow_gain keeps bits 11-14 through a shift of 11
            ' and a mask of 15. With Temp2 = &H5AC0 the shifts give &H16B and 11, so pow_gain is
            ' 11, and pga_gain is also 11 if the Bit4-Bit0 mask covers the low five bits.
            Temp2 = Channel_Data_Byte(Y + 8 + 4 + 1)
            Temp2 = Temp2 << 8
            Temp2 = Temp2 Or Channel_Data_Byte(Y + 8 + 4 + 1 + 1)
            NumericUpDown_pga_gain.Value = (Temp2 >> 6) And (Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            NumericUpDown_pow_gain.Value = ((Temp2 >> 11) And 15)


            ' The mask 255 keeps only the low byte, so this value equals the byte at &H2A2 alone.
            Temp2 = Channel_Data_Byte(Y + 0 + 32 + 1)
            Temp2 = Temp2 << 8
            Temp2 = Temp2 Or Channel_Data_Byte(Y + 0 + 32 + 1 + 1)
            NumericUpDown_40H.Value = (Temp2 And 255)

            ' Bytes &H2A5 and &H2A6 pack three fields. Bit 14 (&H4000) drives the check box, the
            ' low seven bits give the transmit voice gain and bits 7-13 give the receive gain. For
            ' &H4183 the box is checked and, if the Bit6-Bit0 mask is 127, both gains are 3.
            Temp2 = Channel_Data_Byte(Y + 4 + 32 + 1)
            Temp2 = Temp2 << 8
            Temp2 = Temp2 Or Channel_Data_Byte(Y + 4 + 32 + 1 + 1)
            If Temp2 And &H4000 Then
                CheckBox_41H_14BIT.Checked = True
            Else
                CheckBox_41H_14BIT.Checked = False
            End If
            NumericUpDown_voice_gain_tx.Value = (Temp2 And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))


            NumericUpDown_voice_gain_rx.Value = ((Temp2 >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))


            ''''$0C AGC
            Temp2 = Channel_Data_Byte(Y + 8 + 32 + 1)
            Temp2 = Temp2 << 8
            Temp2 = Temp2 Or Channel_Data_Byte(Y + 8 + 32 + 1 + 1)
            ' The word comes from bytes &H2A9 and &H2AA. Shifting by 8 and masking with 15 keeps
            ' bits 8-11, which is the low nibble of the byte at &H2A9.
            NumericUpDown_gain_tx.Value = (Temp2 >> 8) And 15

            ' Wide-band block. Each register sits at Y plus its offset, and its two bytes are read
            ' from offset+1 and offset+2, high byte first. The mask 4032 (&HFC0) keeps bits 6-11,
            ' so X = &H0A40 gives &HA40 >> 6 = 41.
            Y = &H360  '$0C BIT 4~15 
            X = Channel_Data_Byte(Y + 1 + 12)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 12)
            NumericUpDown_w_agc_target_pwr.Value = (X And 4032) >> 6

            '$10 BIT 4~15 
            X = Channel_Data_Byte(Y + 1 + 16)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 16)
            ' The mask 31 keeps bits 0-4.
            NumericUpDown_w_agc_thd.Value = X And 31

            '$14 BIT 2~15 
            X = Channel_Data_Byte(Y + 1 + 20)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 20)
            ' As an Integer, Not 64511 is &HFFFF0400. X never exceeds &HFFFF, so only bit 10 of X
            ' decides the check box.
            If X And Not 64511 Then
                CheckBoxsq_fm_modu_w.Checked = True
            Else
                CheckBoxsq_fm_modu_w.Checked = False
            End If

            '$18 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 24)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 24)

            ' The low and high thresholds share one word. The low threshold is bits 0-6 and the
            ' high threshold is bits 7-13, with the shift by 7 bringing the second field down to
            ' bit 0.
            NumericUpDownpkdet_th_l_w.Value = X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)


            NumericUpDownpkdet_th_h_w.Value = (X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            '$1C BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 28)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 28)

            NumericUpDownrssi3_th_l_w.Value = X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            NumericUpDownrssi3_th_h_w.Value = (X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            '$20 BIT 5 ~15 
            X = Channel_Data_Byte(Y + 1 + 32)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 32)
            ' Within 16 bits, Not 65503 leaves only &H20, so bit 5 alone sets the box.
            If X And Not 65503 Then
                CheckBoxsq_pkdet_w.Checked = True
            Else
                CheckBoxsq_pkdet_w.Checked = False
            End If

            '$24 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 36)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 36)
            ' The open threshold is X shifted right by 7 with no mask, so it can reach 511. The
            ' close threshold is the low seven bits. X = &H1905 gives 50 and 5.
            TextBox宽带噪声开启阀值.Text = X >> 7
            TextBox宽带关闭阀值.Text = X And 127

            '$28 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 40)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 40)
            NumericUpDownnnoise2_th_l_w.Value = X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            NumericUpDownnoise2_th_h_w.Value = (X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            '$34 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 44)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 44)

            NumericUpDownwnmodu_th_l_w.Value = X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            NumericUpDownmodu_th_h_w.Value = (X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0)

            '''''''''''''''''''''''''''''''''''''''''''
            Y = &H3B0  '$0C BIT 4~15 
            ' Narrow-band block with the same offsets, byte order and bit fields as the &H360
            ' block. It fills the _n controls.
            X = Channel_Data_Byte(Y + 1 + 12)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 12)
            NumericUpDown_n_agc_target_pwr.Value = (X And 4032) >> 6

            '$10 BIT 4~15 
            X = Channel_Data_Byte(Y + 1 + 16)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 16)
            NumericUpDown_n_agc_thd.Value = (X And 31)

            '$14 BIT 2~15 
            X = Channel_Data_Byte(Y + 1 + 20)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 20)
            If (X And Not 64511) Then
                CheckBoxsq_fm_modu_n.Checked = True
            Else
                CheckBoxsq_fm_modu_n.Checked = False
            End If

            '$18 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 24)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 24)
            NumericUpDownpkdet_th_l_n.Value = (X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            NumericUpDownpkdet_th_h_n.Value = ((X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            '$1C BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 28)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 28)
            NumericUpDownrssi3_th_l_n.Value = (X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            NumericUpDownrssi3_th_h_n.Value = ((X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            '$20 BIT 5 ~15 
            X = Channel_Data_Byte(Y + 1 + 32)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 32)
            If (X And Not 65503) Then
                CheckBoxsq_pkdet_n.Checked = True
            Else
                CheckBoxsq_pkdet_n.Checked = False
            End If

            '$24 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 36)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 36)
            TextBox窄带开启阀值.Text = (X >> 7)
            TextBox窄带关闭阀值.Text = (X And 127)

            '$28 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 40)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 40)

            NumericUpDownnnoise2_th_l_n.Value = (X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            NumericUpDownnoise2_th_h_n.Value = ((X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            '$34 BIT 0~15 
            X = Channel_Data_Byte(Y + 1 + 44)
            X = X << 8 Or Channel_Data_Byte(Y + 2 + 44)

            NumericUpDownwnmodu_th_l_n.Value = (X And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))

            NumericUpDownmodu_th_h_n.Value = ((X >> 7) And (Bit6 Or Bit5 Or Bit4 Or Bit3 Or Bit2 Or Bit1 Or Bit0))
            '''''''''''''''''''''''''''''''''''''''''''''''


            Y = &H420  '@422H~433H
            Y = &H440   '@440H~451H
            Y = &H460   '@460H~471H
            ' VOX levels are 16-bit values, high byte first. Level 1 is at &H460 and level 9 at
            ' &H470, 16 bytes further on.
            TextBox调试VOX等级1级.Text = Channel_Data_Byte(Y + 0) * 256 + Channel_Data_Byte(Y + 1)
            TextBox调试VOX等级9级.Text = Channel_Data_Byte(Y + 16) * 256 + Channel_Data_Byte(Y + 17)

            Y = &H472  '@472H~473H
            ' The close threshold is derived, not stored: it is the text just written for level 1
            ' minus the 16-bit value at &H472. For example, a level-1 value of 300 and bytes 0, 50
            ' give 250. This only works because the level-1 box is filled first.
            TextBoxVOX关闭阀值.Text = CDbl(TextBox调试VOX等级1级.Text) - ((Channel_Data_Byte(Y + 0) * 256 + Channel_Data_Byte(Y + 1)))

            Y = &H490  '@490H~496H
            ' Seven single-byte wide-band values sit at &H490-&H496. The narrow-band set below
            ' uses the same order at &H498-&H49E.
            TextBox宽频偏.Text = Channel_Data_Byte(Y + 0)
            TextBox宽CTC频偏.Text = Channel_Data_Byte(Y + 1)
            TextBox宽DCS频偏.Text = Channel_Data_Byte(Y + 2)
            TextBox宽DTMF幅度.Text = Channel_Data_Byte(Y + 3)
            TextBox宽1750幅度.Text = Channel_Data_Byte(Y + 4)
            TextBox宽4095MHZ频偏.Text = Channel_Data_Byte(Y + 5)
            TextBox宽4550MHZ频偏.Text = Channel_Data_Byte(Y + 6)

            Y = &H498   '@498H~49eH
            TextBox窄频偏.Text = Channel_Data_Byte(Y + 0)
            TextBox窄CTC频偏.Text = Channel_Data_Byte(Y + 1)
            TextBox窄DCS频偏.Text = Channel_Data_Byte(Y + 2)
            TextBox窄DTMF幅度.Text = Channel_Data_Byte(Y + 3)
            TextBox窄1750幅度.Text = Channel_Data_Byte(Y + 4)
            TextBox窄4095MHZ频偏.Text = Channel_Data_Byte(Y + 5)
            TextBox窄4550MHZ频偏.Text = Channel_Data_Byte(Y + 6)

            Y = &H4A0   '@4A0H~4aeH   '频偏 宽带
            ' Fifteen bytes in five groups of three, one group per DEV level in the order 正常, 特1,
            ' 特2, so level k starts at &H4A0 + 3*(k-1). The narrow-band table at &H4B0 repeats
            ' this layout.
            NumericUpDown_正常_DEV_1_W.Value = Channel_Data_Byte(Y + 0)
            NumericUpDown_特1_DEV_1_W.Value = Channel_Data_Byte(Y + 1)
            NumericUpDown_特2_DEV_1_W.Value = Channel_Data_Byte(Y + 2)

            NumericUpDown_正常_DEV_2_W.Value = Channel_Data_Byte(Y + 3)
            NumericUpDown_特1_DEV_2_W.Value = Channel_Data_Byte(Y + 4)
            NumericUpDown_特2_DEV_2_W.Value = Channel_Data_Byte(Y + 5)

            NumericUpDown_正常_DEV_3_W.Value = Channel_Data_Byte(Y + 6)
            NumericUpDown_特1_DEV_3_W.Value = Channel_Data_Byte(Y + 7)
            NumericUpDown_特2_DEV_3_W.Value = Channel_Data_Byte(Y + 8)

            NumericUpDown_正常_DEV_4_W.Value = Channel_Data_Byte(Y + 9)
            NumericUpDown_特1_DEV_4_W.Value = Channel_Data_Byte(Y + 10)
            NumericUpDown_特2_DEV_4_W.Value = Channel_Data_Byte(Y + 11)

            NumericUpDown_正常_DEV_5_W.Value = Channel_Data_Byte(Y + 12)
            NumericUpDown_特1_DEV_5_W.Value = Channel_Data_Byte(Y + 13)
            NumericUpDown_特2_DEV_5_W.Value = Channel_Data_Byte(Y + 14)


            Y = &H4B0   '@4b0H~4beH    '频偏 窄带
            NumericUpDown_正常_DEV_1_N.Value = Channel_Data_Byte(Y + 0)
            NumericUpDown_特1_DEV_1_N.Value = Channel_Data_Byte(Y + 1)
            NumericUpDown_特2_DEV_1_N.Value = Channel_Data_Byte(Y + 2)

            NumericUpDown_正常_DEV_2_N.Value = Channel_Data_Byte(Y + 3)
            NumericUpDown_特1_DEV_2_N.Value = Channel_Data_Byte(Y + 4)
            NumericUpDown_特2_DEV_2_N.Value = Channel_Data_Byte(Y + 5)

            NumericUpDown_正常_DEV_3_N.Value = Channel_Data_Byte(Y + 6)
            NumericUpDown_特1_DEV_3_N.Value = Channel_Data_Byte(Y + 7)
            NumericUpDown_特2_DEV_3_N.Value = Channel_Data_Byte(Y + 8)

            NumericUpDown_正常_DEV_4_N.Value = Channel_Data_Byte(Y + 9)
            NumericUpDown_特1_DEV_4_N.Value = Channel_Data_Byte(Y + 10)
            NumericUpDown_特2_DEV_4_N.Value = Channel_Data_Byte(Y + 11)

            NumericUpDown_正常_DEV_5_N.Value = Channel_Data_Byte(Y + 12)
            NumericUpDown_特1_DEV_5_N.Value = Channel_Data_Byte(Y + 13)
            NumericUpDown_特2_DEV_5_N.Value = Channel_Data_Byte(Y + 14)


            Y = &H500  '宽带分段值
            ' Squelch tables are eight 16-byte rows from &H500. The first four rows are wide band
            ' and the last four narrow band, each pair being open then shut. Only entries 1 and 9
            ' of each row are shown; for example, the narrow noise shut value for level 9 comes
            ' from &H500+112+9 = &H579.
            NumericUpDown_SQL1_49H_OPEN.Value = Channel_Data_Byte(Y + 0 + 1)
            NumericUpDown_SQL9_49H_OPEN.Value = Channel_Data_Byte(Y + 0 + 9)
            NumericUpDown_SQL1_49H_SHUT.Value = Channel_Data_Byte(Y + 16 + 1)
            NumericUpDown_SQL9_49H_SHUT.Value = Channel_Data_Byte(Y + 16 + 9)

            NumericUpDown_SQL1_NOISE_OPEN.Value = Channel_Data_Byte(Y + 32 + 1)
            NumericUpDown_SQL9_NOISE_OPEN.Value = Channel_Data_Byte(Y + 32 + 9)
            NumericUpDown_SQL1_NOISE_SHUT.Value = Channel_Data_Byte(Y + 48 + 1)
            NumericUpDown_SQL9_NOISE_SHUT.Value = Channel_Data_Byte(Y + 48 + 9)

            '窄带
            NumericUpDown_SQL1_49H_OPEN_N.Value = Channel_Data_Byte(Y + 64 + 1)
            NumericUpDown_SQL9_49H_OPEN_N.Value = Channel_Data_Byte(Y + 64 + 9)
            NumericUpDown_SQL1_49H_SHUT_N.Value = Channel_Data_Byte(Y + 80 + 1)
            NumericUpDown_SQL9_49H_SHUT_N.Value = Channel_Data_Byte(Y + 80 + 9)

            NumericUpDown_SQL1_NOISE_OPEN_N.Value = Channel_Data_Byte(Y + 96 + 1)
            NumericUpDown_SQL9_NOISE_OPEN_N.Value = Channel_Data_Byte(Y + 96 + 9)
            NumericUpDown_SQL1_NOISE_SHUT_N.Value = Channel_Data_Byte(Y + 112 + 1)
            NumericUpDown_SQL9_NOISE_SHUT_N.Value = Channel_Data_Byte(Y + 112 + 9)

            ' Per-row table at &H580 with six bytes per grid row. Each row holds a 16-bit
            ' frequency, then four bytes that are indexes into the combo columns' item lists; row
            ' 2 starts at &H58C. An index past the end of an item list throws.
            For i = 0 To DataGridView2.RowCount - 1
                DataGridView2.Item("Column1_Freq", i).Value = Channel_Data_Byte(Y + 128 + i * 6 + 0) * 256 + Channel_Data_Byte(Y + 128 + i * 6 + 1)
                DataGridView2.Item("Column1_W_RSSI", i).Value = Column1_W_RSSI.Items(Channel_Data_Byte(Y + 128 + i * 6 + 2))
                DataGridView2.Item("Column1_W_NOISE", i).Value = Column1_W_NOISE.Items(Channel_Data_Byte(Y + 128 + i * 6 + 3))
                DataGridView2.Item("Column1_N_RSSI", i).Value = Column1_N_RSSI.Items(Channel_Data_Byte(Y + 128 + i * 6 + 4))
                DataGridView2.Item("Column1_N_NOISE", i).Value = Column1_N_NOISE.Items(Channel_Data_Byte(Y + 128 + i * 6 + 5))
            Next

            ''''''''''''''''''''''''''''''''
            Y = &H600

            ''''''''''''''''''''''''''''''''''''''

            Y = &HA00
            Y = &H1850 '扩频
            ' Two spread ranges, each a pair of four-byte frequencies. The second pair starts
            ' eight bytes after the first.
            TextBoxSpread_MinBrand_1.Text = Channel_Freq(Y + 0)
            TextBoxSpread_MaxBrand_1.Text = Channel_Freq(Y + 4)
            Y = &H1858
            TextBoxSpread_MinBrand_2.Text = Channel_Freq(Y + 0)
            TextBoxSpread_MaxBrand_2.Text = Channel_Freq(Y + 4)

            Y = &H1860
            ' A masked byte converts to Boolean as nonzero = True, so the shifts on the next two
            ' flags do not change the result.
            CheckBoxChangeSTEPEn.Checked = (Channel_Data_Byte(Y) And Bit0)

            CheckBox_FRDispEn.Checked = ((Channel_Data_Byte(Y) And Bit1) >> 1)

            CheckBox_ToneChangEn.Checked = ((Channel_Data_Byte(Y) And Bit2) >> 2)

            Y = &H1861
            ' The raw byte is used as the index, and SelectedIndex throws if it is past the end of
            ' the list, &HFF included.
            ComboBoxSpread_Type_Mode.SelectedIndex = Channel_Data_Byte(Y)

            Y = &H1862
            Y = &H1864
            NumericUpDown_对比度.Value = Channel_Data_Byte(Y + 0)


            Y = &H1870
            ' Same 16-character date layout as above, read from &H1870 and then &H1880.
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_出厂日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))


            Y = &H1880
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_最后编辑日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))
            
        Else '-----------------正式1-70行-------------------2014-10-21修改
            ' Normal view: dates, identity strings, DTMF settings, global options, the VFO record
            ' and the channel table.
            Y = &H20 '出厂日期
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_投产日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))

            Y = &H30
            For j = 0 To 7 '电子串号用来
                Channel16Byte(j) = Channel_Data_Byte(j + Y)
                ' Erased bytes (&HFF) are turned into spaces before decoding so that RTrim removes
                ' them, and a fully erased serial shows as empty.
                If Channel16Byte(j) = &HFF Then Channel16Byte(j) = &H20

            Next
            TextBox电子串号.Text = RTrim(New String(Encoding.Default.GetChars(Channel16Byte)))
            ''''''''''''''''''''''''''''''
            Y = &H1870
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_出厂日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))


            Y = &H1880
            Strings = RTrim(New String(Encoding.Default.GetChars(Channel_Data_Byte, Y, 16)))
            ToolStripStatusLabel_最后编辑日期.Text = (Strings.Substring(0, 4)) + "-" + (Strings.Substring(4, 2)) + "-" + (Strings.Substring(6, 2)) + " " + (Strings.Substring(8, 8))

            Y = &H1890
            ' Up to 16 code bytes are mapped through DTMF_Disp_TBL. &HFF ends the string early,
            ' and a code above the table's upper bound adds nothing. For example, bytes 1, 2, &HFF
            ' give DTMF_Disp_TBL(1) & DTMF_Disp_TBL(2).
            TextBoxPTTID.Text = ""
            For j = 0 To 15
                If (Channel_Data_Byte(j + Y) = &HFF) Then Exit For
                If (Channel_Data_Byte(j + Y) > UBound(DTMF_Disp_TBL)) Then
                    TextBoxPTTID.Text &= ""
                Else
                    TextBoxPTTID.Text &= DTMF_Disp_TBL(Channel_Data_Byte(j + Y))
                End If
            Next
            '-------------------------------------------------------

            Y = &H18A0
            ' Same decoding as the PTT ID, starting at &H18A0.
            TextBox_ANI_EndTx.Text = ""
            For j = 0 To 15
                If (Channel_Data_Byte(j + Y) = &HFF) Then Exit For
                If (Channel_Data_Byte(j + Y) > UBound(DTMF_Disp_TBL)) Then
                    TextBox_ANI_EndTx.Text &= ""
                Else

                    TextBox_ANI_EndTx.Text &= DTMF_Disp_TBL(Channel_Data_Byte(j + Y))

                End If
            Next
            '-------------------------------------------------------
            Y = &H18B0
            ' ReadDTMFCode decodes one eight-byte slot. The four codes sit at &H18B0-&H18C8, eight
            ' bytes apart.
            TextBox_紧急报警码.Text = ReadDTMFCode(Y)

            Y = &H18B8
            TextBox遥晕.Text = ReadDTMFCode(Y)
            Y = &H18C0
            TextBox遥毙.Text = ReadDTMFCode(Y)
            Y = &H18C8
            TextBox激活.Text = ReadDTMFCode(Y)

            Y = &H18D0

            TextBox开机显示2.Text = ""

            ' A zero first byte marks an empty text and leaves the box blank. Otherwise eight
            ' ASCII bytes are read and trailing spaces are trimmed.
            If Channel_Data_Byte(Y) Then
                TextBox开机显示2.Text = RTrim(Encoding.ASCII.GetString(Channel_Data_Byte, Y, 8))
            End If

            Y = &H18D8
            TextBox开机显示1.Text = ""

            If Channel_Data_Byte(Y) Then
                TextBox开机显示1.Text = RTrim(Encoding.ASCII.GetString(Channel_Data_Byte, Y, 8))

            End If
            Y = &H18E0
            ' The three bytes after Y are shown as hex. BitConverter gives 12-34-56 for &H12,
            ' &H34, &H56, and removing the dashes leaves 123456.
            Temp1 = BitConverter.ToString(Channel_Data_Byte, Y + 1, 3)
            Temp1 = Temp1.Replace("-", "")
           
            TextBox频段1密码.Text = Temp1
            ''''''''''''''
            Y = &H18F0
            Y = &H18F8
            Temp1 = BitConverter.ToString(Channel_Data_Byte, Y + 1, 3)
            Temp1 = Temp1.Replace("-", "")
            ' An erased power-on password (all &HFF) is shown as an empty box rather than FFFFFF.
            If (Temp1 = "FFFFFF") Then
                Temp1 = ""
            End If
            TextBox_开机密码.Text = Temp1

            TextBox差频值.Text = SFT_Freq(C_OFFSETAddress)

            ''''''''''''''''''''''''''''''''''''''''

            Y = &H19B3
            ' These values are stored in units of ten, so a byte of 5 is shown as 50 in the combo
            ' text.
            ComboBox预载波时间.Text = (Channel_Data_Byte(Y + 0) * 10)
            ComboBox首位DTMF码延时.Text = (Channel_Data_Byte(Y + 1) * 10)
            ComboBox特殊码延时.Text = (Channel_Data_Byte(Y + 2) * 10)
            ComboBox数码间隔时间.Text = (Channel_Data_Byte(Y + 3) * 10)
            ComboBox数码延时时间.Text = (Channel_Data_Byte(Y + 4) * 10)

            ComboBox_DKey.SelectedIndex = (Channel_Data_Byte(Y + 5))
            ' Byte Y+6 packs the PTT ID mode in its low two bits plus two flags. Each flag
            ' converts to True when its masked value is nonzero.
            ComboBoxPTTID发射.SelectedIndex = Channel_Data_Byte(Y + 6) And (Bit0 Or Bit1)
            CheckBox发送ANI.Checked = (Channel_Data_Byte(Y + 6) And Bit2)
            CheckBox侧音.Checked = (Channel_Data_Byte(Y + 6) And Bit3)
            ComboBox自动复位时间.SelectedIndex = (Channel_Data_Byte(Y + 7))


            ComboBox组码.SelectedIndex = (Channel_Data_Byte(Y + 8))
            ComboBox_帧解码超时.SelectedIndex = (Channel_Data_Byte(Y + 9))
            ComboBox_中间代码.SelectedIndex = (Channel_Data_Byte(Y + 10))
            ComboBox_自动应答.SelectedIndex = (Channel_Data_Byte(Y + 11))

            ' The Bit0 mask picks the signalling index and the Bit1 mask drives the display check
            ' box.
            ComboBox_DTMF信令.SelectedIndex = Channel_Data_Byte(Y + 12) And (Bit0)
            CheckBox显示PTTID.Checked = (Channel_Data_Byte(Y + 12) And Bit1)

            Y = &H1A00
            ' Thirty-two eight-byte DTMF codes run from &H1A00 to &H1AF8. DataGridView3 must have
            ' at least 32 rows or Item throws.
            For i = 0 To 31
                DataGridView3.Item("ColumnDTMF码", i).Value = ReadDTMFCode(i * 8 + Y)
            Next

            Y = &H1B00
            For i = 0 To 31
                ' Aliases use the same empty rule as the power-on texts: a zero first byte means
                ' blank.
                DataGridView3.Item("Column别名", i).Value = ""

                If Channel_Data_Byte(i * 8 + Y) Then
                    DataGridView3.Item("Column别名", i).Value = RTrim(Encoding.ASCII.GetString(Channel_Data_Byte, i * 8 + Y, 8))

                End If
            Next

            Y = &H1D00
            
            ' Global settings record at &H1D00. Whole bytes are list indexes and packed bytes are
            ' split by mask and shift. Any index past the end of a list throws.
            ComboBox自动关机.SelectedIndex = Channel_Data_Byte(Y + 0)
            ComboBox静噪等级.SelectedIndex = Channel_Data_Byte(Y + 1)
            ComboBox声控增益.SelectedIndex = Channel_Data_Byte(Y + 2)
            ComboBox超时禁发.SelectedIndex = Channel_Data_Byte(Y + 3)
            ComboBox声控延时.SelectedIndex = Channel_Data_Byte(Y + 4)

            ComboBox消除尾音.SelectedIndex = Channel_Data_Byte(Y + 6) And (Bit0 Or Bit1)
            CheckBox中功率.Checked = Channel_Data_Byte(Y + 6) And Bit6

            CheckBox按键音.Checked = Channel_Data_Byte(Y + 7) And Bit0
            CheckBox省电.Checked = Channel_Data_Byte(Y + 7) And Bit1
            ' Bits 6-7 shifted down give an index from 0 to 3.
            ComboBox紧急呼叫开关.SelectedIndex = (Channel_Data_Byte(Y + 7) And (Bit6 Or Bit7)) >> 6

            ComboBox扫描模式.SelectedIndex = Channel_Data_Byte(Y + 8) And (Bit0 Or Bit1)
            CheckBox收音机自动切换.Checked = (Channel_Data_Byte(Y + 8) And Bit2) >> 2

            ComboBox键盘锁.SelectedIndex = (Channel_Data_Byte(Y + 8) And Bit3) >> 3

            CheckBox显示信道别名.Checked = ((Channel_Data_Byte(Y + 8) And Bit4) >> 4)
            
            CheckBox键锁定.Checked = (Channel_Data_Byte(Y + 8) And Bit6)
            CheckBox扩频.Checked = (Channel_Data_Byte(Y + 8) And Bit7)

            ComboBox背光灯.SelectedIndex = (Channel_Data_Byte(Y + 9) And (Bit0 Or Bit1))

            ComboBox工作模式.SelectedIndex = (Channel_Data_Byte(Y + 9) And (Bit2 Or Bit3)) >> 2

            ComboBoxDTMF工作状态.SelectedIndex = (Channel_Data_Byte(Y + 9) And (Bit3 Or Bit4)) >> 4

            CheckBox启用收音机.Checked = ((Channel_Data_Byte(Y + 9) And Bit7) >> 7)

            ComboBoxCall铃.SelectedIndex = (Channel_Data_Byte(Y + 10))

            ComboBox发射结束音.SelectedIndex = (Channel_Data_Byte(Y + 11))

            ComboBox步进频率.SelectedIndex = (Channel_Data_Byte(Y + 13))

            ComboBox背光灯模式.SelectedIndex = (Channel_Data_Byte(Y + 15))


            Y = &H1D10
            ' Channel indexes are 16-bit, high byte first, so bytes &H01 and &H02 select item 258.
            ComboBox_HomeCH.SelectedIndex = (Channel_Data_Byte(Y + 0) * 256 + Channel_Data_Byte(Y + 1))

            ComboBox优先信道.SelectedIndex = (Channel_Data_Byte(Y + 2) * 256 + Channel_Data_Byte(Y + 3))
            ComboBox紧急信道.SelectedIndex = (Channel_Data_Byte(Y + 4) * 256 + Channel_Data_Byte(Y + 5))

            Y = &H1D30
            ' The record at &H1D30 uses the same field offsets as each channel record. Receive is
            ' at +0, transmit at +4, tone decode at +8, tone encode at +10, flag bytes at +12 and
            ' +13, and the quick-call ID at +14.
            TextBox接收频率.Text = Channel_Freq(Y + 0)
            TextBox发射频率.Text = Channel_Freq(Y + 4)

            ' CTCSS_DCS_Freq is given the list's first item along with the address.
            ComboBox亚音频解码.Text = CTCSS_DCS_Freq(Y + 8, ComboBox亚音频解码.Items(0))

            ComboBox亚音频编码.Text = CTCSS_DCS_Freq(Y + 10, ComboBox亚音频编码.Items(0))

            ComboBox繁忙禁发.SelectedIndex = Channel_Data_Byte(Y + 12) And (Bit1 Or Bit0)
            ComboBox宽窄带.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit2) >> 2
            ComboBox_Companding.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit3) >> 3

            ComboBox扫描添加.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit4) >> 4
            ComboBox发射功率.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit5) >> 5
            ComboBox_扰频.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit6) >> 6
            ComboBoxDTMF.SelectedIndex = (Channel_Data_Byte(Y + 12) And Bit7) >> 7


            ComboBox_静噪模式.SelectedIndex = Channel_Data_Byte(Y + 13) And (Bit0 Or Bit1 Or Bit2)
            ' Bits 3-4 shifted by 3 give an index from 0 to 3, while bits 5 and 6 are single
            ' flags.
            ComboBox差频方向.SelectedIndex = (Channel_Data_Byte(Y + 13) And (Bit4 Or Bit3)) >> 3
            ComboBox倒频.SelectedIndex = (Channel_Data_Byte(Y + 13) And Bit5) >> 5

            ComboBox_Whisper.SelectedIndex = (Channel_Data_Byte(Y + 13) And Bit6) >> 6

            ComboBox_QuickCallID.SelectedIndex = Channel_Data_Byte(Y + 14)

            ''''''''''''''''''''''''''''''''''
            Y = &H1D48
            TextBox_ANIID.Text = ReadDTMFCode(Y)

            ''''''''''''''''''''''''''''''''''

            For i = 0 To CHSUM - 1
                ' Each channel i has a 16-byte record at C_CHAddress + 16*i, an eight-byte name at
                ' C_CHNameAddress + 8*i and an eight-byte ANI ID at C_CHAniIdAddress + 8*i. For
                ' example, channel 2's transmit frequency is at C_CHAddress + 36. DataGridView1
                ' needs at least CHSUM rows.
                DataGridView1.Item("Column接收频率", i).Value = Channel_Freq(i * 16 + C_CHAddress + 0)
                DataGridView1.Item("Column发射频率", i).Value = Channel_Freq(i * 16 + C_CHAddress + 4)

                ' F_None is shared state and is reset for every channel. A channel counts as empty
                ' when its receive frequency decodes to an empty string or CHStatus_Read reports
                ' it as not stored.
                F_None = False
                If "" = DataGridView1.Item("Column接收频率", i).Value Then
                    F_None = True
                End If

                If CHStatus_Read(i, C_CHSaveTabAddress) Then

                Else
                    F_None = True
                End If


                If F_None Then
                    ' Empty channels go to Channel_Nop and skip the rest of the row.
                    Channel_Nop(i)

                    GoTo SKIP_Channel
                End If

                ' A decoded tone not yet in the column's list is added first, so the cell value
                ' assigned next is one of its items.
                If Column亚音频解码.Items.Contains(CTCSS_DCS_Freq(i * 16 + C_CHAddress + 8, Column亚音频解码.Items(0))) Then
                Else
                    Column亚音频解码.Items.Add(CTCSS_DCS_Freq(i * 16 + C_CHAddress + 8, Column亚音频解码.Items(0)))

                End If
                DataGridView1.Item("Column亚音频解码", i).Value = CTCSS_DCS_Freq(i * 16 + C_CHAddress + 8, Column亚音频解码.Items(0))

                If Column亚音频编码.Items.Contains(CTCSS_DCS_Freq(i * 16 + C_CHAddress + 10, Column亚音频编码.Items(0))) Then
                Else

                    Column亚音频编码.Items.Add(CTCSS_DCS_Freq(i * 16 + C_CHAddress + 10, Column亚音频编码.Items(0)))
                End If
                DataGridView1.Item("Column亚音频编码", i).Value = CTCSS_DCS_Freq(i * 16 + C_CHAddress + 10, Column亚音频编码.Items(0))


                ' Flag bytes +12 and +13 use the same bit layout as the VFO record. Each extracted
                ' value indexes the matching column's Items and throws if the list is shorter.
                DataGridView1.Item("Column繁忙禁发", i).Value = Column繁忙禁发.Items(Channel_Data_Byte(i * 16 + C_CHAddress + 12) And (Bit1 Or Bit0))
                DataGridView1.Item("Column宽窄带", i).Value = Column宽窄带.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit2) >> 2)
                DataGridView1.Item("ColumnCompanding", i).Value = ColumnCompanding.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit3) >> 3)

                DataGridView1.Item("Column扫描添加", i).Value = Column扫描添加.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit4) >> 4)

                DataGridView1.Item("Column发射功率", i).Value = Column发射功率.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit5) >> 5)

                DataGridView1.Item("Column扰频", i).Value = Column扰频.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit6) >> 6)

                DataGridView1.Item("ColumnDTMF", i).Value = ColumnDTMF.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit7) >> 7)

                DataGridView1.Item("Column静噪模式", i).Value = Column静噪模式.Items(Channel_Data_Byte(i * 16 + C_CHAddress + 13) And (Bit2 Or Bit1 Or Bit0))

                DataGridView1.Item("Column倒频", i).Value = Column倒频.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 13) And Bit5) >> 5)

                DataGridView1.Item("ColumnWhisper", i).Value = ColumnWhisper.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 13) And Bit6) >> 6)
                DataGridView1.Item("ColumnQuickCallID", i).Value = ColumnQuickCallID.Items(Channel_Data_Byte(i * 16 + C_CHAddress + 14))


                ' The name is taken as all eight ASCII bytes, without the trimming or zero-byte
                ' check used for aliases.
                DataGridView1.Item("Column信道别名", i).Value = Encoding.ASCII.GetString(Channel_Data_Byte, i * 8 + C_CHNameAddress, 8)


                DataGridView1.Item("ColumnANIID", i).Value = ReadDTMFCode(i * 8 + C_CHAniIdAddress)

' The label sits just before Next, so the GoTo moves straight on to the next channel.
SKIP_Channel:


            Next

End If
    End Sub


End Class

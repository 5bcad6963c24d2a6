' Builds the whole device memory image in Channel_Data_Byte from the form's controls and grids,
' ready to be written out elsewhere. Channel_Data_Write first fills the buffer with 0xFF, then
' walks a fixed map of byte offsets region by region, turning text, numeric and combo values into
' single bytes, bit fields and 16-bit numbers stored high byte first. Helper methods such as
' Channel_Freq_Write, CTCSS_DCS_Freq_Write, WriteDTMFCode and calculate_ad are handed an absolute
' offset and a value, while GetMusicTAB leaves its output in the shared Temp_TAB array, which is
' copied out straight after each call. Order matters in places: the packed string table must be
' written before the option table that derives addresses from its string lengths, and the
' receive-grid table reuses the offset left by the squelch region.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub Channel_Data_Write()
        Dim i As Integer
        ' Every byte starts as 0xFF, so any offset this method never assigns keeps 0xFF in the
        ' image, for example offsets 1168 and 1176, bytes 7429, 7436 and 7438, and the last seven
        ' bytes of an empty start-up text. The loop bound is inclusive, so the buffer must hold
        ' C_DataTABSum + 1 bytes and reach past every offset used below.
        For i = 0 To C_DataTABSum
            Channel_Data_Byte(i) = &HFF
        Next

        Dim TabAddr As Integer = 0
        Dim VfoAddr As Integer
        Dim StrAddr As Integer
        Dim Channel As Integer
        Dim Num_Flag As Integer
        Dim AddrIdx As Integer

        ' These strings are passed unchanged to GetMusicTAB further down, each feeding one fixed
        ' slot of the tone area from 0x1100. Editing one affects only its own slot, as long as the
        ' encoded result still fits that slot's size.
        Dim JOP As String = "4'|0"
        Dim B4_Temp As String
        Dim JOP1 As String
        Dim B3 As String = "4--|0"
        JOP1 = "4'4'|0"
        B4_Temp = "3|0"
        Dim B6 As String
        Dim B12 As String
        Dim B4 As String
        Dim B5 As String
        Dim B8 As String
        Dim B9 As String
        Dim JOP2 As String
        Dim Melody1 As String
        Dim Melody2 As String
        Dim Melody3 As String
        Dim Melody4 As String
        Dim B7 As String = "1|@"
        JOP2 = "4-4-|0"
        B12 = "6563|0"
        B4 = "6,16,3|0"
        B5 = "1234|0"
        B8 = "6,56,5|0"
        B6 = "123|0"
        B9 = "456|0"
        Melody1 = "7,57,57,57,57,57,57,57,57,57,57,57,|0"
        Melody2 = "31_2_|3.6_|32_.1__|3,.5,_|6,5,_.6,__|23_.1__|6,-|0"
        Melody3 = "5_.6__5_4_3_4_5|2_3_43_4_5|5_.6__5_4_3_4_5|253_1_|0"
        Melody4 = "5__4__6,_7,_4__3__4,_5,_2__1__3,_5,_1-|0"

        Dim S1() As String
        Dim S2(,) As String
        Dim S3() As Byte
        Dim S4() As Byte
        Dim S5() As Byte

        Dim AddrADSour() As Integer
        Dim LenSour() As Integer
        Dim AddrLRow() As Integer
        Dim ToneFreq() As Integer

        Dim RegTable(,) As Integer
        Dim WideRegTable(,) As Integer
        Dim NarrowRegTable(,) As Integer
        Dim KeyMap() As Byte
        Dim ShortCut() As Integer
        Dim VoxOpen() As Integer
        Dim VoxClose() As Integer

        Dim tempa() As Byte

#Region "通用参数"
        TabAddr = 16
        ' The name is padded with NUL characters to at least 16 and exactly 16 are copied, so
        ' longer text is cut off. ASCII encoding turns any non-ASCII character into '?'.
        System.Text.Encoding.ASCII.GetBytes("TC-275".PadRight(16, Chr(0)), 0, 16, Channel_Data_Byte, TabAddr)

        TabAddr = 32
        ' Unlike the name above, this is padded with spaces, not NULs. The same 16 bytes are
        ' written again at 6256 and 6272.
        System.Text.Encoding.ASCII.GetBytes(LastProgrammeTime.PadRight(16), 0, 16, Channel_Data_Byte, TabAddr)
        TabAddr = 48

        ' The serial text occupies bytes 48–55, padded with spaces and cut to 8 characters.
        System.Text.Encoding.ASCII.GetBytes(TextBox电子串号.Text.PadRight(8), 0, 8, Channel_Data_Byte, TabAddr)

        TabAddr = 128
        ' Each frequency takes a four-byte slot: the upper limit goes at 128 and the lower limit
        ' at 132.
        Channel_Freq_Write(TabAddr, TextBoxMaxFreqRang.Text)
        Channel_Freq_Write(TabAddr + 4, TextBoxMinFreqRang.Text)

        '** Byte 144~160 **********************
        TabAddr = 144
        VfoAddr = TabAddr
        ' Bytes 144–156 take one value each. Where a value is shifted, the shift places it in a
        ' fixed bit field, and any constant that is Or-ed in sets bits that are always on.
        Channel_Data_Byte(VfoAddr + 0) = NumericUpDownSI_CTRL0.Value
        Channel_Data_Byte(VfoAddr + 1) = NumericUpDownSI_CTRL1.Value
        ' VOC_CTRL lands in bits 5 and up, bit 3 is always set, and AAF_G fills the low bits. With
        ' VOC_CTRL 2 and AAF_G 3 the result is 64 Or 8 Or 3 = 75. An AAF_G above 7 would overlap
        ' bit 3 or the VOC_CTRL field.
        Channel_Data_Byte(VfoAddr + 2) = NumericUpDownVOC_CTRL.Value << 5 Or 8 Or NumericUpDownAAF_G.Value
        ' COMP_T takes the high nibble, and bits 1 and 2 are always set. COMP_T 3 gives 48 Or 6 =
        ' 54.
        Channel_Data_Byte(VfoAddr + 3) = NumericUpDownCOMP_T.Value << 4 Or 6
        Channel_Data_Byte(VfoAddr + 4) = NumericUpDownCOMP_CTRL.Value
        ' DAC_FS uses only the top two bits, so only 0–3 fit. A value of 4 gives 256, which a Byte
        ' cannot hold, and the conversion throws OverflowException.
        Channel_Data_Byte(VfoAddr + 5) = NumericUpDownDAC_FS.Value << 6
        Channel_Data_Byte(VfoAddr + 6) = NumericUpDownFNG_TX.Value
        ' The shift leaves bit 0 clear and halves the usable range to 0–127.
        Channel_Data_Byte(VfoAddr + 7) = NumericUpDownTX_G.Value << 1
        Channel_Data_Byte(VfoAddr + 8) = NumericUpDownFNG_RX.Value
        Channel_Data_Byte(VfoAddr + 9) = NumericUpDownTONE_G.Value
        Channel_Data_Byte(VfoAddr + 10) = NumericUpDownMOD_G.Value
        ' Bit 5 is forced on whatever PA_G is.
        Channel_Data_Byte(VfoAddr + 11) = NumericUpDownPA_G.Value Or 32
        Channel_Data_Byte(VfoAddr + 12) = NumericUpDownCOMP_CTRL_TX.Value

        '**********************************************
        ' *** Byte 176~196 ***
        TabAddr = 176                            ' Battery
        ' Each 16-bit value is stored high byte first. The text is converted to a number, then
        ' split with integer division and Mod. For example, 3700 gives 14 (3700 \ 256) and 116
        ' (3700 − 3584). Text that is not numeric throws, and values of 65536 or more overflow the
        ' high byte.
        Channel_Data_Byte(TabAddr + 0) = TextBox待机低压.Text \ &H100
        Channel_Data_Byte(TabAddr + 1) = TextBox待机低压.Text Mod &H100
        Channel_Data_Byte(TabAddr + 2) = TextBox待机1级.Text \ &H100
        Channel_Data_Byte(TabAddr + 3) = TextBox待机1级.Text Mod &H100
        Channel_Data_Byte(TabAddr + 4) = TextBox待机2级.Text \ &H100
        Channel_Data_Byte(TabAddr + 5) = TextBox待机2级.Text Mod &H100
        Channel_Data_Byte(TabAddr + 6) = TextBox发射低压.Text \ &H100
        Channel_Data_Byte(TabAddr + 7) = TextBox发射低压.Text Mod &H100
        Channel_Data_Byte(TabAddr + 8) = TextBox发射1级.Text \ &H100
        Channel_Data_Byte(TabAddr + 9) = TextBox发射1级.Text Mod &H100
        Channel_Data_Byte(TabAddr + 10) = TextBox发射2级.Text \ &H100
        Channel_Data_Byte(TabAddr + 11) = TextBox发射2级.Text Mod &H100
        Channel_Data_Byte(TabAddr + 12) = TextBox发射最高电压.Text \ &H100
        Channel_Data_Byte(TabAddr + 13) = TextBox发射最高电压.Text Mod &H100

        TabAddr = 192
        ' Bytes 192–194 hold three fixed values that take no input from the form.
        Channel_Data_Byte(TabAddr + 0) = 120
        Channel_Data_Byte(TabAddr + 1) = 10
        Channel_Data_Byte(TabAddr + 2) = 100

        TabAddr = 544                                '   Setting Menu
        ' Bytes 544–559 are fixed except bit 7 of byte 552. The same checkbox is also written as
        ' bit 7 of byte 7432 further down.
        Channel_Data_Byte(TabAddr + 0) = 0
        Channel_Data_Byte(TabAddr + 1) = 5
        Channel_Data_Byte(TabAddr + 2) = 0
        Channel_Data_Byte(TabAddr + 3) = 2
        Channel_Data_Byte(TabAddr + 4) = 0
        Channel_Data_Byte(TabAddr + 5) = 0
        Channel_Data_Byte(TabAddr + 6) = 0
        Channel_Data_Byte(TabAddr + 7) = 3
        Channel_Data_Byte(TabAddr + 8) = 0
        Channel_Data_Byte(TabAddr + 8) += Get_Flag(CheckBox扩频.Checked) << 7
        Channel_Data_Byte(TabAddr + 9) = 4
        Channel_Data_Byte(TabAddr + 10) = 0
        Channel_Data_Byte(TabAddr + 11) = 0
        Channel_Data_Byte(TabAddr + 12) = 0
        Channel_Data_Byte(TabAddr + 13) = 3
        Channel_Data_Byte(TabAddr + 14) = 0
        Channel_Data_Byte(TabAddr + 15) = 2

        TabAddr = 576
        ' 1 参数信道
        Channel_Freq_Write(TabAddr + 0, TextBoxMinFreqRang.Text)
        Channel_Freq_Write(TabAddr + 4, TextBoxMinFreqRang.Text)

        CTCSS_DCS_Freq_Write(TabAddr + 8, "OFF")
        CTCSS_DCS_Freq_Write(TabAddr + 10, "OFF")
        Channel_Data_Byte(TabAddr + 12) = 0
        Channel_Data_Byte(TabAddr + 13) = 0

        Channel_Data_Byte(TabAddr + 14) = 0

        '功率
        TabAddr = 608
        ' Offsets 608–613 hold three 16-bit values, high byte first. For example, 400 gives 1 and
        ' 144. Offsets 614–622 then hold three groups of three single bytes, each group in the
        ' same order as these three values.
        Channel_Data_Byte(TabAddr + 0) = TextBox低频率.Text \ 256
        Channel_Data_Byte(TabAddr + 1) = TextBox低频率.Text Mod 256
        Channel_Data_Byte(TabAddr + 2) = TextBox中频率.Text \ 256
        Channel_Data_Byte(TabAddr + 3) = TextBox中频率.Text Mod 256
        Channel_Data_Byte(TabAddr + 4) = TextBox高频率.Text \ 256
        Channel_Data_Byte(TabAddr + 5) = TextBox高频率.Text Mod 256
        ' Each of these text boxes must convert to a whole number in 0–255. Otherwise the
        ' assignment to a Byte throws. Fractional text is rounded.
        Channel_Data_Byte(TabAddr + 6) = TextBox低频率高功率.Text
        Channel_Data_Byte(TabAddr + 7) = TextBox中频率高功率.Text
        Channel_Data_Byte(TabAddr + 8) = TextBox高频率高功率.Text
        TabAddr = 617
        Channel_Data_Byte(TabAddr + 0) = TextBox低频率中功率.Text
        Channel_Data_Byte(TabAddr + 1) = TextBox中频率中功率.Text
        Channel_Data_Byte(TabAddr + 2) = TextBox高频率中功率.Text
        TabAddr = 620
        Channel_Data_Byte(TabAddr + 0) = TextBox低频率低功率.Text
        Channel_Data_Byte(TabAddr + 1) = TextBox中频率低功率.Text
        Channel_Data_Byte(TabAddr + 2) = TextBox高频率低功率.Text
        TabAddr = 624
        ' Offsets 624 and 625 are one byte each, with the same 0–255 limit.
        Channel_Data_Byte(TabAddr) = TextBox晶体偏差.Text
        TabAddr = 625
        Channel_Data_Byte(TabAddr) = NumericUpDown_WhisperMICGain.Value

        '寄存器表
        TabAddr = 640
        ' Each row becomes four bytes: column 0 as is, column 1 split into high and low byte, and
        ' column 2 as is. Rows 3, 8, 9 and 10 are patched below by position, so inserting or
        ' removing a row here moves those patches onto other rows.
        RegTable = New Integer(,) {{48, 1, 20}, {48, 4, 0}, {4, 4048, 0}, {10, 32288, 0}, {19, 41216, 0}, _
                                   {49, 49, 0}, {51, 17573, 0}, {52, 11150, 0}, {64, 48, 0}, {65, 1807, 0}, _
                                   {68, 3583, 0}, {71, 32559, 0}, {79, 11362, 0}, {83, 148, 0}, {84, 8216, 0}, _
                                   {85, 129, 0}, {86, 2850, 0}, {87, 7168, 0}, {88, 32781, 0}, {90, 3803, 0}, _
                                   {99, 16383, 0}, {127, 1, 0}, {5, 12, 0}, {6, 524, 0}, {7, 780, 0}, _
                                   {8, 804, 0}, {9, 4932, 0}, {10, 16196, 0}, {11, 16196, 0}, {12, 16196, 0}, _
                                   {13, 16196, 0}, {14, 16196, 0}, {15, 16196, 0}, {18, 57581, 0}, {19, 62206, 0}, _
                                   {20, 2582, 0}, {21, 9252, 0}, {22, 9252, 0}, {23, 9252, 0}, {127, 0, 0}, _
                                   {48, 16548, 20}, {48, 16550, 20}, {48, 16390, 20}}
        ' 32831 is 0x803F. It keeps bit 15 and bits 0–5, clearing bits 6–14 before the two gains
        ' are Or-ed in. The base 32288 (0x7E20) masks down to 32. With pga_gain 3 and pow_gain 2
        ' the result is 32 Or 192 Or 4096 = 4320. A pga_gain above 31 would reach the pow_gain
        ' field at bit 11.
        RegTable(3, 1) = RegTable(3, 1) And 32831 Or NumericUpDown_pga_gain.Value << 6 Or NumericUpDown_pow_gain.Value << 11
        ' 65280 keeps only the high byte, which is 0 for the base value 48, so the row ends up
        ' holding just the NumericUpDown value.
        RegTable(8, 1) = RegTable(8, 1) And 65280 Or NumericUpDown_40H.Value
        ' The checkbox swaps the base from 1807 (0x070F) to 18191 (0x470F). After the 0xC000 mask
        ' on the next line, the only bit that survives is bit 14, which is set only when the box
        ' is checked.
        If CheckBox_41H_14BIT.Checked Then RegTable(9, 1) = 18191
        ' Masking with 49152 keeps bits 14–15. TX voice gain then fills the low bits and RX voice
        ' gain starts at bit 7, so a TX value above 127 overlaps the RX field.
        RegTable(9, 1) = RegTable(9, 1) And 49152 Or NumericUpDown_voice_gain_tx.Value Or NumericUpDown_voice_gain_rx.Value << 7
        ' 61695 is 0xF0FF. It clears bits 8–11 for gain_tx. The base 3583 becomes 255, so gain_tx
        ' 5 gives 255 Or 1280 = 1535.
        RegTable(10, 1) = RegTable(10, 1) And 61695 Or NumericUpDown_gain_tx.Value << 8
        ' The row count is stored just before the table: 43 rows, occupying 172 bytes at 640–811.
        ' Changing the row count updates this byte automatically.
        Channel_Data_Byte(639) = UBound(RegTable, 1) + 1
        For Channel = 0 To UBound(RegTable, 1)
            Channel_Data_Byte(TabAddr + 0 + Channel * 4) = RegTable(Channel, 0)
            Channel_Data_Byte(TabAddr + 1 + Channel * 4) = RegTable(Channel, 1) >> 8 And 255
            Channel_Data_Byte(TabAddr + 2 + Channel * 4) = RegTable(Channel, 1) And 255
            Channel_Data_Byte(TabAddr + 3 + Channel * 4) = RegTable(Channel, 2)
        Next

        '宽带
        TabAddr = 864
        ' There are 14 rows, giving 56 bytes at 864–919. Rows 3–11 are patched from the form
        ' below, by position.
        WideRegTable = New Integer(,) {{18, 256, 0}, {18, 256, 0}, {21, 7936, 0}, {50, 30564, 0}, {52, 11145, 0}, _
                                       {58, 17603, 0}, {60, 6448, 0}, {63, 10706, 0}, {64, 48, 0}, {72, 8255, 0}, _
                                       {96, 4126, 0}, {98, 14183, 0}, {101, 138, 0}, {102, 65454, 0}}
        ' The wide table's row count goes at 638, next to the main table's count at 639.
        Channel_Data_Byte(638) = UBound(WideRegTable, 1) + 1
        ' 61503 is 0xF03F, which clears bits 6–11. The base 30564 becomes 28708, so a target power
        ' of 10 gives 28708 Or 640 = 29348.
        WideRegTable(3, 1) = WideRegTable(3, 1) And 61503 Or NumericUpDown_w_agc_target_pwr.Value << 6
        ' 65504 clears bits 0–4, so only 0–31 fit. The base 11145 becomes 11136, and a threshold
        ' of 9 gives back 11145.
        WideRegTable(4, 1) = WideRegTable(4, 1) And 65504 Or NumericUpDown_w_agc_thd.Value
        ' 64511 clears bit 10 only. With the box unchecked, 17603 becomes 16579.
        If Not CheckBoxsq_fm_modu_w.Checked Then WideRegTable(5, 1) = WideRegTable(5, 1) And 64511
        ' This row is rebuilt from scratch with no base value. The low threshold takes bits 0–6
        ' and the high threshold starts at bit 7, so a low value above 127 overlaps the high
        ' field. Rows 7, 10 and 11 follow the same pattern.
        WideRegTable(6, 1) = NumericUpDownpkdet_th_l_w.Value Or NumericUpDownpkdet_th_h_w.Value << 7
        WideRegTable(7, 1) = NumericUpDownrssi3_th_l_w.Value Or NumericUpDownrssi3_th_h_w.Value << 7
        ' 65503 clears bit 5. With the box unchecked, the base 48 becomes 16.
        If Not CheckBoxsq_pkdet_w.Checked Then WideRegTable(8, 1) = WideRegTable(8, 1) And 65503
        ' The text boxes are converted to integers before shifting. The opening threshold goes
        ' from bit 7 up and the closing threshold fills bits 0–6.
        WideRegTable(9, 1) = TextBox宽带噪声开启阀值.Text << 7 Or TextBox宽带关闭阀值.Text
        WideRegTable(10, 1) = NumericUpDownnnoise2_th_l_w.Value Or NumericUpDownnoise2_th_h_w.Value << 7
        WideRegTable(11, 1) = NumericUpDownwnmodu_th_l_w.Value Or NumericUpDownmodu_th_h_w.Value << 7
        For Channel = 0 To UBound(WideRegTable, 1)
            Channel_Data_Byte(TabAddr + 0 + Channel * 4) = WideRegTable(Channel, 0)
            Channel_Data_Byte(TabAddr + 1 + Channel * 4) = WideRegTable(Channel, 1) >> 8 And 255
            Channel_Data_Byte(TabAddr + 2 + Channel * 4) = WideRegTable(Channel, 1) And 255
            Channel_Data_Byte(TabAddr + 3 + Channel * 4) = WideRegTable(Channel, 2)
        Next

        '窄带
        TabAddr = 944
        ' This has the same 14-row layout as the wide table and goes at 944–999. The same rows are
        ' patched with the same masks, using the narrow-band controls.
        NarrowRegTable = New Integer(,) {{18, 256, 0}, {18, 256, 0}, {21, 4352, 0}, {50, 17557, 0}, {52, 11148, 0}, _
                                         {58, 16579, 0}, {60, 1031, 0}, {63, 10448, 0}, {64, 48, 0}, {72, 6709, 0}, _
                                         {96, 7095, 0}, {98, 5157, 0}, {101, 9364, 0}, {102, 60206, 0}}
        ' The base 17557 (0x4495) masks to 16405 before the target power is shifted into bits
        ' 6–11.
        NarrowRegTable(3, 1) = NarrowRegTable(3, 1) And 61503 Or NumericUpDown_n_agc_target_pwr.Value << 6
        NarrowRegTable(4, 1) = NarrowRegTable(4, 1) And 65504 Or NumericUpDown_n_agc_thd.Value
        If Not CheckBoxsq_fm_modu_n.Checked Then NarrowRegTable(5, 1) = NarrowRegTable(5, 1) And 64511
        NarrowRegTable(6, 1) = NumericUpDownpkdet_th_l_n.Value Or NumericUpDownpkdet_th_h_n.Value << 7
        NarrowRegTable(7, 1) = NumericUpDownrssi3_th_l_n.Value Or NumericUpDownrssi3_th_h_n.Value << 7
        If Not CheckBoxsq_pkdet_n.Checked Then NarrowRegTable(8, 1) = NarrowRegTable(8, 1) And 65503
        NarrowRegTable(9, 1) = TextBox窄带开启阀值.Text << 7 Or TextBox窄带关闭阀值.Text
        NarrowRegTable(10, 1) = NumericUpDownnnoise2_th_l_n.Value Or NumericUpDownnoise2_th_h_n.Value << 7
        NarrowRegTable(11, 1) = NumericUpDownwnmodu_th_l_n.Value Or NumericUpDownmodu_th_h_n.Value << 7
        For Channel = 0 To UBound(NarrowRegTable, 1)
            Channel_Data_Byte(TabAddr + 0 + Channel * 4) = NarrowRegTable(Channel, 0)
            Channel_Data_Byte(TabAddr + 1 + Channel * 4) = NarrowRegTable(Channel, 1) >> 8 And 255
            Channel_Data_Byte(TabAddr + 2 + Channel * 4) = NarrowRegTable(Channel, 1) And 255
            Channel_Data_Byte(TabAddr + 3 + Channel * 4) = NarrowRegTable(Channel, 2)
        Next

        '按键
        TabAddr = 1056
        ' Twenty bytes are copied unchanged to 1056–1075. The 255 entry is written as a real 0xFF
        ' byte.
        KeyMap = New Byte() {11, 9, 6, 3, 0, 8, 5, 2, 10, 7, 4, 1, 16, 17, 18, 15, 255, 14, 13, 12}
        For Channel = 0 To UBound(KeyMap, 1)
            Channel_Data_Byte(TabAddr + Channel) = KeyMap(Channel)
        Next

        '快捷键
        TabAddr = 1088
        ' Nineteen codes go to 1088–1106, one byte each, so every constant listed must be in
        ' 0–255.
        ShortCut = New Integer() {C_SHORTCUT_FM, C_SQL, C_SHORTCUT_MEM, C_MODE, C_POW, C_VOX, C_C, C_R, C_T, _
                                  C_SHORTCUT_SCAN, C_SHORTCUT_LOCK, C_SHORTCUT_R, C_SHORTCUT_DTMFCALL, C_SHORTCUT_HOMECH, _
                                  C_SHORTCUT_DIS, C_SHORTCUT_SAVECH, C_SHORTCUT_DIS, C_SHORTCUT_DIS, C_SHORTCUT_DIS}
        For Channel = 0 To UBound(ShortCut, 1)
            Channel_Data_Byte(TabAddr + Channel) = ShortCut(Channel)
        Next

        'VOX
        TabAddr = 1120
        ' These literal values are replaced entirely by the loops below and only set the array
        ' sizes (9 entries each).
        VoxOpen = New Integer() {135, 130, 122, 118, 116, 115, 114, 113, 112}
        VoxClose = New Integer() {135, 134, 125, 122, 119, 118, 117, 116, 115}
        For Channel = 0 To UBound(VoxOpen, 1)
            ' This interpolates from the level-1 value down in steps of (L1 − L9) / 9. The /
            ' operator works in floating point and the result is rounded into the Integer. With L1
            ' = 135 and L9 = 112, index 4 gives 135 − 230/9·4/10 = 124.78, stored as 125.
            VoxOpen(Channel) = TextBox调试VOX等级1级.Text - (TextBox调试VOX等级1级.Text - TextBox调试VOX等级9级.Text) * 10 / 9 * Channel / 10
        Next
        ' With the numbers above, index 8 would come out as 114.56, stored as 115. This line sets
        ' the last entry to the level-9 value exactly instead.
        VoxOpen(8) = TextBox调试VOX等级9级.Text
        For Channel = 0 To UBound(VoxOpen, 1)
            ' Each closing level is its opening level minus the single offset in the text box. For
            ' example, 125 − 3 = 122. A result below 0 cannot be stored as bytes below.
            VoxClose(Channel) = VoxOpen(Channel) - TextBoxVOX关闭阀值.Text
        Next
        For Channel = 0 To UBound(VoxOpen, 1)
            ' Nine 16-bit opening levels are written high byte first to 1120–1137.
            Channel_Data_Byte(TabAddr + Channel * 2 + 0) = VoxOpen(Channel) \ 256
            Channel_Data_Byte(TabAddr + Channel * 2 + 1) = VoxOpen(Channel) Mod 256
        Next
        ' The closing levels start at 1138, directly after the 18 bytes of opening levels, and run
        ' to 1155.
        TabAddr = 1138
        For Channel = 0 To UBound(VoxClose, 1)
            Channel_Data_Byte(TabAddr + Channel * 2 + 0) = VoxClose(Channel) \ 256
            Channel_Data_Byte(TabAddr + Channel * 2 + 1) = VoxClose(Channel) Mod 256
        Next

        TabAddr = 1168
        ' Only offsets +1 to +4 of each 8-byte group are written. Offsets 1168 and 1176 and the
        ' last three bytes of each group keep 0xFF.
        Channel_Data_Byte(TabAddr + 1) = TextBox宽CTC频偏.Text
        Channel_Data_Byte(TabAddr + 2) = TextBox宽DCS频偏.Text
        Channel_Data_Byte(TabAddr + 3) = TextBox宽DTMF幅度.Text
        Channel_Data_Byte(TabAddr + 4) = TextBox宽1750幅度.Text
        TabAddr = 1176
        Channel_Data_Byte(TabAddr + 1) = TextBox窄CTC频偏.Text
        Channel_Data_Byte(TabAddr + 2) = TextBox窄DCS频偏.Text
        Channel_Data_Byte(TabAddr + 3) = TextBox窄DTMF幅度.Text
        Channel_Data_Byte(TabAddr + 4) = TextBox窄1750幅度.Text

        TabAddr = 1184
        ' Fifteen bytes at 1184–1198 hold five groups of three, ordered by the index 1–5 in the
        ' control names. The narrow-band block at 1200–1214 repeats the same order.
        Channel_Data_Byte(TabAddr + 0) = NumericUpDown_正常_DEV_1_W.Value
        Channel_Data_Byte(TabAddr + 1) = NumericUpDown_特1_DEV_1_W.Value
        Channel_Data_Byte(TabAddr + 2) = NumericUpDown_特2_DEV_1_W.Value
        Channel_Data_Byte(TabAddr + 3) = NumericUpDown_正常_DEV_2_W.Value
        Channel_Data_Byte(TabAddr + 4) = NumericUpDown_特1_DEV_2_W.Value
        Channel_Data_Byte(TabAddr + 5) = NumericUpDown_特2_DEV_2_W.Value
        Channel_Data_Byte(TabAddr + 6) = NumericUpDown_正常_DEV_3_W.Value
        Channel_Data_Byte(TabAddr + 7) = NumericUpDown_特1_DEV_3_W.Value
        Channel_Data_Byte(TabAddr + 8) = NumericUpDown_特2_DEV_3_W.Value
        Channel_Data_Byte(TabAddr + 9) = NumericUpDown_正常_DEV_4_W.Value
        Channel_Data_Byte(TabAddr + 10) = NumericUpDown_特1_DEV_4_W.Value
        Channel_Data_Byte(TabAddr + 11) = NumericUpDown_特2_DEV_4_W.Value
        Channel_Data_Byte(TabAddr + 12) = NumericUpDown_正常_DEV_5_W.Value
        Channel_Data_Byte(TabAddr + 13) = NumericUpDown_特1_DEV_5_W.Value
        Channel_Data_Byte(TabAddr + 14) = NumericUpDown_特2_DEV_5_W.Value

        TabAddr = 1200
        Channel_Data_Byte(TabAddr + 0) = NumericUpDown_正常_DEV_1_N.Value
        Channel_Data_Byte(TabAddr + 1) = NumericUpDown_特1_DEV_1_N.Value
        Channel_Data_Byte(TabAddr + 2) = NumericUpDown_特2_DEV_1_N.Value
        Channel_Data_Byte(TabAddr + 3) = NumericUpDown_正常_DEV_2_N.Value
        Channel_Data_Byte(TabAddr + 4) = NumericUpDown_特1_DEV_2_N.Value
        Channel_Data_Byte(TabAddr + 5) = NumericUpDown_特2_DEV_2_N.Value
        Channel_Data_Byte(TabAddr + 6) = NumericUpDown_正常_DEV_3_N.Value
        Channel_Data_Byte(TabAddr + 7) = NumericUpDown_特1_DEV_3_N.Value
        Channel_Data_Byte(TabAddr + 8) = NumericUpDown_特2_DEV_3_N.Value
        Channel_Data_Byte(TabAddr + 9) = NumericUpDown_正常_DEV_4_N.Value
        Channel_Data_Byte(TabAddr + 10) = NumericUpDown_特1_DEV_4_N.Value
        Channel_Data_Byte(TabAddr + 11) = NumericUpDown_特2_DEV_4_N.Value
        Channel_Data_Byte(TabAddr + 12) = NumericUpDown_正常_DEV_5_N.Value
        Channel_Data_Byte(TabAddr + 13) = NumericUpDown_特1_DEV_5_N.Value
        Channel_Data_Byte(TabAddr + 14) = NumericUpDown_特2_DEV_5_N.Value
#End Region

#Region "静噪设置"
        TabAddr = 1280
        ' calculate_ad receives the start of a 16-byte slot and the level-1 and level-9 values.
        ' The eight slots fill 1280–1407: four wide-band slots, then the same four for narrow
        ' band.
        calculate_ad(TabAddr + 0, NumericUpDown_SQL1_49H_OPEN.Value, NumericUpDown_SQL9_49H_OPEN.Value)
        calculate_ad(TabAddr + 16, NumericUpDown_SQL1_49H_SHUT.Value, NumericUpDown_SQL9_49H_SHUT.Value)
        calculate_ad(TabAddr + 32, NumericUpDown_SQL1_NOISE_OPEN.Value, NumericUpDown_SQL9_NOISE_OPEN.Value)
        calculate_ad(TabAddr + 48, NumericUpDown_SQL1_NOISE_SHUT.Value, NumericUpDown_SQL9_NOISE_SHUT.Value)

        calculate_ad(TabAddr + 64, NumericUpDown_SQL1_49H_OPEN_N.Value, NumericUpDown_SQL9_49H_OPEN_N.Value)
        calculate_ad(TabAddr + 80, NumericUpDown_SQL1_49H_SHUT_N.Value, NumericUpDown_SQL9_49H_SHUT_N.Value)
        calculate_ad(TabAddr + 96, NumericUpDown_SQL1_NOISE_OPEN_N.Value, NumericUpDown_SQL9_NOISE_OPEN_N.Value)
        calculate_ad(TabAddr + 112, NumericUpDown_SQL1_NOISE_SHUT_N.Value, NumericUpDown_SQL9_NOISE_SHUT_N.Value)
#End Region

#Region "收发信道"
        ' TabAddr still holds 1280 from the squelch region, so the rows start at 1408, six bytes
        ' each. The string table begins at 1536, which leaves room for 21 rows (1408 + 21·6 =
        ' 1534).
        For Channel = 0 To DataGridView2.RowCount - 1
            ' The frequency cell is stored as a 16-bit value, high byte first.
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 0) = DataGridView2.Item("Column1_Freq", Channel).Value \ 256
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 1) = DataGridView2.Item("Column1_Freq", Channel).Value Mod 256
            ' Each of these four bytes is the cell value's position in its column's item list. A
            ' value missing from the list gives −1, which a Byte cannot hold, so the conversion
            ' throws.
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 2) = Column1_W_RSSI.Items.IndexOf(DataGridView2.Item("Column1_W_RSSI", Channel).Value)
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 3) = Column1_W_NOISE.Items.IndexOf(DataGridView2.Item("Column1_W_NOISE", Channel).Value)
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 4) = Column1_N_RSSI.Items.IndexOf(DataGridView2.Item("Column1_N_RSSI", Channel).Value)
            Channel_Data_Byte(TabAddr + 128 + Channel * 6 + 5) = Column1_N_NOISE.Items.IndexOf(DataGridView2.Item("Column1_N_NOISE", Channel).Value)
        Next
#End Region

#Region "常用字符串"
        TabAddr = 1536
        ' The fifty strings are packed back to back from 1536, with no separators or terminators.
        ' Later code finds each string by adding up the lengths of the strings before it. The
        ' spaces inside the quotes keep every string in a group the same length, and that equal
        ' length is relied on below.
        ReDim S1(49)
        S1(0) = "CO"
        S1(1) = "TO"
        S1(2) = "SE"
        S1(3) = "OFF "
        S1(4) = "ON  "
        S1(5) = "MANU"
        S1(6) = "AUTO"
        S1(7) = "AUTO"
        S1(8) = "OFF "
        S1(9) = "ON  "
        S1(10) = "Low "
        S1(11) = "High"

        S1(12) = "OFF     "
        S1(13) = "10Minute"
        S1(14) = "30Minute"
        S1(15) = "1 Hour  "
        S1(16) = "2 Hour  "
        S1(17) = "CH"
        S1(18) = "MR"
        S1(19) = "FR"
        S1(20) = "OFF "
        S1(21) = " +  "
        S1(22) = " -  "

        S1(23) = "5 KHz   "
        S1(24) = "6.25 KHz"
        S1(25) = "10 KHz  "
        S1(26) = "12.5 KHz"
        S1(27) = "25 KHz  "
        S1(28) = "DEL "
        S1(29) = "ADD "
        S1(30) = "OFF "
        S1(31) = "CAR "
        S1(32) = "QDT "
        S1(33) = "Wide    "
        S1(34) = "Narrow  "
        S1(35) = "1s  "
        S1(36) = "1.5s"
        S1(37) = "2s  "
        S1(38) = "2.5s"
        S1(39) = "3s  "

        S1(40) = "Carrier "
        S1(41) = "DTMF    "
        S1(42) = "QT      "
        S1(43) = "DTMF&QT "
        S1(44) = "DTMF|QT "
        S1(45) = "Voice 1 "
        S1(46) = "Voice 2 "
        S1(47) = "Voice 3 "
        S1(48) = "Voice 4 "
        S1(49) = "Voice 5 "

        ' TabAddr advances by each string's exact length. S1(3) therefore lands at 1542, and the
        ' 276 bytes in total end at 1811.
        For Channel = 0 To UBound(S1, 1)
            System.Text.Encoding.ASCII.GetBytes(S1(Channel), 0, S1(Channel).Length, Channel_Data_Byte, TabAddr)
            TabAddr = TabAddr + S1(Channel).Length
        Next
#End Region

#Region "写入扩展和Logo"
        TabAddr = 2560
        ' S2 has a single column, and each label gets a fixed 16-byte slot. The 41 slots cover
        ' 2560–3215, NUL-padded, with text longer than 16 characters cut off.
        ReDim S2(40, 0)
        S2(0, 0) = "Scan Mode"
        S2(1, 0) = "TOT Time"
        S2(2, 0) = "VOX Gain"
        S2(3, 0) = "CALL Bell"
        S2(4, 0) = "ROG Bell"
        S2(5, 0) = "Beep"
        S2(6, 0) = "Key Lock"
        S2(7, 0) = "MEM CH"
        S2(8, 0) = "Backlight"
        S2(9, 0) = "POW   "
        S2(10, 0) = "APO   "
        S2(11, 0) = "CTSCAN"
        S2(12, 0) = "DCSCAN"
        S2(13, 0) = "SQL   "
        S2(14, 0) = "SAV   "
        S2(15, 0) = "Display Mode"
        S2(16, 0) = "C Tone"
        S2(17, 0) = "R Tone"
        S2(18, 0) = "T Tone"
        S2(19, 0) = "OFFSET"
        S2(20, 0) = "SFT   "
        S2(21, 0) = "STEP "
        S2(22, 0) = "FMR   "
        S2(23, 0) = "SCN   "
        S2(24, 0) = "CH NAME"
        S2(25, 0) = "NAM"
        S2(26, 0) = "PRI CH"
        S2(27, 0) = "ANI Disp"
        S2(28, 0) = "BUS   "
        S2(29, 0) = "N/W   "
        S2(30, 0) = "VOXDEY"
        S2(31, 0) = "STE   "
        S2(32, 0) = "Scrambler"
        S2(33, 0) = "DTMF "
        S2(34, 0) = "SQ Mode"
        S2(35, 0) = "VOICE "
        S2(36, 0) = "Home CH"
        S2(37, 0) = "Companding"
        S2(38, 0) = "Whisper"
        S2(39, 0) = "Call List"
        S2(40, 0) = "Quick Call ID"
        For Channel = 0 To UBound(S2, 1)
            System.Text.Encoding.ASCII.GetBytes(S2(Channel, 0).PadRight(16, Chr(0)), 0, 16, Channel_Data_Byte, TabAddr + Channel * 16)
        Next

        TabAddr = 3584                                   '       [Extend Menu]
        ' This single fixed byte at 3584 precedes the item list written at 3616.
        Channel_Data_Byte(TabAddr + 0) = 16

        TabAddr = 3616
        ' S3, S4 and S5 are the item-code lists for the three Type_Mode cases: 36, 41 and 36
        ' codes. Each code must fit in a byte.
        ReDim S3(35)
        S3(0) = C_SCAN
        S3(1) = C_TOT
        S3(2) = C_VOX
        S3(3) = C_CAL
        S3(4) = C_ROG
        S3(5) = C_BEP
        S3(6) = C_KY
        S3(7) = C_MEM
        S3(8) = C_LED
        S3(9) = C_POW
        S3(10) = C_APO
        S3(11) = C_CTSCAN
        S3(12) = C_DCSCAN
        S3(13) = C_SQL
        S3(14) = C_SAV
        S3(15) = C_MODE
        S3(16) = C_C
        S3(17) = C_R
        S3(18) = C_T
        S3(19) = C_OFFSET
        S3(20) = C_SFT
        S3(21) = C_STEP
        S3(22) = C_FMR
        S3(23) = C_SCN

        S3(24) = C_NAME
        S3(25) = C_NAM
        S3(26) = C_STE
        S3(27) = C_LIGHT
        S3(28) = C_BUS
        S3(29) = C_VOXDEY
        S3(30) = C_NW
        S3(31) = C_PRI
        S3(32) = C_SCR
        S3(33) = C_SQMOD
        S3(34) = C_ANI
        S3(35) = C_DTMF

        ReDim S4(40)
        S4(0) = C_SCAN
        S4(1) = C_TOT
        S4(2) = C_VOX
        S4(3) = C_CAL
        S4(4) = C_ROG
        S4(5) = C_BEP
        S4(6) = C_KY
        S4(7) = C_MEM
        S4(8) = C_LED
        S4(9) = C_POW
        S4(10) = C_APO
        S4(11) = C_CTSCAN
        S4(12) = C_DCSCAN
        S4(13) = C_SQL
        S4(14) = C_SAV
        S4(15) = C_MODE
        S4(16) = C_C
        S4(17) = C_R
        S4(18) = C_T
        S4(19) = C_OFFSET
        S4(20) = C_SFT
        S4(21) = C_STEP
        S4(22) = C_NW
        S4(23) = C_FMR
        S4(24) = C_SCN

        S4(25) = C_NAME
        S4(26) = C_NAM
        S4(27) = C_STE
        S4(28) = C_LIGHT
        S4(29) = C_BUS
        S4(30) = C_VOXDEY
        S4(31) = C_PRI
        S4(32) = C_HomeCH
        S4(33) = C_COMP
        S4(34) = C_SCR
        S4(35) = C_WHISPER
        S4(36) = C_SQMOD

        S4(37) = C_ANI
        S4(38) = C_DTMF
        S4(39) = C_CallList
        S4(40) = C_QuickCallID

        ReDim S5(35)
        S5(0) = C_SCAN
        S5(1) = C_TOT
        S5(2) = C_VOX
        S5(3) = C_CAL
        S5(4) = C_ROG
        S5(5) = C_BEP
        S5(6) = C_KY
        S5(7) = C_MEM
        S5(8) = C_LED
        S5(9) = C_POW
        S5(10) = C_APO
        S5(11) = C_CTSCAN
        S5(12) = C_DCSCAN
        S5(13) = C_SQL
        S5(14) = C_SAV
        S5(15) = C_MODE
        S5(16) = C_C
        S5(17) = C_R
        S5(18) = C_T
        S5(19) = C_OFFSET
        S5(20) = C_SFT
        S5(21) = C_STEP
        S5(22) = C_NW
        S5(23) = C_FMR
        S5(24) = C_SCN
        S5(25) = C_NAME
        S5(26) = C_NAM
        S5(27) = C_STE
        S5(28) = C_LIGHT
        S5(29) = C_BUS
        S5(30) = C_VOXDEY
        S5(31) = C_PRI
        S5(32) = C_ANI
        S5(33) = C_DTMF
        S5(34) = C_SCR
        S5(35) = C_SQMOD

        ' The list is stored as a count byte at 3616 followed by one code per byte from 3617. The
        ' list that is written depends on Type_Mode.
        Select Case Type_Mode
            Case 0 'Standard
                Channel_Data_Byte(TabAddr + 0) = UBound(S3, 1) + 1
                For Channel = 0 To UBound(S3, 1)
                    Channel_Data_Byte(TabAddr + Channel + 1) = S3(Channel)
                Next

            Case 1

                Channel_Data_Byte(TabAddr + 0) = UBound(S4, 1) + 1

                For Channel = 0 To UBound(S4, 1)
                    Channel_Data_Byte(TabAddr + Channel + 1) = S4(Channel)
                Next

            ' Case Else takes its count from S3, which has the same 36 entries as the S5 list it
            ' writes.
            Case Else
                Channel_Data_Byte(TabAddr + 0) = UBound(S3, 1) + 1
                For Channel = 0 To UBound(S5, 1)
                    Channel_Data_Byte(TabAddr + Channel + 1) = S5(Channel)
                Next
        End Select
#End Region

        '*************************************************************
        '************		WRITE_EX_TAB			******************
        '*************************************************************

#Region "下载下拉选项卡"
        TabAddr = 3744
        ' Each entry starts as an index into S1. The loop below replaces it with the absolute
        ' address of that string. Entries 39 and 0 point at S1(0).
        ReDim AddrADSour(40)
        AddrADSour(0) = 0
        AddrADSour(1) = 3
        AddrADSour(2) = 3
        AddrADSour(3) = 3
        AddrADSour(4) = 3
        AddrADSour(5) = 3
        AddrADSour(6) = 5
        AddrADSour(7) = 3
        AddrADSour(8) = 7
        AddrADSour(9) = 10
        AddrADSour(10) = 12
        AddrADSour(11) = 3
        AddrADSour(12) = 3
        AddrADSour(13) = 3
        AddrADSour(14) = 3
        AddrADSour(15) = 17
        AddrADSour(16) = 3
        AddrADSour(17) = 3
        AddrADSour(18) = 3
        AddrADSour(19) = 3
        AddrADSour(20) = 20
        AddrADSour(21) = 23
        AddrADSour(22) = 3
        AddrADSour(23) = 28
        AddrADSour(24) = 3
        AddrADSour(25) = 3
        AddrADSour(26) = 3
        AddrADSour(27) = 3
        AddrADSour(28) = 30
        AddrADSour(29) = 33
        AddrADSour(30) = 35
        AddrADSour(31) = 3
        AddrADSour(32) = 3
        AddrADSour(33) = 3
        AddrADSour(34) = 40
        AddrADSour(35) = 45
        AddrADSour(36) = 3
        AddrADSour(37) = 3
        AddrADSour(38) = 3
        AddrADSour(39) = 0
        AddrADSour(40) = 3
        ' Entries 7, 26 and 36 set bit 8 with &H100. Every other length fits in the low byte.
        ReDim LenSour(40)
        LenSour(0) = &H2
        LenSour(1) = 9
        LenSour(2) = 10
        LenSour(3) = 4
        LenSour(4) = 4
        LenSour(5) = 2
        LenSour(6) = 2
        LenSour(7) = &H100 Or 0
        LenSour(8) = 3
        LenSour(9) = 2
        LenSour(10) = 5
        LenSour(11) = 51
        LenSour(12) = 104
        LenSour(13) = 10
        LenSour(14) = 2
        LenSour(15) = 3
        LenSour(16) = 51
        LenSour(17) = 51
        LenSour(18) = 51
        LenSour(19) = 0
        LenSour(20) = 3
        LenSour(21) = 5
        LenSour(22) = 2
        LenSour(23) = 2
        LenSour(24) = 44
        LenSour(25) = 2
        LenSour(26) = &H100 Or &H1
        LenSour(27) = 2
        LenSour(28) = 3
        LenSour(29) = 2
        LenSour(30) = 5
        LenSour(31) = 2
        LenSour(32) = 2
        LenSour(33) = 2
        LenSour(34) = 5
        LenSour(35) = 5
        LenSour(36) = &H100 Or 0
        LenSour(37) = 2
        LenSour(38) = 2
        LenSour(39) = 32
        LenSour(40) = 32

        ' AddrLRow gets one slot per LenSour entry and holds the width of the string each entry
        ' points at.
        ReDim AddrLRow(UBound(LenSour))

        ' This must run before the loop, which reads LenSour(15). An unchecked box lowers that
        ' entry from 3 to 2.
        If Not CheckBox_FRDispEn.Checked Then LenSour(15) = 2
        For Channel = 0 To UBound(LenSour)
            ' The width is taken from the first string of the group only. All strings in a group
            ' must therefore share that length, or the device reads misaligned text.
            AddrLRow(Channel) = S1(AddrADSour(Channel)).Length
            StrAddr = 1536
            ' This adds up the lengths of every string before the target. For index 23 that is
            ' 100, so the address becomes 1636.
            For Num_Flag = 0 To AddrADSour(Channel) - 1
                StrAddr = StrAddr + S1(Num_Flag).Length
            Next Num_Flag
            AddrADSour(Channel) = StrAddr
            ' Each entry is four bytes at 3744 + 4·i, with the address stored high byte first.
            ' 1636 gives 6 and 100.
            Channel_Data_Byte(TabAddr + Channel * 4 + 0) = AddrADSour(Channel) \ &H100
            Channel_Data_Byte(TabAddr + Channel * 4 + 1) = AddrADSour(Channel) Mod &H100
            ' The width goes in the high nibble, so widths 0–15 fit. A width of 16 shifts to 256
            ' and masks to 0. Width 8 gives 128.
            Channel_Data_Byte(TabAddr + Channel * 4 + 2) = AddrLRow(Channel) << 4 And 240
            ' This adds bit 8 of LenSour into the low bits of the same byte. With the lengths
            ' above it adds only 0 or 1, so entry 7 gets 64 + 1 = 65.
            Channel_Data_Byte(TabAddr + Channel * 4 + 2) += LenSour(Channel) \ &H100
            ' Entry 21 ends up as 6, 100, 128, 5. Entry 7 becomes 6, 6, 65, 0.
            Channel_Data_Byte(TabAddr + Channel * 4 + 3) = LenSour(Channel) Mod &H100
        Next
#End Region

#Region "调谐频率表(扫描音调)"

        TabAddr = &H1000

        ' There are 52 frequencies in Hz, written as 104 bytes at 4096–4199.
        ReDim ToneFreq(51)

        ToneFreq(0) = 262     'HZ
        ToneFreq(1) = 293     'HZ
        ToneFreq(2) = 329     'HZ
        ToneFreq(3) = 349     'HZ
        ToneFreq(4) = 392     'HZ
        ToneFreq(5) = 440     'HZ
        ToneFreq(6) = 494     'HZ
        ToneFreq(7) = 523     'HZ
        ToneFreq(8) = 586     'HZ
        ToneFreq(9) = 658     'HZ
        ToneFreq(10) = 697     'HZ
        ToneFreq(11) = 783     'HZ
        ToneFreq(12) = 879     'HZ
        ToneFreq(13) = 987     'HZ
        ToneFreq(14) = 1045     'HZ
        ToneFreq(15) = 1171     'HZ
        ToneFreq(16) = 1316     'HZ
        ToneFreq(17) = 1393     'HZ
        ToneFreq(18) = 1563     'HZ
        ToneFreq(19) = 1755     'HZ
        ToneFreq(20) = 1971     'HZ
        ToneFreq(21) = 440     '来电音(A4-A6)
        ToneFreq(22) = 485     '来电音(A4-A6)
        ToneFreq(23) = 531     '来电音(A4-A6)
        ToneFreq(24) = 576     '来电音(A4-A6)
        ToneFreq(25) = 621     '来电音(A4-A6)
        ToneFreq(26) = 667     '来电音(A4-A6)
        ToneFreq(27) = 712     '来电音(A4-A6)
        ToneFreq(28) = 757     '来电音(A4-A6)
        ToneFreq(29) = 803     '来电音(A4-A6)
        ToneFreq(30) = 848     '来电音(A4-A6)
        ToneFreq(31) = 893     '来电音(A4-A6)
        ToneFreq(32) = 939     '来电音(A4-A6)
        ToneFreq(33) = 984     '来电音(A4-A6)
        ToneFreq(34) = 1029     '来电音(A4-A6)
        ToneFreq(35) = 1075     '来电音(A4-A6)
        ToneFreq(36) = 1120     '来电音(A4-A6)
        ToneFreq(37) = 1165     '来电音(A4-A6)
        ToneFreq(38) = 1211     '来电音(A4-A6)
        ToneFreq(39) = 1256     '来电音(A4-A6)
        ToneFreq(40) = 1301     '来电音(A4-A6)
        ToneFreq(41) = 1347     '来电音(A4-A6)
        ToneFreq(42) = 1392     '来电音(A4-A6)
        ToneFreq(43) = 1437     '来电音(A4-A6)
        ToneFreq(44) = 1483     '来电音(A4-A6)
        ToneFreq(45) = 1528     '来电音(A4-A6)
        ToneFreq(46) = 1573     '来电音(A4-A6)
        ToneFreq(47) = 1619     '来电音(A4-A6)
        ToneFreq(48) = 1664     '来电音(A4-A6)
        ToneFreq(49) = 1709     '来电音(A4-A6)
        ToneFreq(50) = 1755     '来电音(A4-A6)
        ToneFreq(51) = 1800     '来电音(A4-A6)

        For Channel = 0 To UBound(ToneFreq)
            ' Each slot stores 16000000 \ frequency as a 16-bit value, high byte first. For
            ' example, 440 gives 36363, stored as 142 and 11; 1800 gives 8888, stored as 34 and
            ' 184. A frequency below 245 would not fit in 16 bits, and 0 throws
            ' DivideByZeroException.
            Channel_Data_Byte(TabAddr + Channel * 2) = (16000000 \ ToneFreq(Channel)) \ 256
            Channel_Data_Byte(TabAddr + Channel * 2 + 1) = (16000000 \ ToneFreq(Channel)) Mod 256
        Next
#End Region

#Region "提示音乐"

        TabAddr = &H1100
        ' GetMusicTAB fills the shared Temp_TAB array. The loop copies Temp_TAB(0) + 2 byte pairs
        ' starting at Temp_TAB(0) itself. The slots from 0x1100 are 16 bytes apart, so a result
        ' fits its slot only while Temp_TAB(0) is at most 6.
        GetMusicTAB(JOP, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4368
        ' Temp_TAB is overwritten by every GetMusicTAB call. Each copy loop must therefore follow
        ' its own call before the next one is made.
        GetMusicTAB(B3, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4384
        GetMusicTAB(JOP1, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4400
        GetMusicTAB(B4_Temp, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4416
        GetMusicTAB(B7, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4432
        GetMusicTAB(JOP2, 4, 4)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4448
        GetMusicTAB(B6, 4, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4464
        GetMusicTAB(B9, 4, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4480
        GetMusicTAB(B12, 6, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4496
        GetMusicTAB(B4, 6, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4512
        GetMusicTAB(B5, 6, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4528
        GetMusicTAB(B8, 6, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4608
        ' From 4608 the slots are 64 bytes apart, so these four longer tunes may reach Temp_TAB(0)
        ' = 30 before running into the next slot.
        GetMusicTAB(Melody1, 5, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4672
        GetMusicTAB(Melody2, 26, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4736
        GetMusicTAB(Melody3, 26, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next

        TabAddr = 4800
        GetMusicTAB(Melody4, 26, 1)
        For Channel = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(TabAddr + Channel * 2) = Temp_TAB(Channel * 2)
            Channel_Data_Byte(TabAddr + 1 + Channel * 2) = Temp_TAB(Channel * 2 + 1)
        Next
#End Region

#Region "开关机"
        TabAddr = 4864
        ' The first byte is the entry count (30) and the second byte is fixed at 0. The pairs
        ' follow from offset 2.
        Channel_Data_Byte(TabAddr + 0) = 30

        Channel_Data_Byte(TabAddr + 0 + 1) = 0
        ' Pair n is written at 4864 + 2n and holds n + 21 followed by 10, so the first bytes run
        ' from 22 to 51.
        For AddrIdx = 1 To Channel_Data_Byte(TabAddr + 0)
            Channel_Data_Byte(TabAddr + AddrIdx * 2 + 0) = AddrIdx + 21
            Channel_Data_Byte(TabAddr + AddrIdx * 2 + 1) = 10
        Next

        Channel_Data_Byte(TabAddr + (Channel_Data_Byte(TabAddr + 0) + 1) * 2 + 0) = 253
        Channel_Data_Byte(TabAddr + (Channel_Data_Byte(TabAddr + 0) + 1) * 2 + 1) = 1
#End Region

#Region "差频和扩频"
        TabAddr = 6144

        TabAddr = 6224
        ' Two frequency bands follow, each written as a lower limit then an upper limit, in
        ' four-byte slots at 6224–6239.
        Channel_Freq_Write(TabAddr + 0, TextBoxSpread_MinBrand_1.Text)
        Channel_Freq_Write(TabAddr + 4, TextBoxSpread_MaxBrand_1.Text)
        TabAddr = 6232
        Channel_Freq_Write(TabAddr + 0, TextBoxSpread_MinBrand_2.Text)
        Channel_Freq_Write(TabAddr + 4, TextBoxSpread_MaxBrand_2.Text)
        '兼容标志
        TabAddr = 6240

        ' Byte 6240 packs three flags into bits 0, 1 and 2.
        Channel_Data_Byte(TabAddr + 0) = Get_Flag(CheckBoxChangeSTEPEn.Checked)
        Channel_Data_Byte(TabAddr + 0) += Get_Flag(CheckBox_FRDispEn.Checked) << 1
        Channel_Data_Byte(TabAddr + 0) += Get_Flag(CheckBox_ToneChangEn.Checked) << 2

        ' The selected index is stored directly. No selection gives −1, which a Byte cannot hold.
        Channel_Data_Byte(TabAddr + 1) = ComboBoxSpread_Type_Mode.SelectedIndex

        TabAddr = 6242

        ' CHSUM is stored high byte first. For example, 1000 gives 3 and 232.
        Channel_Data_Byte(TabAddr + 0) = CHSUM \ 256
        Channel_Data_Byte(TabAddr + 1) = CHSUM Mod 256

        '对比度
        TabAddr = 6244

        Channel_Data_Byte(TabAddr + 0) = NumericUpDown_对比度.Value
#End Region

#Region "扩展部分"
        TabAddr = 6256
        System.Text.Encoding.ASCII.GetBytes(LastProgrammeTime.PadRight(16), 0, 16, Channel_Data_Byte, TabAddr)
        TabAddr = 6272
        System.Text.Encoding.ASCII.GetBytes(LastProgrammeTime.PadRight(16), 0, 16, Channel_Data_Byte, TabAddr)
#End Region

#Region "DTMF区"
        TabAddr = 6288

        ' Unlike the ASCII fields, this uses the system's default encoding, one byte per
        ' GetDTMFNum lookup.
        tempa = System.Text.Encoding.Default.GetBytes(TextBoxPTTID.Text)

        ' Exactly 16 bytes are written. Positions past the end of the text get 255, and text
        ' beyond 16 bytes is ignored. Empty text gives an empty array whose UBound is −1, so all
        ' 16 bytes become 255.
        For i = 0 To 15
            If i > UBound(tempa, 1) Then
                Channel_Data_Byte(i + TabAddr) = 255
            Else
                Channel_Data_Byte(i + TabAddr) = GetDTMFNum(tempa(i))
            End If
        Next

        TabAddr = 6304
        tempa = System.Text.Encoding.Default.GetBytes(TextBox_ANI_EndTx.Text)

        For i = 0 To 15
            If i > UBound(tempa, 1) Then
                Channel_Data_Byte(i + TabAddr) = 255
            Else
                Channel_Data_Byte(i + TabAddr) = GetDTMFNum(tempa(i))
            End If
        Next

        '紧急报警码
        TabAddr = 6320

        ' The four codes take 8-byte slots at 6320, 6328, 6336 and 6344, each written by
        ' WriteDTMFCode.
        WriteDTMFCode(TabAddr, TextBox_紧急报警码.Text)

        TabAddr = 6328

        WriteDTMFCode(TabAddr, TextBox遥晕.Text)
        TabAddr = 6336

        WriteDTMFCode(TabAddr, TextBox遥毙.Text)

        TabAddr = 6344

        WriteDTMFCode(TabAddr, TextBox激活.Text)
#End Region

#Region "开机显示"
        TabAddr = 6352
        ' Empty text sets only the first byte to 0, leaving the other seven at 0xFF. Non-empty
        ' text fills all 8 bytes, NUL-padded and cut to 8 characters.
        If TextBox开机显示2.Text = "" Then
            Channel_Data_Byte(TabAddr) = 0
        Else
            System.Text.Encoding.ASCII.GetBytes(TextBox开机显示2.Text.PadRight(8, Chr(0)), 0, 8, Channel_Data_Byte, TabAddr)
        End If

        TabAddr = 6360
        If TextBox开机显示1.Text = "" Then
            Channel_Data_Byte(TabAddr) = 0
        Else
            System.Text.Encoding.ASCII.GetBytes(TextBox开机显示1.Text.PadRight(8, Chr(0)), 0, 8, Channel_Data_Byte, TabAddr)
        End If

        '频段设置进入密码

        TabAddr = 6368
        ' An empty password writes nothing here, so the bytes at 6368 keep their 0xFF fill.
        If TextBox频段1密码.Text = "" Then
        Else
            IntegerToBcd(TabAddr, TextBox频段1密码.Text)
        End If

        '发信道密码

        TabAddr = 6384
        If TextBox确认新密码.Text = "" Then
        Else
            ' Exactly four characters are stored at 6384–6387, padded with spaces. Longer text is
            ' cut off.
            System.Text.Encoding.ASCII.GetBytes(TextBox确认新密码.Text.PadRight(4), 0, 4, Channel_Data_Byte, TabAddr)
        End If

        TabAddr = 6392
        If TextBox_开机密码.Text = "" Then
        Else
            IntegerToBcd(TabAddr, TextBox_开机密码.Text)
        End If
        TabAddr = C_OFFSETAddress
        ' The offset value goes to the address held in C_OFFSETAddress rather than to a literal
        ' offset.
        SFT_Freq_Write(TabAddr, TextBox差频值.Text)

        TabAddr = 6579

        ' Dividing the combo text by 10 gives a Double, which is rounded into the byte. "100"
        ' stores 10, while "25" gives 2.5, which rounds to even and stores 2.
        Channel_Data_Byte(TabAddr + 0) = ComboBox预载波时间.Text / 10
        Channel_Data_Byte(TabAddr + 1) = ComboBox首位DTMF码延时.Text / 10
        Channel_Data_Byte(TabAddr + 2) = ComboBox特殊码延时.Text / 10
        Channel_Data_Byte(TabAddr + 3) = ComboBox数码间隔时间.Text / 10
        Channel_Data_Byte(TabAddr + 4) = ComboBox数码延时时间.Text / 10
        Channel_Data_Byte(TabAddr + 5) = ComboBox_DKey.SelectedIndex
        ' Byte 6585 holds the selected index in its low bits, with two flags at bits 2 and 3. An
        ' index above 3 would spill into those flags.
        Channel_Data_Byte(TabAddr + 6) = ComboBoxPTTID发射.SelectedIndex
        Channel_Data_Byte(TabAddr + 6) += Get_Flag(CheckBox发送ANI.Checked) << 2
        Channel_Data_Byte(TabAddr + 6) += Get_Flag(CheckBox侧音.Checked) << 3
        Channel_Data_Byte(TabAddr + 7) = ComboBox自动复位时间.SelectedIndex
        Channel_Data_Byte(TabAddr + 8) = ComboBox组码.SelectedIndex
        Channel_Data_Byte(TabAddr + 9) = ComboBox_帧解码超时.SelectedIndex
        Channel_Data_Byte(TabAddr + 10) = ComboBox_中间代码.SelectedIndex
        Channel_Data_Byte(TabAddr + 11) = ComboBox_自动应答.SelectedIndex

        ' Byte 6591 holds the selected index in bit 0 and a flag in bit 1.
        Channel_Data_Byte(TabAddr + 12) = ComboBox_DTMF信令.SelectedIndex
        Channel_Data_Byte(TabAddr + 12) += Get_Flag(CheckBox显示PTTID.Checked) << 1
#End Region

#Region "DTMF一般"
        TabAddr = 6656

        ' Thirty-two codes take 8 bytes each at 6656–6911. DataGridView3 must have at least 32
        ' rows, or the Item lookup throws.
        For Channel = 0 To 31
            WriteDTMFCode(Channel * 8 + TabAddr, DataGridView3.Item("ColumnDTMF码", Channel).Value)
        Next

#Region "写DTMF别名"
        TabAddr = 6912

        ' Aliases take 8 bytes each at 6912–7167, in the same row order as the codes above.
        For Channel = 0 To 31
            Try
                ' A cell holding Nothing also compares equal to "". Calling ToString on it then
                ' throws, so that case ends up in the Catch block.
                If DataGridView3.Item("Column别名", Channel).Value = "" Then
                    ' An empty alias becomes eight NULs. A non-empty alias is padded with spaces
                    ' on the next branch instead.
                    System.Text.Encoding.ASCII.GetBytes(DataGridView3.Item("Column别名", Channel).Value.ToString.PadRight(8, Chr(0)), 0, 8, Channel_Data_Byte, Channel * 8 + TabAddr)
                Else
                    System.Text.Encoding.ASCII.GetBytes(DataGridView3.Item("Column别名", Channel).Value.ToString.PadRight(8), 0, 8, Channel_Data_Byte, Channel * 8 + TabAddr)
                End If
            Catch ex As Exception
                ' Any failure reading the cell zeroes all eight bytes, which matches the result
                ' for an empty alias.
                Channel_Data_Byte(Channel * 8 + TabAddr + 0) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 1) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 2) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 3) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 4) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 5) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 6) = 0
                Channel_Data_Byte(Channel * 8 + TabAddr + 7) = 0
            End Try
        Next
#End Region
#End Region

#Region "收缩设置"
        TabAddr = 7424

        ' Bytes 7424–7439 take one option each. Offsets 5, 12 and 14 are not written and keep
        ' 0xFF.
        Channel_Data_Byte(TabAddr + 0) = ComboBox自动关机.SelectedIndex
        Channel_Data_Byte(TabAddr + 1) = ComboBox静噪等级.SelectedIndex
        Channel_Data_Byte(TabAddr + 2) = ComboBox声控增益.SelectedIndex
        Channel_Data_Byte(TabAddr + 3) = ComboBox超时禁发.SelectedIndex
        Channel_Data_Byte(TabAddr + 4) = ComboBox声控延时.SelectedIndex
        Channel_Data_Byte(TabAddr + 6) = ComboBox消除尾音.SelectedIndex
        ' Byte 7430 holds the index in its low bits and a flag at bit 6.
        Channel_Data_Byte(TabAddr + 6) += Get_Flag(CheckBox中功率.Checked) << 6
        Channel_Data_Byte(TabAddr + 7) = Get_Flag(CheckBox按键音.Checked)
        Channel_Data_Byte(TabAddr + 7) += Get_Flag(CheckBox省电.Checked) << 1
        ' Byte 7431 holds flags at bits 0 and 1 and an index at bits 6–7. An index above 3
        ' overflows the byte.
        Channel_Data_Byte(TabAddr + 7) += ComboBox紧急呼叫开关.SelectedIndex << 6
        ' Byte 7432 packs an index in bits 0–1, flags at bits 2, 4, 6 and 7, and a second index at
        ' bit 3. Any index wider than its field changes the neighbouring bits.
        Channel_Data_Byte(TabAddr + 8) = ComboBox扫描模式.SelectedIndex
        Channel_Data_Byte(TabAddr + 8) += Get_Flag(CheckBox收音机自动切换.Checked) << 2
        Channel_Data_Byte(TabAddr + 8) += ComboBox键盘锁.SelectedIndex << 3
        Channel_Data_Byte(TabAddr + 8) += Get_Flag(CheckBox显示信道别名.Checked) << 4
        Channel_Data_Byte(TabAddr + 8) += Get_Flag(CheckBox键锁定.Checked) << 6
        Channel_Data_Byte(TabAddr + 8) += Get_Flag(CheckBox扩频.Checked) << 7
        ' Byte 7433 packs an index in bits 0–1, another in bits 2–3, another in bits 4–6, and a
        ' flag at bit 7.
        Channel_Data_Byte(TabAddr + 9) = ComboBox背光灯.SelectedIndex
        Channel_Data_Byte(TabAddr + 9) += ComboBox工作模式.SelectedIndex << 2
        Channel_Data_Byte(TabAddr + 9) += ComboBoxDTMF工作状态.SelectedIndex << 4
        Channel_Data_Byte(TabAddr + 9) += Get_Flag(CheckBox启用收音机.Checked) << 7
        Channel_Data_Byte(TabAddr + 10) = ComboBoxCall铃.SelectedIndex
        Channel_Data_Byte(TabAddr + 11) = ComboBox发射结束音.SelectedIndex
        Channel_Data_Byte(TabAddr + 13) = ComboBox步进频率.SelectedIndex

        Channel_Data_Byte(TabAddr + 15) = ComboBox背光灯模式.SelectedIndex

        '--------------------------------------------------------------------------------------

        TabAddr = 7440

        ' Three channel indexes are stored as 16-bit values, high byte first, at 7440–7445. No
        ' selection gives −1, and its −1 low part cannot be stored.
        Channel_Data_Byte(TabAddr + 0) = ComboBox_HomeCH.SelectedIndex \ 256
        Channel_Data_Byte(TabAddr + 1) = ComboBox_HomeCH.SelectedIndex Mod 256

        Channel_Data_Byte(TabAddr + 2) = ComboBox优先信道.SelectedIndex \ 256
        Channel_Data_Byte(TabAddr + 3) = ComboBox优先信道.SelectedIndex Mod 256

        Channel_Data_Byte(TabAddr + 4) = ComboBox紧急信道.SelectedIndex \ 256
        Channel_Data_Byte(TabAddr + 5) = ComboBox紧急信道.SelectedIndex Mod 256

        Channel_Data_Byte(TabAddr + 6) = 0
        Channel_Data_Byte(TabAddr + 7) = 0

        '-----------------------------------------------
        TabAddr = 7472                               ' [Normal Saved Channels]

        ' A single channel record at 7472–7487 uses the same 16-byte layout as each per-channel
        ' record written below. Offset 15 keeps 0xFF.
        Channel_Freq_Write(TabAddr + 0, TextBox接收频率.Text)
        Channel_Freq_Write(TabAddr + 4, TextBox发射频率.Text)

        CTCSS_DCS_Freq_Write(TabAddr + 8, ComboBox亚音频解码.Text)
        CTCSS_DCS_Freq_Write(TabAddr + 10, ComboBox亚音频编码.Text)
        ' Byte 7484 packs an index in bits 0–1, then one-bit fields at bits 2–7 in the order
        ' shown.
        Channel_Data_Byte(TabAddr + 12) = ComboBox繁忙禁发.SelectedIndex
        Channel_Data_Byte(TabAddr + 12) += ComboBox宽窄带.SelectedIndex << 2
        Channel_Data_Byte(TabAddr + 12) += ComboBox_Companding.SelectedIndex << 3
        Channel_Data_Byte(TabAddr + 12) += ComboBox扫描添加.SelectedIndex << 4
        Channel_Data_Byte(TabAddr + 12) += ComboBox发射功率.SelectedIndex << 5
        Channel_Data_Byte(TabAddr + 12) += ComboBox_扰频.SelectedIndex << 6
        Channel_Data_Byte(TabAddr + 12) += ComboBoxDTMF.SelectedIndex << 7
        ' Byte 7485 holds an index in bits 0–2, a direction in bits 3–4, and single bits at 5 and
        ' 6.
        Channel_Data_Byte(TabAddr + 13) = ComboBox_静噪模式.SelectedIndex
        Channel_Data_Byte(TabAddr + 13) += ComboBox差频方向.SelectedIndex << 3
        Channel_Data_Byte(TabAddr + 13) += ComboBox倒频.SelectedIndex << 5
        Channel_Data_Byte(TabAddr + 13) += ComboBox_Whisper.SelectedIndex << 6
        Channel_Data_Byte(TabAddr + 14) = ComboBox_QuickCallID.SelectedIndex

        '--PTTID-------------------------------------------------------------

        TabAddr = 7488
        ' Bytes 7488–7495 are zeroed, and the ANI ID follows in the next eight bytes.
        For Channel = 0 To 7
            Channel_Data_Byte(TabAddr + Channel) = 0
        Next
        TabAddr = 7496

        WriteDTMFCode(TabAddr, TextBox_ANIID.Text)

        ' Each grid row maps to a 16-byte record at C_CHAddress + 16·row, an 8-byte name at
        ' C_CHNameAddress + 8·row, and an 8-byte ID at C_CHAniIdAddress + 8·row.
        For Channel = 0 To CHSUM - 1
            ' F_None is shared state, so it is reset for every row before the two frequency cells
            ' are tested.
            F_None = False
            ' A cell holding Nothing also compares equal to "". A row counts as empty only when
            ' both its receive and transmit cells are empty.
            If "" = DataGridView1.Item("Column接收频率", Channel).Value Then
                If "" = DataGridView1.Item("Column发射频率", Channel).Value Then
                    F_None = True
                End If
            End If
            If F_None = True Then
                ' An empty channel's record is all 0xFF and its name is all zeros. The channel is
                ' marked deleted in both status tables.
                For Num_Flag = 0 To 15
                    Channel_Data_Byte(Channel * 16 + Num_Flag + C_CHAddress) = &HFF
                Next

                CHStatus_Write(Channel, "删除", C_CHSaveTabAddress)
                CHStatus_Write(Channel, "删除", C_CHScanAddTabAddress)
                For Num_Flag = 0 To 7
                    Channel_Data_Byte(Channel * 8 + C_CHNameAddress + Num_Flag) = 0
                Next

                ' The ANI ID is written even for an empty channel, taken from that row's cell.
                WriteDTMFCode(Channel * 8 + C_CHAniIdAddress, DataGridView1.Item("ColumnANIID", Channel).Value)
            Else
                Channel_Freq_Write(Channel * 16 + C_CHAddress + 0, DataGridView1.Item("Column接收频率", Channel).Value)
                Channel_Freq_Write(Channel * 16 + C_CHAddress + 4, DataGridView1.Item("Column发射频率", Channel).Value)
                CTCSS_DCS_Freq_Write(Channel * 16 + C_CHAddress + 8, DataGridView1.Item("Column亚音频解码", Channel).Value)
                CTCSS_DCS_Freq_Write(Channel * 16 + C_CHAddress + 10, DataGridView1.Item("Column亚音频编码", Channel).Value)
                ' IndexOf gives -1 for a value not in the column's item list, such as an emptied
                ' cell; Math.Max stores it as the list's first item. Because the fields are
                ' combined with +=, an index wider than its field changes neighbouring bits.
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) = Math.Max(0, Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", Channel).Value))
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", Channel).Value)) << 2
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, ColumnCompanding.Items.IndexOf(DataGridView1.Item("ColumnCompanding", Channel).Value)) << 3

                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", Channel).Value)) << 4
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", Channel).Value)) << 5
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, Column扰频.Items.IndexOf(DataGridView1.Item("Column扰频", Channel).Value)) << 6
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 12) += Math.Max(0, ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", Channel).Value)) << 7
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 13) = Math.Max(0, Column静噪模式.Items.IndexOf(DataGridView1.Item("Column静噪模式", Channel).Value))
                ' The direction in bits 3–4 is computed by Get_SFT_Flag from the two frequencies,
                ' not read from a grid column.
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 13) += Get_SFT_Flag(DataGridView1.Item("Column接收频率", Channel).Value, DataGridView1.Item("Column发射频率", Channel).Value) << 3

                Channel_Data_Byte(Channel * 16 + C_CHAddress + 13) += Math.Max(0, Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", Channel).Value)) << 5
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 13) += Math.Max(0, ColumnWhisper.Items.IndexOf(DataGridView1.Item("ColumnWhisper", Channel).Value)) << 6
                Channel_Data_Byte(Channel * 16 + C_CHAddress + 14) = Math.Max(0, ColumnQuickCallID.Items.IndexOf(DataGridView1.Item("ColumnQuickCallID", Channel).Value))
                '------------------------------------------------------------------------
                If DataGridView1.Item("Column信道别名", Channel).Value = "" Then
                    For Num_Flag = 0 To 7
                        Channel_Data_Byte(Channel * 8 + C_CHNameAddress + Num_Flag) = 0
                    Next
                Else
                    System.Text.Encoding.ASCII.GetBytes(DataGridView1.Item("Column信道别名", Channel).Value.PadRight(8, Chr(0)), 0, 8, Channel_Data_Byte, Channel * 8 + C_CHNameAddress)
                End If
                WriteDTMFCode(Channel * 8 + C_CHAniIdAddress, DataGridView1.Item("ColumnANIID", Channel).Value)
                ' This index is not clamped. Any result other than 0, including −1 for a value not
                ' in the list, marks the channel as added in the scan table, even though byte 12
                ' above stored 0 for that field.
                If Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", Channel).Value) <> 0 Then
                    CHStatus_Write(Channel, "添加", C_CHScanAddTabAddress)
                Else
                    CHStatus_Write(Channel, "删除", C_CHScanAddTabAddress)
                End If

                ' Every non-empty channel is marked as added in the save table, whatever its other
                ' settings.
                CHStatus_Write(Channel, "添加", C_CHSaveTabAddress)
            End If
        Next
#End Region

    End Sub

End Class

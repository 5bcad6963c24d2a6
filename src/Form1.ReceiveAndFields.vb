' Runs the serial exchange that reads or writes the device memory, and converts the raw bytes of
' Channel_Data_Byte to and from display values. SerialPort1_DataReceived is a state machine on
' RS232State. State 0 waits for a handshake byte and sends the password. State 1 checks the
' password reply and sends the first data frame. State 2 handles one reply per memory block until
' Rw_EEPROM_Add_Length_ListIndex reaches Rw_EEPROM_Add_Length_ListSum, and then moves to state 3.
' Rs232Received_JS sets how many bytes each step waits for. The field helpers decode and encode
' frequencies, tone codes, names, DTMF strings, channel bitmaps and a melody string against that
' same buffer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub SerialPort1_DataReceived(sender As System.Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        ' Once F_RS232_End is set, incoming data is ignored entirely.
        If F_RS232_End = True Then
            Exit Sub
        End If

        ' The handler waits until a whole expected reply is buffered; DataReceived fires again as
        ' more bytes arrive, so a partial reply is simply left in the port until enough is there.
        If Me.SerialPort1.BytesToRead < Rs232Received_JS Then
            Exit Sub
        End If

        ' Bytes land at Rs232ReceivedBuffer_Index, which is 1 while the body of a read reply is
        ' awaited, so the leading byte already stored at position 0 is kept.
        SerialPort1.Read(Rs232ReceivedBuffer, Rs232ReceivedBuffer_Index, Rs232Received_JS)

        Select Case RS232State
            Case 0
                If (Rs232ReceivedBuffer(0) = C_UART_COM_TRUE) Then
                    RS232Time = C_UART_TIMEOUT
                    ChangeCOM_CNT = 0
                    RS232State = 1
                    ' From here state 1 waits for 18 bytes but judges only the first of them.
                    Rs232Received_JS = 18
                    Me.SerialPort1.DiscardNull = False

                    ' The frame is the three password bytes followed by a check byte from Get_XOR
                    ' over the first three.
                    Rs232SendBuffer(0) = Password_Byte_Tab(0)
                    Rs232SendBuffer(1) = Password_Byte_Tab(1)
                    Rs232SendBuffer(2) = Password_Byte_Tab(2)
                    Rs232SendBuffer(3) = Get_XOR(Rs232SendBuffer, 3)
                    SerialPort1.Write(Rs232SendBuffer, 0, 4)
                ElseIf (Rs232ReceivedBuffer(0) = C_UART_COM_ERROR) Then
                    ' On a rejected handshake the exchange goes back to single-byte replies and
                    ' restarts from UART_Send_COM_START.
                    ChangeCOM_CNT = 0
                    Rs232Received_JS = 1
                    UART_Send_COM_START()
                End If
            Case 1
                If (Rs232ReceivedBuffer(0) = C_UART_COM_TRUE) Then
                    RS232Time = C_UART_TIMEOUT
                    RS232State = 2
                    Me.SerialPort1.DiscardNull = False
                    ' MscommCom picks the direction, so the first block is sent as a write frame
                    ' or a read request.
                    Select Case MscommCom
                        Case "Write", "Write_DebugP", "Write_All", "Write_Password"
                            Tx_WriteDataCOM_Frame()
                        Case "Read", "Read_DebugP", "Read_Password"
                            Tx_ReadDataCOM_Frame()
                    End Select
                Else
                    ' On a wrong password Timer1 is stopped and state 4 is entered, where later
                    ' replies are read and discarded.
                    Timer1.Enabled = False
                    Select Case Language
                        Case "en"
                            MsgBox("Parrword Error,Failed to respond, please try again!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHS"
                            MsgBox("写频密码错误，请重输或检测线路!!!", MsgBoxStyle.Exclamation, Type)
                    End Select

                    RS232State = 4
                End If
            Case 2
                Me.SerialPort1.DiscardNull = False
                Select Case MscommCom
                    Case "Write", "Write_DebugP", "Write_All", "Write_Password"
                        Select Case Rs232ReceivedBuffer(0)
                            Case C_UART_COM_TRUE
                                RS232Time = C_UART_TIMEOUT
                                ' Each acknowledgement finishes one block; once every listed block
                                ' is done the session ends through state 3 and RS232_SendCom(1),
                                ' otherwise the next block is sent.
                                Rw_EEPROM_Add_Length_ListIndex = Rw_EEPROM_Add_Length_ListIndex + 1
                                If (Rw_EEPROM_Add_Length_ListIndex >= Rw_EEPROM_Add_Length_ListSum) Then
                                    RS232State = 3
                                    RS232_Wait = 0
                                    Rs232Received_JS = 1
                                    RS232_SendCom(1)
                                Else
                                    Tx_WriteDataCOM_Frame()
                                End If
                            Case C_UART_COM_ERROR
                                ' An error reply resends the last write frame; its length is byte
                                ' 3 of the frame plus 5, so a length byte of 16 resends 21 bytes.
                                Me.SerialPort1.Write(Rs232SendBuffer, 0, Rs232SendBuffer(3) + 4 + 1)
                        End Select
                    Case "Read", "Read_DebugP", "Read_Password"
                        Select Case Rs232ReceivedBuffer(0)
                            Case &H55 ' 'U'
                                RS232Time = C_UART_TIMEOUT
                                ' A read reply is taken in two steps: first only its leading 'U'
                                ' byte, then byte 3 of the request plus 4 more bytes stored after
                                ' it; with a length byte of 16 the second step waits for 20 bytes.
                                If (Rs232Received_JS = 1) Then
                                    Rs232Received_JS = Rs232SendBuffer(3) + 4
                                    Rs232ReceivedBuffer_Index = 1
                                Else
                                    ' The index is reset before the data is copied, so the next
                                    ' reply starts again at position 0.
                                    Rs232ReceivedBuffer_Index = 0
                                    WriteDataToPC_EEPROM_Byte()
                                    Rw_EEPROM_Add_Length_ListIndex = Rw_EEPROM_Add_Length_ListIndex + 1
                                    If (Rw_EEPROM_Add_Length_ListIndex >= Rw_EEPROM_Add_Length_ListSum) Then
                                        RS232_Wait = 0
                                        RS232State = 3
                                        RS232_SendCom(0)
                                    Else
                                        Tx_ReadDataCOM_Frame()
                                    End If
                                End If
                            Case C_UART_COM_ERROR
                                ' An error on a read resends the 5-byte read request.
                                Me.SerialPort1.Write(Rs232SendBuffer, 0, 5)
                        End Select

                End Select
            ' In states 3 and 4 the bytes are consumed with no further action.
            Case 3
            Case 4
        End Select
    End Sub

    ''' <summary>
    ''' Reads four bytes stored most significant first; they are reversed because BitConverter reads
    ''' the host's little-endian order.
    ''' </summary>
    Public Function Channel_Freq(ByVal Address As Integer)
        Dim temp_Num As Integer
        Dim FreqBytes As Byte()
        Dim TEMP_TX As Double
        Dim Str_TX As String
        ReDim FreqBytes(3)
        TEMP_TX = 0
        Str_TX = ""

        For temp_Num = 0 To 3 Step 1
            FreqBytes(3 - temp_Num) = Channel_Data_Byte(Address + temp_Num)
        Next

        ' For example, bytes 08 A4 86 40 give 145000000, which is shown as "145.00000".
        TEMP_TX = BitConverter.ToUInt32(FreqBytes, 0)

        ' Values outside MinFreq to MaxFreq are returned as an empty string, so a blank or erased
        ' channel shows no frequency.
        If (MaxFreq >= TEMP_TX) Then
            If (TEMP_TX >= MinFreq) Then
                TEMP_TX = TEMP_TX / 1000000
                Str_TX = String.Format("{0:000.00000}", TEMP_TX)
            Else
                Str_TX = ""
            End If
        Else
            Str_TX = ""
        End If

        Return Str_TX
    End Function

    ''' <summary>
    ''' Decodes the same way as Channel_Freq, but it checks SFTMinFreq and SFTMaxFreq and returns
    ''' "000.00000" instead of blank when the value is out of range.
    ''' </summary>
    Public Function SFT_Freq(ByVal Address As Integer)
        Dim temp_Num As Integer
        Dim FreqBytes As Byte()
        Dim TEMP_TX As Double
        Dim Str_TX As String
        ReDim FreqBytes(3)
        TEMP_TX = 0
        Str_TX = ""

        For temp_Num = 0 To 3 Step 1
            FreqBytes(3 - temp_Num) = Channel_Data_Byte(Address + temp_Num)
        Next

        TEMP_TX = BitConverter.ToUInt32(FreqBytes, 0)

        If (SFTMaxFreq >= TEMP_TX) Then
            If (TEMP_TX >= SFTMinFreq) Then
                TEMP_TX = TEMP_TX / 1000000
                Str_TX = String.Format("{0:000.00000}", TEMP_TX)
            Else
                Str_TX = "000.00000"
            End If
        Else
            Str_TX = "000.00000"
        End If

        Return Str_TX

    End Function

    ''' <summary>
    ''' Builds a six-character name by looking up each byte in ASCII_TAB; a byte past the end of the
    ''' table adds nothing, and trailing spaces are trimmed.
    ''' </summary>
    Public Function Channel_Name(ByVal Address As Integer)
        Dim I As Integer
        Dim temp_Str As String
        temp_Str = ""
        For I = 0 To 5 Step 1
            If (Channel_Data_Byte(I + Address) > UBound(ASCII_TAB)) Then
                temp_Str = temp_Str + ""
            Else
                temp_Str = temp_Str + ASCII_TAB(Channel_Data_Byte(I + Address))
            End If
        Next
        Return RTrim(temp_Str)
    End Function

    ''' <summary>
    ''' The two bytes are turned into a four-digit hex string, and FFFF means no tone, so the
    ''' caller's Temp_Name is shown.
    ''' </summary>
    Public Function CTCSS_DCS_Freq(ByVal Address As Integer, ByVal Temp_Name As String)
        Dim I As Integer
        Dim temp_Value As String
        Dim Temp_Num() As Byte
        Dim TempF As Double
        ReDim Temp_Num(0)

        temp_Value = ""
        For I = 0 To 1 Step 1
            Temp_Num(0) = Channel_Data_Byte(Address + I)
            temp_Value = temp_Value + BitConverter.ToString(Temp_Num)
        Next

        If (temp_Value = "FFFF") Then
            temp_Value = Temp_Name
        Else
            If ((Channel_Data_Byte(Address) And &H20) <> 0) Then
                TempF = CLng("&H" & temp_Value) And &H1FFL
                I = Oct(TempF)
                If (Channel_Data_Byte(Address) And &H80) Then
                    temp_Value = "D" + String.Format("{0:D3}", I) + "I"
                Else
                    temp_Value = "D" + String.Format("{0:D3}", I) + "N"
                End If

            Else
                ' Otherwise the value is a tone in tenths, so bytes 03 71 give 881 and the result
                ' is "88.1".
                TempF = CDbl("&H" + temp_Value) / 10
                temp_Value = String.Format("{0:###.0}", TempF)
            End If
        End If

        Return temp_Value
    End Function

    ''' <summary>
    ''' Stores the value times one million as a UInt32, most significant byte first, so 145.0 writes
    ''' 08 A4 86 40, the inverse of Channel_Freq; a negative or too-large value throws an
    ''' OverflowException on conversion.
    ''' </summary>
    Public Sub Channel_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_F As UInt32
        Dim Temp_List As Byte()
        Temp_F = Temp_Value * 1000000
        Temp_List = BitConverter.GetBytes(Temp_F)
        Channel_Data_Byte(0 + Address) = Temp_List(3)
        Channel_Data_Byte(1 + Address) = Temp_List(2)
        Channel_Data_Byte(2 + Address) = Temp_List(1)
        Channel_Data_Byte(3 + Address) = Temp_List(0)
    End Sub

    Public Sub SFT_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_F As UInt32
        Dim Temp_List As Byte()
        Temp_F = Temp_Value * 1000000
        Temp_List = BitConverter.GetBytes(Temp_F)

        Channel_Data_Byte(0 + Address) = Temp_List(3)
        Channel_Data_Byte(1 + Address) = Temp_List(2)
        Channel_Data_Byte(2 + Address) = Temp_List(1)
        Channel_Data_Byte(3 + Address) = Temp_List(0)
    End Sub

    ''' <summary>
    ''' Encodes a tone or DCS string in the two-byte layout that CTCSS_DCS_Freq reads.
    ''' </summary>
    Public Sub CTCSS_DCS_Freq_Write(ByVal Address As Integer, ByVal Temp_string As String)
        Dim Temp_F As UInt32
        Dim Temp_List As Byte()

        If IsNumeric(Temp_string) Then
            ' A numeric tone is stored in tenths with the high byte first, so "88.1" becomes 03
            ' 71.
            Temp_F = CDbl(Temp_string) * 10
            Temp_List = BitConverter.GetBytes(Temp_F)
            Channel_Data_Byte(0 + Address) = Temp_List(1)
            Channel_Data_Byte(1 + Address) = Temp_List(0)
        Else
            If "D" = Temp_string.Substring(0, 1) Then
                ' The three digits are read as octal; "D023N" gives 23, which Hex turns into 13,
                ' producing bytes 00 13, and adding 0x28 gives 28 13.
                Temp_F = CUInt(Temp_string.Substring(1, 3))
                Channel_Data_Byte(1 + Address) = CLng("&H" & Hex("&O" & CStr(Temp_F))) And &HFF
                Channel_Data_Byte(0 + Address) = (CLng("&H" + Hex("&O" + CStr(Temp_F))) And &HFF00) >> 8
                ' "N" adds 0x28 (the DCS flag 0x20 plus 0x08), while any other fifth character
                ' adds 0xA8, which also sets the 0x80 inverted bit; the string needs at least five
                ' characters.
                If ("N" = Temp_string.Substring(4, 1)) Then
                    Channel_Data_Byte(0 + Address) = Channel_Data_Byte(0 + Address) + &H28
                Else
                    Channel_Data_Byte(0 + Address) = Channel_Data_Byte(0 + Address) + &HA8
                End If

            Else
                ' Any text that is neither numeric nor starts with D is stored as FFFF, which is
                ' read back as no tone.
                Channel_Data_Byte(1 + Address) = &HFF
                Channel_Data_Byte(0 + Address) = &HFF
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reduces any nonzero byte to 1.
    ''' </summary>
    Public Function Get_Flag(ByVal i As Byte)
        If (i = 0) Then
            i = 0
        Else
            i = 1
        End If
        Return i
    End Function

    ''' <summary>
    ''' Returns 0 for equal frequencies, 1 when transmit is above receive, and 2 when it is below.
    ''' </summary>
    Public Function Get_SFT_Flag(ByVal RxFreq As Double, ByVal TxFreq As Double)
        If RxFreq = TxFreq Then
            Return 0
        ElseIf TxFreq > RxFreq Then
            Return 1
        Else
            Return 2
        End If
    End Function


    Public Sub Get_Password()
        Dim I As Integer
        Dim TextBoxChar As Byte()


        ' Reading the password uses three fixed bytes instead of the text box.
        If F_ReadPassword = True Then
            Password_Byte_Tab(0) = &H35
            Password_Byte_Tab(1) = &H32
            Password_Byte_Tab(2) = &H30
        Else
            ' The text is converted with the system default encoding; only its first three bytes
            ' are used, and missing positions are padded with 0xFF.
            TextBoxChar = System.Text.Encoding.Default.GetBytes(TextBox写频密码.Text.ToString())
            For I = 0 To 2 Step 1
                If I > UBound(TextBoxChar) Then
                    Password_Byte_Tab(I) = &HFF
                Else
                    Password_Byte_Tab(I) = TextBoxChar(I)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the ASCII_TAB index whose character code equals the byte, or 0xFF when none matches,
    ''' so the result fits in one stored byte.
    ''' </summary>
    Public Function GetASCIINum(ByVal Temp As Byte)
        Dim i As Integer
        For i = 0 To UBound(ASCII_TAB)
            If (Asc(ASCII_TAB(i)) = Temp) Then
                Return i
            End If
        Next
        Return &HFF
    End Function
    Public Function GetASCIIIndex(ByVal TEMP_String As String)
        Dim i As Integer
        For i = 0 To UBound(ASCII_TAB)
            If (TEMP_String = ASCII_TAB(i)) Then
                Return i
            End If
        Next
        Return &HFF
    End Function

    ''' <summary>
    ''' Works like GetASCIINum, but against DTMF_Disp_TBL.
    ''' </summary>
    Public Function GetDTMFNum(ByVal Temp As Byte)
        Dim i As Integer
        For i = 0 To UBound(DTMF_Disp_TBL)
            If (Asc(DTMF_Disp_TBL(i)) = Temp) Then
                Return i
            End If
        Next
        Return &HFF
    End Function

    Public Sub WriteDTMFCode(ByVal Memory_Address As Integer, ByVal dtmfstr As String)
        Dim I As Integer
        Dim temp_str() As Byte
        Try
            temp_str = System.Text.Encoding.Default.GetBytes(dtmfstr)
        Catch ex As Exception
            temp_str = System.Text.Encoding.Default.GetBytes("")
        End Try

        For I = 0 To 15 Step 1
            ' A string that ends on an even position leaves the whole byte 0xFF; one that ends on
            ' an odd position fills the low nibble with 0xF.
            If (I > UBound(temp_str)) Then
                Channel_Data_Byte(I \ 2 + Memory_Address) = &HFF
                I = I + 1
                Channel_Data_Byte(I \ 2 + Memory_Address) = (Channel_Data_Byte(I \ 2 + Memory_Address) Or &H0)
            Else
                Channel_Data_Byte(I \ 2 + Memory_Address) = GetDTMFNum(temp_str(I)) << 4
                I = I + 1
                If (I > UBound(temp_str)) Then
                    Channel_Data_Byte(I \ 2 + Memory_Address) = (Channel_Data_Byte(I \ 2 + Memory_Address) Or &HF)
                Else
                    Channel_Data_Byte(I \ 2 + Memory_Address) = Channel_Data_Byte(I \ 2 + Memory_Address) Or GetDTMFNum(temp_str(I))
                End If
            End If
        Next
        ' The low nibble of the last byte is overwritten with the character count; for "123" the
        ' bytes become (1,2)(3,F) FF FF FF FF FF F3.
        Channel_Data_Byte(7 + Memory_Address) = (Channel_Data_Byte(7 + Memory_Address) And (&HF0)) Or temp_str.Length()
    End Sub

    ''' <summary>
    ''' Unpacks all 16 nibbles through DTMF_Disp_TBL, then cuts the result to the count held in the
    ''' low nibble of the last byte.
    ''' </summary>
    Public Function ReadDTMFCode(ByVal Memory_Address As Integer) As String
        Dim I As Integer
        Dim Temp_Str As String
        Temp_Str = ""

        For I = 0 To 7 Step 1
            Temp_Str = Temp_Str + DTMF_Disp_TBL((Channel_Data_Byte(I + Memory_Address) >> 4) And &HF)
            Temp_Str = Temp_Str + DTMF_Disp_TBL(((Channel_Data_Byte(I + Memory_Address) >> 0) And &HF))
        Next

        Temp_Str = Temp_Str.Substring(0, (Channel_Data_Byte(7 + Memory_Address) And &HF))
        Return Temp_Str
    End Function

    ''' <summary>
    ''' Each channel is one bit, most significant bit first, starting at Address; channel 10 uses
    ''' byte Address+1 with mask 0x20.
    ''' </summary>
    Public Sub CHStatus_Write(ByVal CHNo As Integer, ByVal COM As String, ByVal Address As Integer)
        Dim TEMP_Tab() As Byte
        ReDim TEMP_Tab(7)
        TEMP_Tab(0) = &H80
        TEMP_Tab(1) = &H40
        TEMP_Tab(2) = &H20
        TEMP_Tab(3) = &H10
        TEMP_Tab(4) = &H8
        TEMP_Tab(5) = &H4
        TEMP_Tab(6) = &H2
        TEMP_Tab(7) = &H1

        Address = Address + (CHNo >> 3)
        ' "删除" (delete) clears the bit and "添加" (add) sets it; any other command leaves the byte
        ' unchanged.
        If COM = "删除" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) And Not TEMP_Tab((CHNo And &H7))
        ElseIf COM = "添加" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) Or TEMP_Tab((CHNo And &H7))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same bit layout as CHStatus_Write and returns 1 when the channel's bit is set.
    ''' </summary>
    Public Function CHStatus_Read(ByVal CHNo As Integer, ByVal Address As Integer)
        Dim temp_bit As Byte
        Dim TEMP_Tab() As Byte
        ReDim TEMP_Tab(7)
        TEMP_Tab(0) = &H80
        TEMP_Tab(1) = &H40
        TEMP_Tab(2) = &H20
        TEMP_Tab(3) = &H10
        TEMP_Tab(4) = &H8
        TEMP_Tab(5) = &H4
        TEMP_Tab(6) = &H2
        TEMP_Tab(7) = &H1

        Address = Address + (CHNo >> 3)
        temp_bit = Channel_Data_Byte(Address) And TEMP_Tab(CHNo And &H7)
        If (temp_bit <> 0) Then
            Return 1
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Parses a melody string into Temp_TAB, where slot 0 is the note count, slot 1 is MuteDelay,
    ''' and later slots hold note codes and durations; the string must contain a terminating '0' or
    ''' '@', or Chars runs past its end and throws.
    ''' </summary>
    Public Sub GetMusicTAB(ByVal TEMP_String As String, ByVal TONEDelay As Integer, ByVal MuteDelay As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim Temp_note As Integer
        i = 0
        j = 2
        Temp_note = 0
        While True
            If (TEMP_String.Chars(i) = "|") Then
                i = i + 1
            End If
            If ((TEMP_String.Chars(i) = "0") Or (TEMP_String.Chars(i) = "@")) Then
                Temp_TAB(0) = Temp_note
                Temp_TAB(1) = MuteDelay
                If (TEMP_String.Chars(i) = "@") Then
                    Temp_TAB(j) = &HFE
                Else
                    Temp_TAB(j) = &HFF
                End If
                Temp_TAB(j + 1) = &HFF
                Return
            End If
            ' A digit from 1 to 7 becomes a note code: followed by ',' it gives 0 to 6, plain it
            ' gives 7 to 13, and followed by "'" it gives 14 to 20.
            If (Asc(TEMP_String.Chars(i)) > &H30 And Asc(TEMP_String.Chars(i)) < &H38) Then
                Temp_note = Temp_note + 1
                Select Case TEMP_String.Chars(i + 1)
                    Case ","
                        Temp_TAB(j) = Asc(TEMP_String.Chars(i)) - &H30 - 1
                        i = i + 2
                    Case "'"
                        Temp_TAB(j) = Asc(TEMP_String.Chars(i)) - &H30 + 14 - 1
                        i = i + 2
                    Case Else
                        Temp_TAB(j) = Asc(TEMP_String.Chars(i)) - &H30 + 7 - 1
                        i = i + 1
                End Select
                j = j + 1
            End If
            ' Each duration starts at TONEDelay; '-' adds TONEDelay, '_' halves it and '.' adds
            ' half. With TONEDelay 10, "1-2'0" gives 6,20,15,10, then FF FF, with a count of 2.
            Temp_TAB(j) = TONEDelay
            While (TEMP_String.Chars(i) = "-" _
            Or TEMP_String.Chars(i) = "_" _
            Or TEMP_String.Chars(i) = ".")
                Select Case TEMP_String.Chars(i)
                    Case "-"
                        Temp_TAB(j) = Temp_TAB(j) + TONEDelay
                    Case "_"
                        Temp_TAB(j) = Temp_TAB(j) / 2
                    Case "."
                        Temp_TAB(j) = Temp_TAB(j) + (Temp_TAB(j) / 2)
                End Select
                i = i + 1
            End While

            j = j + 1
        End While
    End Sub

End Class

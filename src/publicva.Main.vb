Partial Module publicva

    ''' <summary>
    ''' The program's start. Language must be set before Form1 is built, because its constructor
    ''' makes the UI culture from it; Form1_Load then takes the choice kept in the 语言 file.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()
        Language = "zh-CHS"
        Type = "TC-275"

        ' A frame is the command, two address bytes, the length, up to 255 data bytes and the XOR.
        ReDim Rs232SendBuffer(255 + 5)
        ReDim Rs232ReceivedBuffer(255 + 5)
        ReDim Channel_Data_Byte(C_DataTABSum)
        ReDim Password_Byte_Tab(2)
        ' GetMusicTAB writes up to index 2 * notes + 3, and the longest tune (Melody3) has 24 notes.
        ReDim Temp_TAB(51)
        DTMF_Disp_TBL = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "*", "#"}

        WR_Password_EEPROM_Add_Length_List = New UInt32(,) {{C_PasswordAddress, 3}}
        WR_DebugP_EEPROM_Add_Length_List = Add_Length_List(New UInt32() {&H20, &H2F, &H80, &H5FF, &H1850, &H188F}, New UInt32() {})

        Dim CHMsg() As UInt32 = New UInt32() {&H20, &H3F, &H1870, &H3B8F}
        WR_CHMsg_EEPROM_Add_Length_List = Add_Length_List(CHMsg, New UInt32() {})
        WR_CHMsg_EEPROM_Add_Length_List_Production = Add_Length_List(CHMsg, New UInt32() {&H1870})
        WR_CHMsg_EEPROM_Add_Length_List_factory = Add_Length_List(CHMsg, New UInt32() {&H20})
        WR_CHMsg_EEPROM_Add_Length_List_none = Add_Length_List(CHMsg, New UInt32() {&H20, &H1870})

        ' The whole radio, less the password block at &HA0.
        Dim EEPROM() As UInt32 = New UInt32() {&H0, &H3FFF}
        WR_EEPROM_Add_Length_List = Add_Length_List(EEPROM, New UInt32() {&HA0})
        WR_EEPROM_Add_Length_List_Production = Add_Length_List(EEPROM, New UInt32() {&HA0, &H1870})
        WR_EEPROM_Add_Length_List_factory = Add_Length_List(EEPROM, New UInt32() {&HA0, &H20})
        WR_EEPROM_Add_Length_List_none = Add_Length_List(EEPROM, New UInt32() {&HA0, &H20, &H1870})
        ReDim Rw_EEPROM_Add_Length_List(UBound(WR_EEPROM_Add_Length_List), 1)

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(Form1)
    End Sub

    ''' <summary>
    ''' Rows of (address, C_UART_RWDATALength) covering each inclusive range, given as start and end
    ''' pairs, less the rows that start at an address in Skip.
    ''' </summary>
    Private Function Add_Length_List(ByVal Ranges() As UInt32, ByVal Skip() As UInt32) As UInt32(,)
        Dim Rows As New List(Of UInt32)
        For i As Integer = 0 To UBound(Ranges) Step 2
            For Address As UInt32 = Ranges(i) To Ranges(i + 1) Step C_UART_RWDATALength
                If Array.IndexOf(Skip, Address) < 0 Then Rows.Add(Address)
            Next
        Next
        Dim List(Rows.Count - 1, 1) As UInt32
        For i As Integer = 0 To Rows.Count - 1
            List(i, 0) = Rows(i)
            List(i, 1) = C_UART_RWDATALength
        Next
        Return List
    End Function

End Module

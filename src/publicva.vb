' Holds the serial-link command codes, EEPROM address constants and the program-wide buffers,
' flags and counters used for reading and writing a device's memory over RS-232, with no logic of
' its own. Every member is Public in a module, so all code shares one copy, and values persist
' between calls until code resets them.
Partial Module publicva
    ''' <summary>
    ''' 16384 is &amp;H4000, larger than every address constant below; the highest, &amp;H3550, is
    ''' 13648.
    ''' </summary>
    Public Const C_DataTABSum As Integer = 16384

    ''' <summary>
    ''' Each code lies between &amp;H52 (82) and &amp;HA7 (167), so it fits a Byte buffer without
    ''' overflow despite the Integer type.
    ''' </summary>
    Public Const C_UART_COM_START As Integer = &HA7
    Public Const C_UART_COM_TRUE As Integer = &HA2
    Public Const C_UART_COM_ERROR As Integer = &HA1
    Public Const C_UART_COM_WRITEDATA As Integer = &H55
    Public Const C_UART_COM_READDATA As Integer = &H52
    Public Const C_UART_COM_CLOSE As Integer = &H53

    Public Const C_UART_COM_Restart As Byte = 1
    Public Const C_UART_COM_NotChanged As Byte = 0
    Public Const C_UART_COM_TX As Byte = 2
    Public Const C_UART_COM_RX As Byte = 3

    Public Const C_UART_RWDATALength As Byte = 16
    Public Const C_UART_TIMEOUT As Integer = 300
    Public Const C_PasswordAddress As Integer = &HAC
    Public Const C_FRAddress As Integer = &H1D40
    ''' <summary>
    ''' Region sizes follow from the gaps: &amp;H1D50 to &amp;H2D50 spans 4096 bytes, and &amp;H2D50
    ''' to &amp;H3550 spans 2048.
    ''' </summary>
    Public Const C_CHAddress As Integer = &H1D50
    Public Const C_CHNameAddress As Integer = &H2D50
    Public Const C_CHAniIdAddress As Integer = &H3550
    Public Const C_CHSaveTabAddress As Integer = &H1920
    ''' <summary>
    ''' Starts 64 bytes after C_CHSaveTabAddress, which is itself 32 bytes past C_OFFSETAddress.
    ''' </summary>
    Public Const C_CHScanAddTabAddress As Integer = &H1960
    Public Const C_OFFSETAddress As Integer = &H1900

    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until ReDim or assignment, so indexing one first
    ''' throws NullReferenceException.
    ''' </summary>
    Public Password_I2CAddress_TAB() As Integer

    Public ASCII_TAB() As String
    Public DTMF_Disp_TBL() As String
    Public Language As String
    Public Type As String
    Public F_COM_TrueOrFalse As Boolean
    Public F_RS232_EndOver As Boolean

    Public RS232_Wait As Integer
    Public F_None As Boolean
    Public Channel_Tabl As String

    Public Rs232ReceivedBuffer() As Byte
    Public Rs232SendBuffer() As Byte
    Public RS232State As Integer
    Public Rs232Received_JS As Integer

    Public RS232Time As Integer
    Public MSCommReconnectionCount As UInt32
    Public MscommCom As String
    Public F_RS232_End As Boolean
    Public Rw_EEPROM_Add_Length_ListIndex As UInt32
    ''' <summary>
    ''' Being UInt32, these counters raise OverflowException if decremented below zero under default
    ''' checked arithmetic.
    ''' </summary>
    Public Rw_EEPROM_Add_Length_ListSum As UInt32
    Public Rw_EEPROM_Add_Length_List(,) As UInt32
    Public Rs232ReceivedBuffer_Index As Integer
    Public DataTAB_Index As Integer
    Public rs232Add_index As Integer
    Public ChannelNo As Integer
    Public JianDouValue As Integer
    Public Channel_Data_Byte() As Byte
    Public Password_Byte_Tab() As Byte
    Public TX_Alert_Time() As Byte
    Public RX_Alert_Time() As Byte

    Public COM_Count As UInt32
    Public COM_SelectIndex As UInt32
    Public ChangeCOM_CNT As UInt32
    Public F_Debugging As Boolean
    Public F_Debugging_Type As Boolean

    Public F_WritePassword As Boolean
    Public F_ReadPassword As Boolean

    Public F_ReadSerialNo As Boolean
    Public Temp_TAB() As Integer

    Public EditCellComboBox As ComboBox '编辑CHName的BOX


    Public F_KeyPress As Boolean
    Public Type_Mode As Integer
    Public F_Type_Mode As Boolean
    Public CHNameColumnIndex As UInt32
    Public LastProgrammeTime As String

    ''' <summary>
    ''' Each list is Nothing until assigned, and the _Production, _factory and _none variants are
    ''' separate arrays.
    ''' </summary>
    Public WR_CHMsg_EEPROM_Add_Length_List(,) As UInt32
    Public WR_CHMsg_EEPROM_Add_Length_List_Production(,) As UInt32
    Public WR_CHMsg_EEPROM_Add_Length_List_factory(,) As UInt32
    Public WR_CHMsg_EEPROM_Add_Length_List_none(,) As UInt32
    Public WR_EEPROM_Add_Length_List(,) As UInt32
    Public WR_EEPROM_Add_Length_List_Production(,) As UInt32
    Public WR_EEPROM_Add_Length_List_factory(,) As UInt32
    Public WR_EEPROM_Add_Length_List_none(,) As UInt32

    Public WR_DebugP_EEPROM_Add_Length_List(,) As UInt32
    Public WR_Password_EEPROM_Add_Length_List(,) As UInt32

End Module

''' <summary>
''' The write prompt. Button1, or the first tick of Timer1 when a shortcut enabled it, builds the
''' image for the job that the four flags in publicva choose and starts the session; Timer1 then
''' follows it until RS232_Exit sets F_RS232_End.
''' </summary>
Public Class 写频提示框

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Command As String
        Dim List(,) As UInt32
        Dim NewPassword() As Byte
        Button1.Enabled = False
        If F_WritePassword Then
            Command = "Write_Password"
            List = WR_Password_EEPROM_Add_Length_List
            ' Three bytes, padded with &HFF as Get_Password pads the password it sends.
            NewPassword = System.Text.Encoding.Default.GetBytes(Form1.TextBox确认新密码.Text)
            For I As Integer = 0 To 2
                If I > UBound(NewPassword) Then
                    Channel_Data_Byte(C_PasswordAddress + I) = &HFF
                Else
                    Channel_Data_Byte(C_PasswordAddress + I) = NewPassword(I)
                End If
            Next
        Else
            If F_Debugging Then
                Command = "Write_DebugP"
                List = WR_DebugP_EEPROM_Add_Length_List
            ElseIf F_Debugging_Type Then
                Command = "Write_All"
                List = Date_List(WR_EEPROM_Add_Length_List, WR_EEPROM_Add_Length_List_Production, WR_EEPROM_Add_Length_List_factory, WR_EEPROM_Add_Length_List_none)
            Else
                Command = "Write"
                List = Date_List(WR_CHMsg_EEPROM_Add_Length_List, WR_CHMsg_EEPROM_Add_Length_List_Production, WR_CHMsg_EEPROM_Add_Length_List_factory, WR_CHMsg_EEPROM_Add_Length_List_none)
            End If
            LastProgrammeTime = Now.ToString("yyyyMMddHH:mm:ss")
            Form1.Channel_Data_Write()
        End If
        If Form1.RS232_StartInit(Command, List) Then
            ProgressBar写频.Maximum = UBound(List) + 1
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the list by the two date boxes: both ticked write both date rows, 投产 only leaves out
    ''' the &amp;H1870 row, 出厂 only the &amp;H20 row, neither leaves out both.
    ''' </summary>
    Private Function Date_List(ByVal Both(,) As UInt32, ByVal Production(,) As UInt32, ByVal factory(,) As UInt32, ByVal none(,) As UInt32) As UInt32(,)
        If Form1.CheckBox_投产日期.Checked And Form1.CheckBox_出厂日期.Checked Then Return Both
        If Form1.CheckBox_投产日期.Checked Then Return Production
        If Form1.CheckBox_出厂日期.Checked Then Return factory
        Return none
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Button1.Enabled Then
            Button1_Click(sender, e)
            Exit Sub
        End If
        ' A password error leaves the session in state 4 with Form1's timer stopped.
        If RS232State = 4 And Not F_RS232_End Then Form1.RS232_Exit()
        ProgressBar写频.Value = Math.Min(Rw_EEPROM_Add_Length_ListIndex, ProgressBar写频.Maximum)
        If F_RS232_End Then
            Timer1.Enabled = False
            Form1.FormClose("写频提示框")
        End If
    End Sub

End Class

''' <summary>
''' The read prompt. Button1 starts the session that the four flags in publicva choose, and
''' Timer1 follows it until RS232_Exit sets F_RS232_End.
''' </summary>
Public Class 读频提示框

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Command As String
        Dim List(,) As UInt32
        Button1.Enabled = False
        If F_ReadPassword Then
            Command = "Read_Password"
            List = WR_Password_EEPROM_Add_Length_List
        ElseIf F_Debugging Then
            Command = "Read_DebugP"
            List = WR_DebugP_EEPROM_Add_Length_List
        Else
            Command = "Read"
            List = WR_CHMsg_EEPROM_Add_Length_List
        End If
        If Form1.RS232_StartInit(Command, List) Then
            ProgressBar读频.Maximum = UBound(List) + 1
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A password error leaves the session in state 4 with Form1's timer stopped.
        If RS232State = 4 And Not F_RS232_End Then Form1.RS232_Exit()
        ProgressBar读频.Value = Math.Min(Rw_EEPROM_Add_Length_ListIndex, ProgressBar读频.Maximum)
        If F_RS232_End Then
            Timer1.Enabled = False
            Form1.FormClose("读频提示框")
        End If
    End Sub

End Class

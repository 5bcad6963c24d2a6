''' <summary>
''' The serial cable and the radio stand-in: socat makes the program's port and the radio's end of
''' a pseudo-terminal pair, and stubs/Radio answers on it from an image file. Connect also picks the
''' port in the program's 通信端口 list as a user does.
''' </summary>
Public Module Cable

    Public ReadOnly Port As String = "/dev/ttyUSB0"
    Public ReadOnly ImageFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "smp328u04-tests.img")
    Private ReadOnly RadioEnd As String = IO.Path.Combine(IO.Path.GetTempPath(), "smp328u04-tests-tty")
    Private Socat, Radio As Process

    Public Sub Connect(ByVal Image() As Byte)
        Dim F As Form1 = App.Main
        If Socat Is Nothing Then
            Socat = Run("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=" & RadioEnd)
            Wait(Function() IO.File.Exists(Port) AndAlso IO.File.Exists(RadioEnd))
        End If
        PowerOff()
        IO.File.WriteAllBytes(ImageFile, Image)
        Radio = Run("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Radio.exe") & """ " & RadioEnd & " " & ImageFile)
        UI(Sub()
               F.COMToolStripMenuItem.PerformClick()
               F.COMToolStripMenuItem.ComboBox.SelectedItem = Port
               F.ToolStripStatusLabel端口.Text = Port
               F.SerialPort1.PortName = Port
           End Sub)
    End Sub

    Private Function Run(ByVal Program As String, ByVal Arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False})
    End Function

    Public Sub PowerOff()
        If Radio IsNot Nothing AndAlso Not Radio.HasExited Then
            Radio.Kill()
            Radio.WaitForExit()
        End If
    End Sub

    Public Sub Unplug()
        PowerOff()
        If Socat IsNot Nothing AndAlso Not Socat.HasExited Then Socat.Kill()
    End Sub

    ''' <summary>The image as the radio saved it after the last session that wrote.</summary>
    Public Function Image() As Byte()
        Return IO.File.ReadAllBytes(ImageFile)
    End Function

    Public Function Filled(ByVal Value As Byte) As Byte()
        Dim Bytes(16383) As Byte
        For i As Integer = 0 To 16383
            Bytes(i) = Value
        Next
        Return Bytes
    End Function

    ''' <summary>Waits until the prompt has closed and RS232_Exit has closed the port after it.</summary>
    Public Sub Closed(ByVal Prompt As String)
        Wait(Function() FindForm(Prompt) Is Nothing AndAlso Not UI(Function() App.Main.SerialPort1.IsOpen), 60)
    End Sub

    ''' <summary>
    ''' Opens a prompt with Open, clicks its Button1 (unless a shortcut starts it) and waits until the
    ''' prompt has closed itself and the radio has saved what it was sent.
    ''' </summary>
    Public Sub Transfer(ByVal Prompt As String, ByVal Open As Action, Optional ByVal Click As Boolean = True)
        Dim Saved As Date = IO.File.GetLastWriteTimeUtc(ImageFile)
        Post(Open)
        Dim Shown As Form = WaitForm(Prompt)
        If Click Then
            UI(Sub()
                   If TypeOf Shown Is 写频提示框 Then
                       CType(Shown, 写频提示框).Button1.PerformClick()
                   Else
                       CType(Shown, 读频提示框).Button1.PerformClick()
                   End If
               End Sub)
        End If
        Closed(Prompt)
        If Prompt = "写频提示框" Then Wait(Function() IO.File.GetLastWriteTimeUtc(ImageFile) > Saved)
    End Sub

End Module

' Stand-in host, not part of the program: runs SMP328U04 under Mono and raises Form1.SerialPort1's
' DataReceived whenever bytes wait, since Mono never raises it (its internal OnDataReceived exists
' but nothing calls it). Run: mono Launcher.exe <path to SMP328U04.exe> [program arguments]
Imports System.IO
Imports System.IO.Ports
Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

Public Module Launcher
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    <STAThread>
    Sub Main(args As String())
        ' The program's .exe.config (binding redirects) is not read for a loaded assembly, so a
        ' reference that fails to bind is answered from the program's own folder.
        Dim folder = Path.GetDirectoryName(Path.GetFullPath(args(0)))
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(s, e)
                Dim file = Path.Combine(folder, New AssemblyName(e.Name).Name & ".dll")
                Return If(IO.File.Exists(file), Assembly.LoadFrom(file), Nothing)
            End Function
        Dim entry = Assembly.LoadFrom(args(0)).EntryPoint
        Start()
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {args.Skip(1).ToArray()}))
    End Sub

    ''' <summary>What Mono lacks, for the launcher and for the tests that run the program in-process.</summary>
    Public Sub Start()
        ' Mono's SerialPort.DiscardNull throws NotImplementedException when set, and the program
        ' sets it in every session, so the setter is made a no-op (Lib.Harmony).
        Dim harmony As New HarmonyLib.Harmony("SMP328U04.Launcher")
        harmony.Patch(GetType(SerialPort).GetProperty("DiscardNull").GetSetMethod(),
                      New HarmonyLib.HarmonyMethod(GetType(Launcher).GetMethod(NameOf(SkipOriginal))))
        Dim pump As New Thread(AddressOf RaiseDataReceived) With {.IsBackground = True}
        pump.Start()
    End Sub

    Public Function SkipOriginal() As Boolean
        Return False
    End Function

    ' One thread makes every call, so a call never starts while the previous one still runs.
    Sub RaiseDataReceived()
        Dim raise = GetType(SerialPort).GetMethod("OnDataReceived", Hidden, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim chars = GetType(SerialDataReceivedEventArgs).GetConstructor(Hidden, Nothing, {GetType(SerialData)}, Nothing).Invoke({SerialData.Chars})
        Do
            Thread.Sleep(5)
            Try
                Dim form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "Form1")
                If form Is Nothing Then Continue Do
                Dim port = TryCast(form.GetType().GetProperty("SerialPort1", Hidden).GetValue(form), SerialPort)
                Do While port IsNot Nothing AndAlso port.IsOpen
                    Dim waiting = port.BytesToRead
                    If waiting = 0 Then Exit Do
                    raise.Invoke(port, {chars})
                    If port.IsOpen AndAlso port.BytesToRead >= waiting Then Exit Do ' nothing taken: wait for more
                Loop
            Catch ex As TargetInvocationException ' thrown by the program's handler: show it
                Console.Error.WriteLine("DataReceived handler: " & ex.InnerException.ToString())
            Catch ex As Exception ' the port or the form closed between the checks
            End Try
        Loop
    End Sub
End Module

Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as it runs: started once through its own Sub Main on a UI thread of its own. Tests
''' act on the window through UI (Invoke), answer the message boxes it shows, and wait for its
''' dialogs.
''' </summary>
Public Module App

    Private Main_ As Form1

    Public ReadOnly Property Main As Form1
        Get
            If Main_ Is Nothing Then
                Launcher.Launcher.Start()
                Dim Ready As New ManualResetEvent(False)
                Dim Starter As New Thread(Sub()
                                              ' The loop goes idle only once Form1_Load has run.
                                              AddHandler Application.Idle, Sub() Ready.Set()
                                              publicva.Main()
                                          End Sub)
                Starter.SetApartmentState(ApartmentState.STA)
                Starter.IsBackground = True
                Starter.Start()
                Ready.WaitOne()
                Main_ = CType(WaitForm("Form1"), Form1)
            End If
            Return Main_
        End Get
    End Property

    Public Function UI(Of T)(ByVal Work As Func(Of T)) As T
        Return CType(Main_.Invoke(Work), T)
    End Function

    Public Sub UI(ByVal Work As Action)
        Main_.Invoke(Work)
    End Sub

    ''' <summary>Starts Work on the UI thread without waiting, for what opens a modal dialog.</summary>
    Public Sub Post(ByVal Work As Action)
        Main_.BeginInvoke(Work)
    End Sub

    Public Sub Wait(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 20)
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do Until Done()
            If Now > Until Then Throw New TimeoutException()
            Thread.Sleep(20)
        Loop
    End Sub

    Public Function FindForm(ByVal TypeName As String) As Form
        Return UI(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = TypeName AndAlso f.Visible))
    End Function

    Public Function WaitForm(ByVal TypeName As String) As Form
        Dim Found As Form = Nothing
        Wait(Function()
                 Found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = TypeName AndAlso f.Visible)
                 Return Found IsNot Nothing
             End Function)
        Return Found
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, through its protected On... method.</summary>
    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Args.GetType()}, Nothing).Invoke(Target, {Args})
    End Sub

    ''' <summary>Waits for a message box, closes it and returns its text.</summary>
    Public Function AnswerMessage() As String
        Dim Box As Form = WaitForm("MessageBoxForm")
        ' Mono's message box draws its text, kept in the field msgbox_text.
        Dim Text As String = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
        Wait(Function()
                 UI(Sub() Box.Close())
                 Return FindForm("MessageBoxForm") Is Nothing
             End Function)
        Return Text
    End Function

End Module

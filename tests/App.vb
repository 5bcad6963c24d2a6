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
    Private Starter As Thread

    Public ReadOnly Property Main As Form1
        Get
            If Main_ Is Nothing Then
                Launcher.Launcher.Start()
                Dim Ready As New ManualResetEvent(False)
                Starter = New Thread(Sub()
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

    ''' <summary>
    ''' Starts Work on the UI thread without waiting, for what opens a modal dialog; Finish waits for
    ''' the rest of it after the dialog.
    ''' </summary>
    Public Function Post(ByVal Work As Action) As IAsyncResult
        Return Main_.BeginInvoke(Work)
    End Function

    Public Sub Finish(ByVal Posted As IAsyncResult)
        Main_.EndInvoke(Posted)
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
        ' One round trip, so that the handler that showed the box has gone on past it.
        UI(Sub() Application.DoEvents())
        Return Text
    End Function

    ''' <summary>Ends the program's message loop, so that the test domain can unload.</summary>
    Public Sub Close()
        If Main_ Is Nothing Then Exit Sub
        Cable.Unplug()
        Main_.BeginInvoke(New Action(AddressOf Application.ExitThread))
        Starter.Join(10000)
    End Sub

End Module

''' <summary>
''' Every test class is in this collection; its fixture closes the program after the last test.
''' </summary>
<CollectionDefinition("Program")>
Public Class Program
    Implements ICollectionFixture(Of Program.Ending)

    Public Class Ending
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            App.Close()
        End Sub
    End Class

End Class

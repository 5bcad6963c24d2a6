Imports Xunit

''' <summary>
''' The window as Sub Main starts it, its file jobs and its exit.
''' </summary>
<Collection("Program")>
Public Class WindowTests

    <Fact>
    Public Sub Start_OpensTheWindowWithChannelsPortAndLanguage()
        Dim F As Form1 = App.Main
        ' The grid holds 199 channel rows from the start.
        Assert.Equal(199, UI(Function() F.DataGridView1.RowCount))
        ' At least one serial port must be listed, and the status bar must show the same port the
        ' combo box has chosen.
        Assert.True(UI(Function() F.COMToolStripMenuItem.ComboBox.Items.Count) > 0)
        Assert.Equal(UI(Function() F.COMToolStripMenuItem.ComboBox.Text), UI(Function() F.ToolStripStatusLabel端口.Text))
        ' The language applied at load names the grid's corner.
        Assert.Equal(If(publicva.Language = "en", "CH", "信道"), UI(Function() F.DataGridView1.TopLeftHeaderCell.Value))
    End Sub

    <Fact>
    Public Sub New_EmptiesChannelsAndResetsOptions()
        Dim F As Form1 = App.Main
        ' Three fields are changed first so New has something to reset; ToolStripButton1 is the
        ' toolbar's New button.
        UI(Sub()
               F.DataGridView1("Column接收频率", 3).Value = "145.00000"
               F.ComboBox静噪等级.SelectedIndex = 1
               F.TextBox开机显示1.Text = "X"
               F.ToolStripButton1.PerformClick()
           End Sub)
        Assert.Equal("", UI(Function() F.DataGridView1("Column接收频率", 3).Value))
        ' Squelch index 5 and the start-up text TC-275 are the reset values, unlike the 1 and X
        ' set above.
        Assert.Equal(5, UI(Function() F.ComboBox静噪等级.SelectedIndex))
        Assert.Equal("TC-275", UI(Function() F.TextBox开机显示1.Text))
    End Sub

    <Fact>
    Public Sub SaveThenOpen_ShowsTheSavedForm()
        Dim F As Form1 = App.Main
        Dim File As String = IO.Path.GetTempFileName()
        UI(Sub()
               ' The form is reset with New between saving and loading, so every value asserted
               ' below can only have come from the file.
               F.新建NToolStripMenuItem.PerformClick()
               F.DataGridView1("Column接收频率", 0).Value = "145.50000"
               F.DataGridView1.CurrentCell = F.DataGridView1("Column接收频率", 0)
               F.Channel_Reset()
               F.DataGridView1("Column信道别名", 0).Value = "HOME"
               F.TextBox开机显示2.Text = "SAVED"
               F.ComboBox声控增益.SelectedIndex = 3
               F.WriteLine_Text(File)
               F.新建NToolStripMenuItem.PerformClick()
               F.ReadLine_Text(File)
           End Sub)
        Assert.Equal("145.50000", UI(Function() F.DataGridView1("Column接收频率", 0).Value))
        Assert.Equal("HOME", UI(Function() F.DataGridView1("Column信道别名", 0).Value))
        Assert.Equal("SAVED", UI(Function() F.TextBox开机显示2.Text))
        Assert.Equal(3, UI(Function() F.ComboBox声控增益.SelectedIndex))
        ' A row that was never filled must still be empty after loading.
        Assert.Equal("", UI(Function() F.DataGridView1("Column接收频率", 1).Value))
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersion()
        Dim F As Form1 = App.Main
        ' The click is posted rather than run with UI, so the test thread stays free to wait for
        ' the box and close it.
        Post(Sub() F.关于TCToolStripMenuItem.PerformClick())
        Dim About As AboutBox关于 = CType(WaitForm("AboutBox关于"), AboutBox关于)
        Dim Version As String = UI(Function() About.LabelVersion.Text)
        UI(Sub() About.Close())
        ' A {0} left in the label would mean the version was never put into it; the next check
        ' wants all four parts, as in 1.2.3.4.
        Assert.DoesNotContain("{0}", Version)
        Dim Built As Version = GetType(Form1).Assembly.GetName().Version
        Assert.Contains(Built.Major & "." & Built.Minor & "." & Built.Build & "." & Built.Revision, Version)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        ' Touching App.Main makes sure the program's window is running before a second Form1 is
        ' built on the UI thread.
        App.Main.GetType()
        Dim Closed As Boolean = UI(Function()
                                       Dim Second As New Form1
                                       Second.Show()
                                       ' Exit must dispose this second window; IsDisposed is read
                                       ' in the same UI call, right after the click.
                                       Second.退出XToolStripMenuItem.PerformClick()
                                       Return Second.IsDisposed
                                   End Function)
        Assert.True(Closed)
    End Sub

End Class

Imports System.Text
Imports Xunit

''' <summary>
''' The prompts' sessions with the radio stand-in, as the menus and
''' buttons start them.
''' </summary>
<Collection("Program")>
Public Class RadioTests

    Private ReadOnly F As Form1 = App.Main

    Friend Shared Function Freq(ByVal Image() As Byte, ByVal Address As Integer) As UInteger
        Return CUInt(Image(Address)) << 24 Or CUInt(Image(Address + 1)) << 16 Or CUInt(Image(Address + 2)) << 8 Or Image(Address + 3)
    End Function

    Private Sub FillChannelOne()
        UI(Sub()
               F.新建NToolStripMenuItem.PerformClick()
               F.DataGridView1("Column接收频率", 0).Value = "145.50000"
               F.DataGridView1.CurrentCell = F.DataGridView1("Column接收频率", 0)
               F.Channel_Reset()
               F.DataGridView1("Column信道别名", 0).Value = "HOME"
               F.TextBox写频密码.Text = ""
           End Sub)
    End Sub

    Private Sub Dates(ByVal Production As Boolean, ByVal Factory As Boolean)
        UI(Sub()
               F.CheckBox_投产日期.Checked = Production
               F.CheckBox_出厂日期.Checked = Factory
           End Sub)
    End Sub

    <Fact>
    Public Sub Write_PutsChannelsAndDatesIntoTheRadio()
        Cable.Connect(Filled(&HFF))
        FillChannelOne()
        Dates(True, False)
        ' An emptied option cell (Ctrl+0 in the grid) is written as the list's first item.
        UI(Sub() F.DataGridView1("Column扰频", 0).Value = DBNull.Value)
        Transfer("写频提示框", Sub() F.写频WToolStripMenuItem.PerformClick())
        Dim Image() As Byte = Cable.Image()
        Assert.Equal(145500000UI, Freq(Image, &H1D50))
        Assert.Equal(&H30, Image(&H1D50 + 12))
        Assert.Equal("HOME" & New String(Chr(0), 4), Encoding.ASCII.GetString(Image, &H2D50, 8))
        Assert.Equal(publicva.LastProgrammeTime, Encoding.ASCII.GetString(Image, &H20, 16))
        Assert.Equal(publicva.LastProgrammeTime, Encoding.ASCII.GetString(Image, &H1880, 16))
        ' 出厂日期 is not ticked: its row is not sent.
        Assert.All(Image.Skip(&H1870).Take(16), Sub(b) Assert.Equal(&HFF, b))
    End Sub

    <Fact>
    Public Sub Read_BringsTheRadioBackIntoTheForm()
        Cable.Connect(Filled(&HFF))
        FillChannelOne()
        Dates(True, True)
        Transfer("写频提示框", Sub() F.ToolStripButton4.PerformClick())
        UI(Sub() F.新建NToolStripMenuItem.PerformClick())
        Assert.Equal("", UI(Function() F.DataGridView1("Column接收频率", 0).Value))
        Transfer("读频提示框", Sub() F.ToolStripButton5.PerformClick())
        Assert.Equal("145.50000", UI(Function() F.DataGridView1("Column接收频率", 0).Value))
        ' The alias comes back with its 8 bytes, padding included.
        Assert.Equal("HOME" & New String(Chr(0), 4), UI(Function() F.DataGridView1("Column信道别名", 0).Value))
        Assert.Equal("", UI(Function() F.DataGridView1("Column接收频率", 1).Value))
        Assert.StartsWith(publicva.LastProgrammeTime.Substring(0, 4) & "-", UI(Function() F.ToolStripStatusLabel_最后编辑日期.Text))
    End Sub

    <Fact>
    Public Sub NoRadio_GivesUpWithItsMessageAndClosesThePrompt()
        Cable.Connect(Filled(&HFF))
        ' The list is refreshed on click: a port gone from before the chosen one keeps the choice.
        UI(Sub()
               F.COMToolStripMenuItem.ComboBox.Items.Insert(0, "/dev/ttyUSB9")
               F.COMToolStripMenuItem.ComboBox.SelectedItem = Cable.Port
               F.COMToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Equal(Cable.Port, UI(Function() F.COMToolStripMenuItem.ComboBox.Text))
        Cable.PowerOff()
        Post(Sub() F.读频RToolStripMenuItem.PerformClick())
        Dim Prompt As 读频提示框 = CType(WaitForm("读频提示框"), 读频提示框)
        UI(Sub() Prompt.Button1.PerformClick())
        Assert.Contains("传输中断", AnswerMessage())
        Closed("读频提示框")
        Assert.True(UI(Function() Prompt.Button1.Enabled))
    End Sub

    <Fact>
    Public Sub ParameterWriteThenRead_GivesTheCalibrationBack()
        Cable.Connect(Filled(&HFF))
        Factory.Open()
        UI(Sub() F.NumericUpDownSI_CTRL0.Value = 99)
        Transfer("写频提示框", Sub() Factory.Click(F.Button3))
        Assert.Equal(99, Cable.Image()(144))
        UI(Sub() F.NumericUpDownSI_CTRL0.Value = 1)
        Transfer("读频提示框", Sub() Factory.Click(F.Button2))
        Assert.Equal(99D, UI(Function() F.NumericUpDownSI_CTRL0.Value))
        ' The band records read back through the band's own limits, and write again.
        Assert.Equal("136.00000", UI(Function() F.TextBoxSpread_MinBrand_1.Text))
        Transfer("写频提示框", Sub() Factory.Click(F.Button3))
        Assert.Equal(136000000UI, Freq(Cable.Image(), &H1850))
    End Sub

    <Fact>
    Public Sub WholeRadioWrite_SendsEveryBlockButPasswordAndUntickedDates()
        ' The stored password is "ZZZ" (&H5A), so the session needs it typed.
        Cable.Connect(Filled(&H5A))
        Factory.Open()
        Dates(False, False)
        ' F8, with its box ticked, opens the prompt and starts the write without a click.
        UI(Sub()
               F.TextBox写频密码.Text = "ZZZ"
               F.CheckBox整机快捷键.Checked = True
           End Sub)
        Transfer("写频提示框", Sub() Raise(F, "OnKeyDown", New KeyEventArgs(Keys.F8)), False)
        Dim Image() As Byte = Cable.Image()
        Assert.Equal("TC-275", Encoding.ASCII.GetString(Image, &H10, 6))
        Assert.Equal(&HFF, Image(&H3FF0))
        For Each Kept As Integer In {&HA0, &H20, &H1870}
            Assert.All(Image.Skip(Kept).Take(16), Sub(b) Assert.Equal(&H5A, b))
        Next
        UI(Sub() F.TextBox写频密码.Text = "")
    End Sub

    <Fact>
    Public Sub PasswordChange_GuardsTheNextWriteAndReadsBack()
        Cable.Connect(Filled(&HFF))
        FillChannelOne()
        UI(Sub() F.TextBox确认新密码.Text = "123")
        Transfer("写频提示框", Sub() Factory.Click(F.Button密码修改))
        Assert.Equal("123", Encoding.ASCII.GetString(Cable.Image(), &HAC, 3))

        ' The old (empty) password is refused: the password message, then the prompt closes.
        Post(Sub() F.写频WToolStripMenuItem.PerformClick())
        Dim Prompt As 写频提示框 = CType(WaitForm("写频提示框"), 写频提示框)
        UI(Sub() Prompt.Button1.PerformClick())
        Assert.Contains("密码错误", AnswerMessage())
        Closed("写频提示框")

        UI(Sub() F.TextBox写频密码.Text = "123")
        Transfer("写频提示框", Sub() F.写频WToolStripMenuItem.PerformClick())
        Assert.Equal(145500000UI, Freq(Cable.Image(), &H1D50))

        Transfer("读频提示框", Sub() Factory.Click(F.Button读密码))
        Assert.StartsWith("123", UI(Function() F.TextBox显示写频密码.Text))
        UI(Sub() F.TextBox写频密码.Text = "")
    End Sub

End Class

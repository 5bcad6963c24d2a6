Imports Xunit

''' <summary>
''' The flags switch every text between Chinese and English, keep the choice in the 语言 file
''' and keep the channel table.
''' </summary>
<Collection("Program")>
Public Class LanguageTests

    <Fact>
    Public Sub Flags_SwitchTextsKeepTheChoiceAndTheChannels()
        Dim F As Form1 = App.Main
        ' Kept is the 语言 file in the startup folder; each flag click rewrites it with the chosen
        ' language code, read back here with whitespace trimmed.
        Dim Kept As String = IO.Path.Combine(Application.StartupPath, "语言")
        UI(Sub()
               F.新建NToolStripMenuItem.PerformClick()
               F.DataGridView1("Column接收频率", 2).Value = "145.50000"
               ' Channel_Reset runs with row 2's frequency cell current; the asserts below expect
               ' that row to then hold a power option for the switch to translate.
               F.DataGridView1.CurrentCell = F.DataGridView1("Column接收频率", 2)
               F.Channel_Reset()
               F.ToolStripLabel2.PerformClick()
           End Sub)
        Assert.Equal("en", IO.File.ReadAllText(Kept).Trim())
        Assert.Equal("&File", UI(Function() F.文件FToolStripMenuItem.Text))
        Assert.Equal("Squelch", UI(Function() F.Label1.Text))
        Assert.Equal("New", UI(Function() F.ToolStripButton1.Text))
        ' The frequency must come through the switch unchanged, while the power cell follows the
        ' language: High in English, 高 in Chinese.
        Assert.Equal("145.50000", UI(Function() F.DataGridView1("Column接收频率", 2).Value))
        Assert.Equal("High", UI(Function() F.DataGridView1("Column发射功率", 2).Value))

        ' ToolStripLabel1 switches back, and the kept code is zh-CHS.
        UI(Sub() F.ToolStripLabel1.PerformClick())
        Assert.Equal("zh-CHS", IO.File.ReadAllText(Kept).Trim())
        Assert.Equal("文件(&F)", UI(Function() F.文件FToolStripMenuItem.Text))
        Assert.Equal("高", UI(Function() F.DataGridView1("Column发射功率", 2).Value))
        Assert.Equal("145.50000", UI(Function() F.DataGridView1("Column接收频率", 2).Value))
    End Sub

End Class

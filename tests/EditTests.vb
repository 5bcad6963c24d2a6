Imports Xunit

''' <summary>
''' The editing rules of the channel grid, the frequency panel, the DTMF
''' page, the factory door and the type and band boxes.
''' </summary>
<Collection("Program")>
Public Class EditTests

    ''' <summary>
    ''' App.Main is one Form1 for every test class, so grid rows, flags and text boxes carry over
    ''' from earlier tests; the tests that need an empty grid begin with 新建.
    ''' </summary>
    Private ReadOnly F As Form1 = App.Main

    ''' <summary>Types Text into a grid cell as a user does: edit, text, leave the cell.</summary>
    Private Sub Type(ByVal Grid As DataGridView, ByVal Column As String, ByVal Row As Integer, ByVal Text As String)
        ' The current cell must be set before BeginEdit, which opens the editor on the current
        ' cell; EndEdit then commits the text and runs the grid's end-of-edit handling. Callers
        ' run this on the UI thread through UI or Post.
        Grid.CurrentCell = Grid(Column, Row)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Text
        Grid.EndEdit()
    End Sub

    ''' <summary>
    ''' The grid belongs to the program's UI thread, so its values are read through Invoke.
    ''' </summary>
    Private Function Cell(ByVal Column As String, ByVal Row As Integer) As Object
        Return UI(Function() F.DataGridView1(Column, Row).Value)
    End Function

    <Fact>
    Public Sub FactoryChannels_FillEightyRowsFromTheRangeMinimum()
        UI(Sub()
               ' Row 150 gets a value so that the test can show that rows past the eighty filled
               ' ones are cleared.
               F.TextBoxMinFreqRang.Text = "144.00000"
               F.DataGridView1("Column接收频率", 150).Value = "145.00000"
               F.恢复出厂设置ToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Equal("144.00000", Cell("Column接收频率", 0))
        ' Rows go up by 0.0125 from the minimum: row 1 is 144.00000 + 0.0125 = 144.01250, and row
        ' 79 is 144 + 79 × 0.0125 = 144.98750. Aliases count from 1, so row 79 is CH.080.
        Assert.Equal("144.01250", Cell("Column发射频率", 1))
        Assert.Equal("144.98750", Cell("Column接收频率", 79))
        Assert.Equal("CH.080", Cell("Column信道别名", 79))
        Assert.Equal("", Cell("Column接收频率", 80))
        Assert.Equal("", Cell("Column接收频率", 150))

        ' Every combo cell is set, so the rows save, open and write whole.
        Dim File As String = IO.Path.GetTempFileName()
        UI(Sub()
               ' This is a save, clear and reopen cycle. 新建 empties the grid between the save and
               ' the reopen, so the checked values can only have come from the file.
               F.WriteLine_Text(File)
               F.新建NToolStripMenuItem.PerformClick()
               F.ReadLine_Text(File)
           End Sub)
        Assert.Equal("144.00000", Cell("Column接收频率", 0))
        Assert.Equal(UI(Function() F.ColumnCompanding.Items(0)), Cell("ColumnCompanding", 0))
        Assert.Equal(UI(Function() F.Column静噪模式.Items(0)), Cell("Column静噪模式", 0))
        ' Every byte of the image is &HFF, so the radio's stored password is &HFF &HFF &HFF. An
        ' empty password is padded to the same three bytes and is accepted.
        Cable.Connect(Cable.Filled(&HFF))
        UI(Sub() F.TextBox写频密码.Text = "")
        ' Transfer returns only after the prompt has closed and the radio has rewritten the image
        ' file.
        Transfer("写频提示框", Sub() F.写频WToolStripMenuItem.PerformClick())
        Assert.Equal(144000000UI, RadioTests.Freq(Cable.Image(), &H1D50))
    End Sub

    <Fact>
    Public Sub Grid_SnapsFrequenciesFillsNewRowsAndClearsRows()
        UI(Sub() F.新建NToolStripMenuItem.PerformClick())
        UI(Sub() Type(F.DataGridView1, "Column接收频率", 4, "145.007"))
        ' The typed 145.007 lies between 145.00625 and 145.01250 and comes back as the lower
        ' value. It is copied to the transmit cell, and row index 4 gets the alias CH.005.
        Assert.Equal("145.00625", Cell("Column接收频率", 4))
        Assert.Equal("145.00625", Cell("Column发射频率", 4))
        Assert.Equal("CH.005", Cell("Column信道别名", 4))

        ' Outside the range: the message, then the new row is empty again.
        Post(Sub() Type(F.DataGridView1, "Column接收频率", 5, "180"))
        Assert.Contains("5K", AnswerMessage())
        Assert.Equal("", Cell("Column接收频率", 5))
        Assert.Equal("", Cell("Column信道别名", 5))

        ' Emptying the receive frequency also empties the row's alias.
        UI(Sub() Type(F.DataGridView1, "Column接收频率", 4, ""))
        Assert.Equal("", Cell("Column信道别名", 4))

        UI(Sub()
               Type(F.DataGridView1, "Column接收频率", 6, "145.5")
               F.DataGridView1.CurrentCell = F.DataGridView1("Column发射频率", 6)
               ' The Delete key is raised through OnKeyDown, and it empties only the current
               ' transmit cell.
               Raise(F.DataGridView1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
           End Sub)
        Assert.Equal("", Cell("Column发射频率", 6))
    End Sub

    <Fact>
    Public Sub Grid_TakesTypedTonesIntoBothListsAndSetsTheSquelchMode()
        UI(Sub()
               F.新建NToolStripMenuItem.PerformClick()
               Type(F.DataGridView1, "Column接收频率", 0, "145.5")
               Type(F.DataGridView1, "Column亚音频解码", 0, "88.6")
               Type(F.DataGridView1, "Column亚音频编码", 0, "D024N")
               ' 300 is typed last to check that a value outside the tone lists is refused.
               Type(F.DataGridView1, "Column亚音频解码", 0, "300")
           End Sub)
        For Each Tone As String In {"88.6", "D024N"}
            ' A tone typed into either tone column is added to the item lists of both columns.
            Assert.Contains(Tone, UI(Function() F.Column亚音频解码.Items.Cast(Of Object).ToList()))
            Assert.Contains(Tone, UI(Function() F.Column亚音频编码.Items.Cast(Of Object).ToList()))
        Next
        Assert.DoesNotContain("300", UI(Function() F.Column亚音频解码.Items.Cast(Of Object).ToList()))
        ' A tone with DTMF off is mode 2; DTMF on raises it to 4.
        Assert.Equal(UI(Function() F.Column静噪模式.Items(2)), Cell("Column静噪模式", 0))
        UI(Sub()
               F.DataGridView1("ColumnDTMF", 0).Value = F.ColumnDTMF.Items(1)
               ' DTMF is set in code here, so Get_SqlMode is called directly to work out row 0's
               ' squelch mode again.
               F.Get_SqlMode(0)
           End Sub)
        Assert.Equal(UI(Function() F.Column静噪模式.Items(4)), Cell("Column静噪模式", 0))
    End Sub

    <Fact>
    Public Sub FrequencyPanel_OffsetAndDirectionFollowEachOther()
        UI(Sub()
               F.TextBox接收频率.Text = "145.00000"
               F.TextBox发射频率.Text = "145.60000"
               Raise(F.TextBox发射频率, "OnLostFocus", EventArgs.Empty)
           End Sub)
        ' Receive 145.0 and transmit 145.6 give direction index 1 and the offset 0.6, shown as
        ' 000.60000.
        Assert.Equal(1, UI(Function() F.ComboBox差频方向.SelectedIndex))
        Assert.Equal("000.60000", UI(Function() F.TextBox差频值.Text))
        UI(Sub()
               ' Direction index 2 sets the transmit frequency below the receive one: 145.0 − 0.6
               ' = 144.4.
               F.ComboBox差频方向.SelectedIndex = 2
               Raise(F.ComboBox差频方向, "OnLostFocus", EventArgs.Empty)
           End Sub)
        Assert.Equal("144.40000", UI(Function() F.TextBox发射频率.Text))
        ' 174.0 + 1.0 is above the band: back to simplex.
        UI(Sub()
               F.TextBox接收频率.Text = "174.00000"
               F.TextBox差频值.Text = "001.00000"
               F.ComboBox差频方向.SelectedIndex = 1
               Raise(F.ComboBox差频方向, "OnLostFocus", EventArgs.Empty)
           End Sub)
        Assert.Equal("174.00000", UI(Function() F.TextBox发射频率.Text))
        Assert.Equal(0, UI(Function() F.ComboBox差频方向.SelectedIndex))
        ' A lone "." (all the key filter lets through) is out of range: the message, then 144.
        Post(Sub()
                 F.TextBox发射频率.Text = "."
                 Raise(F.TextBox发射频率, "OnLostFocus", EventArgs.Empty)
             End Sub)
        Assert.Contains("5K", AnswerMessage())
        Assert.Equal("144.00000", UI(Function() F.TextBox发射频率.Text))
        ' The message takes the focus, so the box that got it runs its LostFocus while the message
        ' is open; it reads 接收频率, which holds 144 by then, not ".".
        Dim Posted As IAsyncResult = Post(Sub()
                                              F.TextBox接收频率.Text = "."
                                              Raise(F.TextBox接收频率, "OnLostFocus", EventArgs.Empty)
                                          End Sub)
        ' The second LostFocus is raised only after the box is open. Invoke still reaches the UI
        ' thread because the modal box runs its own message loop.
        WaitForm("MessageBoxForm")
        UI(Sub() Raise(F.TextBox发射频率, "OnLostFocus", EventArgs.Empty))
        Assert.Contains("5K", AnswerMessage())
        ' This waits for the rest of the posted LostFocus work, which continues after the message
        ' box closes.
        Finish(Posted)
        Assert.Equal("144.00000", UI(Function() F.TextBox接收频率.Text))
        ' The encode box checks its own text.
        UI(Sub()
               F.ComboBox亚音频编码.Text = "300"
               Raise(F.ComboBox亚音频编码, "OnValidating", New ComponentModel.CancelEventArgs())
           End Sub)
        ' An encode tone of 300 is not in the list, so the box falls back to its first item.
        Assert.Equal(UI(Function() F.ComboBox亚音频编码.Items(0)), UI(Function() F.ComboBox亚音频编码.Text))
    End Sub

    <Fact>
    Public Sub DTMF_TakesOnlyDTMFKeysAndClearsCodesWithTheirAlias()
        ' The event args are kept so that KeyChar and Handled can be read after the handlers have
        ' changed them.
        Dim Keys = {New KeyPressEventArgs("c"c), New KeyPressEventArgs("x"c), New KeyPressEventArgs("c"c)}
        UI(Sub()
               Raise(F.TextBox遥晕, "OnKeyPress", Keys(0))
               Raise(F.TextBox遥晕, "OnKeyPress", Keys(1))
               F.TabControl1.SelectedTab = F.TabPage4
               F.DataGridView3.CurrentCell = F.DataGridView3("ColumnDTMF码", 0)
               F.DataGridView3.BeginEdit(True)
               Raise(F.DataGridView3.EditingControl, "OnKeyPress", Keys(2))
               ' CancelEdit drops the edit so the upper-cased "C" is not committed to the DTMF
               ' code cell.
               F.DataGridView3.CancelEdit()
               F.DataGridView3.EndEdit()
           End Sub)
        Assert.Equal("C"c, Keys(0).KeyChar)
        ' A lower-case DTMF key is upper-cased and let through, and "x" is marked Handled, which
        ' refuses it.
        Assert.False(Keys(0).Handled)
        Assert.True(Keys(1).Handled)
        Assert.Equal("C"c, Keys(2).KeyChar)

        UI(Sub()
               F.DataGridView3("Column别名", 1).Value = "BASE"
               F.DataGridView3("ColumnDTMF码", 1).Value = "123"
               ' Emptying an alias also clears the DTMF code on the same row.
               Type(F.DataGridView3, "Column别名", 1, "")
           End Sub)
        Assert.Equal("", UI(Function() F.DataGridView3("ColumnDTMF码", 1).Value))

        UI(Sub() F.ComboBox_DTMF信令.SelectedIndex = 0)
        Assert.False(UI(Function() F.CheckBox发送ANI.Checked))
        UI(Sub() F.ComboBox_DTMF信令.SelectedIndex = 1)
        ' Signalling index 0 leaves ANI unticked, and index 1 ticks it.
        Assert.True(UI(Function() F.CheckBox发送ANI.Checked))
    End Sub

    <Fact>
    Public Sub FactoryDoorAndPassword()
        Factory.Open()
        ' Once the door is open, TabPage3 and TabPage6 sit in the tab control and GroupBox7 is
        ' shown.
        Assert.Same(UI(Function() F.TabControl1), UI(Function() F.TabPage3.Parent))
        Assert.True(UI(Function() F.GroupBox7.Visible))
        Assert.Same(UI(Function() F.TabControl1), UI(Function() F.TabPage6.Parent))
        UI(Sub() F.TextBox密码.Text = "123456")
        ' This is posted because the wrong-password message is modal. Finish waits for the click
        ' handler to complete after the message has been answered.
        Dim Clicked As IAsyncResult = Post(Sub() F.Button1.PerformClick())
        Assert.Contains("密码错误", AnswerMessage())
        Finish(Clicked)
        Assert.False(UI(Function() F.GroupBox7.Visible))
        ' A refused password hides GroupBox7 again and takes TabPage6 out of the tab control.
        Assert.Null(UI(Function() F.TabPage6.Parent))
    End Sub

    <Fact>
    Public Sub TypeAndBandRules()
        ' 打开 leaves F_Type_Mode set, which lets the type mode load its presets.
        publicva.F_Type_Mode = True
        ' Type mode 0 loads its presets into the range boxes and the grid: the maximum becomes
        ' 245.98750 and row 0 becomes 245.00000.
        UI(Sub() F.ComboBoxSpread_Type_Mode.SelectedIndex = 0)
        Assert.Equal("245.98750", UI(Function() F.TextBoxMaxFreqRang.Text))
        Assert.Equal("245.00000", Cell("Column接收频率", 0))
        Assert.True(UI(Function() F.ComboBox频段数.Enabled))
        UI(Sub() F.ComboBoxSpread_Type_Mode.SelectedIndex = 2)
        Assert.Equal("400.00000", UI(Function() F.TextBoxMinFreqRang.Text))
        ' Mode 2 begins at 400 and turns off the choice of band count.
        Assert.False(UI(Function() F.ComboBox频段数.Enabled))
        UI(Sub() F.ComboBoxSpread_Type_Mode.SelectedIndex = 1)
        Assert.Equal("146.50000", UI(Function() F.TextBoxMaxFreqRang.Text))
        Assert.True(UI(Function() F.CheckBoxChangeSTEPEn.Checked And F.ComboBox步进频率.Enabled))

        UI(Sub() F.CheckBox扩频.Checked = False)
        Assert.True(UI(Function() F.TextBox频段频率1.Enabled))
        UI(Sub() F.CheckBox扩频.Checked = True)
        ' With 扩频 ticked, band frequency 1 cannot be edited.
        Assert.False(UI(Function() F.TextBox频段频率1.Enabled))

        UI(Sub() F.ComboBox频段数.SelectedIndex = 2)
        ' Band-count index 2 gives three band numbers to pick from.
        Assert.Equal(3, UI(Function() F.ComboBox频段号.Items.Count))

        UI(Sub() F.CheckBoxChangeSTEPEn.Checked = False)
        Assert.False(UI(Function() F.ComboBox步进频率.Enabled))
        UI(Sub() F.CheckBoxChangeSTEPEn.Checked = True)

        UI(Sub()
               F.CheckBox_FRDispEn.Checked = False
               F.ComboBox工作模式.SelectedIndex = 2
           End Sub)
        ' Work mode 2 is refused while CheckBox_FRDispEn is unticked. Unticking it after mode 2
        ' has been chosen also returns the mode to index 0.
        Assert.Equal(0, UI(Function() F.ComboBox工作模式.SelectedIndex))
        UI(Sub()
               F.CheckBox_FRDispEn.Checked = True
               F.ComboBox工作模式.SelectedIndex = 2
               F.CheckBox_FRDispEn.Checked = False
           End Sub)
        Assert.Equal(0, UI(Function() F.ComboBox工作模式.SelectedIndex))
        ' The flag is cleared again so that later tests do not run with the type-mode presets
        ' enabled.
        publicva.F_Type_Mode = False
    End Sub

End Class

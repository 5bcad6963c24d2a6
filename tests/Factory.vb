''' <summary>
''' The factory pages as a user reaches them: the about box's door, then the password page.
''' </summary>
Public Module Factory

    Public Sub Open()
        Dim F As Form1 = App.Main
        Post(Sub() F.关于TCToolStripMenuItem.PerformClick())
        Dim About As AboutBox关于 = CType(WaitForm("AboutBox关于"), AboutBox关于)
        UI(Sub()
               Raise(About.LabelVersion, "OnDoubleClick", EventArgs.Empty)
               About.Close()
               F.TabControl1.SelectedTab = F.TabPage3
               F.TextBox密码.Text = "771081"
           End Sub)
        Dim Clicked As IAsyncResult = Post(Sub() F.Button1.PerformClick())
        AnswerMessage()
        Finish(Clicked)
    End Sub

    ''' <summary>Shows the button's page, then clicks it; run on the UI thread.</summary>
    Public Sub Click(ByVal Button As Button)
        Dim Page As Control = Button.Parent
        Do Until TypeOf Page Is TabPage
            Page = Page.Parent
        Loop
        App.Main.TabControl1.SelectedTab = CType(Page, TabPage)
        Button.PerformClick()
    End Sub

End Module

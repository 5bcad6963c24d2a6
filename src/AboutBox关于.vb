''' <summary>
''' The about box. A double-click on the version label is the door to the factory pages: it
''' attaches TabPage3 (password) and TabPage5 to Form1's tab control.
''' </summary>
Public Class AboutBox关于

    Private Sub LabelVersion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelVersion.DoubleClick
        Form1.TabPage3.Parent = Form1.TabControl1
        Form1.TabPage5.Parent = Form1.TabControl1
    End Sub

End Class

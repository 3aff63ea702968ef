Public Class FormMenuTests
    Private Shared Function ShowMenu() As FormMenu
        Dim menu As New FormMenu
        menu.Show()
        Application.DoEvents()
        Return menu
    End Function

    <Fact>
    Public Sub PickedSectionComesToTopAndSpacerKeepsScroll()
        Dim menu = ShowMenu()
        menu.ListBox1.SelectedItem = "关于"
        Assert.Equal(0, menu.关于.Top)
        menu.ListBox1.SelectedIndex = 4
        Assert.Equal(0, menu.关于.Top)
        menu.Close()
    End Sub
End Class

''' <summary>
''' Checks the help window: picking a section in ListBox1 brings it to the top of the view, and one
''' wheel notch over Panel1 scrolls the panel by its delta.
''' </summary>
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

    <Fact>
    Public Sub WheelDownOverPanelScrollsDownByDelta()
        Dim menu = ShowMenu()
        Dim over = menu.Panel1.RectangleToScreen(menu.Panel1.ClientRectangle)
        ' The point lies 10 pixels inside the panel, measured from the form's location; a delta of
        ' -120 is one notch down.
        Dim wheel As New MouseEventArgs(MouseButtons.None, 0, over.X + 10 - menu.Location.X, over.Y + 10 - menu.Location.Y, -120)
        Raise(menu, "OnMouseWheel", wheel)
        Assert.Equal(120, menu.Panel1.VerticalScroll.Value)
        menu.Close()
    End Sub
End Class

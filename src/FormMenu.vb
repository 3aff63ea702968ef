''' <summary>
''' Lets the user pick a section from the side list and scrolls the flow panel so that section's
''' group box comes into view. On first show it preselects the section named by the form's Tag. The
''' list also holds a header and blank spacer items. The button opens the group join page in the
''' default browser.
''' </summary>
Class FormMenu
    Private Sub Button2_Enter(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub FormMenu_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        AddHandler Me.MouseWheel, AddressOf FormMenu_MouseWheel
    End Sub

    Private Sub FormMenu_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Dim p As New Point(e.X, e.Y)
        p.Offset(Me.Location.X, Me.Location.Y)
        If Panel1.RectangleToScreen(Panel1.DisplayRectangle).Contains(p) Then
            Panel1.AutoScrollPosition = New Point(0, (Panel1.VerticalScroll.Value - e.Delta))
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Blank spacers and a cleared selection stop here, leaving the scroll position as it was.
        If ListBox1.SelectedItem & "" = "" Then Exit Sub
        ' Scrolling to the top first makes each box's Top its layout offset. For example, 关于 then
        ' reads 686, so scrolling to 686 brings it to the top.
        Panel1.AutoScrollPosition = New Point(0, 0)
        Select Case ListBox1.SelectedItem.ToString
            Case "使用必读"
                If 使用必读.Top = 0 Then Exit Sub
                Panel1.AutoScrollPosition = New Point(0, 使用必读.Top)
            Case "关于"
                If 关于.Top = 0 Then Exit Sub
                Panel1.AutoScrollPosition = New Point(0, 关于.Top)
            Case "加入QQ群"
                If 加入QQ群.Top = 0 Then Exit Sub
                Panel1.AutoScrollPosition = New Point(0, 加入QQ群.Top)
        End Select
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://shang.qq.com/wpa/qunwpa?idkey=YOUR_GROUP_IDKEY")
    End Sub

    Private Sub FormMenu_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' An unset Tag becomes an empty string and matches no case. Setting SelectedItem raises
        ' SelectedIndexChanged, which does the scrolling.
        Select Case Me.Tag & ""
            Case "加入QQ群"
                ListBox1.SelectedItem = "加入QQ群"
            Case "关于"
                ListBox1.SelectedItem = "关于"
            Case "使用必读"
                ListBox1.SelectedItem = "使用必读"
        End Select
    End Sub
End Class

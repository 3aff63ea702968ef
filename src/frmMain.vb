''' <summary>
''' The main window: the display name, the friends list filled by frmLogin.BindFriends, the message
''' and its options, and the menu that opens the help window at a section.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Whether this copy is registered. Nothing sets it, so an unregistered copy keeps the tag on
    ''' each message and leaves #RQ#, #SJ# and #NAME# as typed.
    ''' </summary>
    Public iszc As Boolean

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' BindFriends reads the wait from the selected item and stops at once when there is none.
        ToolStripComboBoxWait.SelectedIndex = 1
    End Sub

    Private Sub ButtonFriends_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFriends.Click
        frmLogin.BindFriends(True, True)
    End Sub

    Private Sub ButtonSend_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSend.Click
        Dim sent As Integer = 0
        Dim failed As Integer = 0
        For Each item As ListViewItem In ListView1.CheckedItems
            If frmLogin.sendMessage(item.Text, TextBoxMessage.Text) Then
                sent += 1
            Else
                failed += 1
            End If
        Next item
        MsgBox("发送完成：成功 " & sent & " 个，失败 " & failed & " 个")
    End Sub

    Private Sub MenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 使用必读ToolStripMenuItem.Click, 关于ToolStripMenuItem.Click, 加入QQ群ToolStripMenuItem.Click
        Dim menu As New FormMenu
        menu.Tag = CType(sender, ToolStripItem).Text
        menu.Show()
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' frmLogin is the main form of the application, hidden behind this window since the login.
        frmLogin.Close()
    End Sub
End Class

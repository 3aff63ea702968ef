''' <summary>
''' Drives frmMain's default instance through its button and menu clicks, and reads back the message
''' box or help window each click opens.
''' </summary>
Public Class frmMainTests
    ''' <summary>Runs the action and returns the text of the message box that it shows, closing it.</summary>
    Private Shared Function MessageShownBy(action As Action) As String
        Dim shown As String = Nothing
        ' The message box blocks inside the action, so a timer on the same thread finds it among
        ' the open forms, reads its text by reflection and closes it so that the action can
        ' return.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each box As Form In Application.OpenForms
                                      If box.GetType().Name = "MessageBoxForm" Then
                                          shown = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                          box.Close()
                                          Exit For
                                      End If
                                  Next
                              End Sub
        poll.Start()
        action()
        poll.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub SendReportsEachCheckedFriendThatFailedWithoutAPage()
        Dim main = 邦宁微信助手.My.MyProject.Forms.frmMain
        main.Show()
        ' Two of the three friends are checked, and with no page loaded each send fails, so the
        ' box reads 0 sent and 2 failed.
        main.ListView1.Items.Add("张三").Checked = True
        main.ListView1.Items.Add("李四").Checked = True
        main.ListView1.Items.Add("王五")
        main.TextBoxMessage.Text = "你好"
        Assert.Equal("发送完成：成功 0 个，失败 2 个", MessageShownBy(Sub() main.ButtonSend.PerformClick()))
    End Sub

    <Fact>
    Public Sub AboutMenuOpensHelpAtAbout()
        Dim main = 邦宁微信助手.My.MyProject.Forms.frmMain
        main.Show()
        main.关于ToolStripMenuItem.PerformClick()
        Application.DoEvents()
        ' Single also proves that the click opened exactly one help window.
        Dim menu = Application.OpenForms.OfType(Of FormMenu).Single()
        Assert.Equal("关于", menu.ListBox1.SelectedItem)
        Assert.Equal(0, menu.关于.Top)
        menu.Close()
    End Sub
End Class

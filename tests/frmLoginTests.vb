''' <summary>
''' Drives frmLogin's default instance through its timer and browser events with no page loaded, and
''' checks the polling and the login state.
''' </summary>
Public Class frmLoginTests
    <Fact>
    Public Sub WithoutAPageTheTimerKeepsPolling()
        Dim login = 邦宁微信助手.My.MyProject.Forms.frmLogin
        Assert.False(login.IsLogin())
        Raise(login.Timer1, "OnTick", EventArgs.Empty)
        Assert.True(login.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub OnlyTheFirstDocumentCompletedMovesOpenToLogin()
        Dim login = 邦宁微信助手.My.MyProject.Forms.frmLogin
        Dim completed As New WebBrowserDocumentCompletedEventArgs(New Uri("http://localhost/"))
        login.nowstate = frmLogin.state.Open
        Raise(login.WebBrowser1, "OnDocumentCompleted", completed)
        Assert.Equal(frmLogin.state.Login, login.nowstate)
        ' A second DocumentCompleted must leave the state at Login rather than move it on again.
        Raise(login.WebBrowser1, "OnDocumentCompleted", completed)
        Assert.Equal(frmLogin.state.Login, login.nowstate)
    End Sub
End Class

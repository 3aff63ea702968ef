Imports System.Windows.Forms


''' <summary>
''' The form hosts the embedded browser and drives the chat page entirely through DOM lookups and
''' posted key messages. It reads and fills frmMain's controls directly, and Timer1 polls IsLogin
''' until the page shows a display name.
''' </summary>
Friend Class frmLogin
    ''' <summary>
    ''' The shared fields are plain strings used as tags, and nowstate is compared against them, so
    ''' Open and Login must stay distinct values.
    ''' </summary>
    Structure state
        Public Shared Open = "打开页面"
        Public Shared Login = "登录成功后"
    End Structure
    ''' <summary>
    ''' Starts as Open. The first DocumentCompleted moves it to Login, and BindFriends sets it back
    ''' to Open when it needs to wait for a reload.
    ''' </summary>
    Public nowstate = state.Open
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Only the Open to Login step does anything; a document that completes while the state is
        ' already Login leaves it unchanged.
        Select Case nowstate
            Case state.Open
                nowstate = state.Login
            Case state.Login
        End Select
    End Sub
    '是否已经成功登录
    Public Function IsLogin() As Boolean
        ' The first span with the display-name class decides the result: non-empty text returns
        ' True, while empty text stops the scan and returns False. Any error, such as Document not
        ' yet being available, also returns False.
        Try
            Dim nodes As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("span")
            For Each n As HtmlElement In nodes
                If n.GetAttribute("ClassName") = "display_name ng-binding" Then

                    If (n.InnerText & "").Length > 0 Then
                        IsLogin = True
                        Exit Function
                    Else
                        Exit For
                    End If

                End If
            Next n
        Catch ex As Exception
            IsLogin = False
            Exit Function
        End Try

        IsLogin = False
    End Function
    ''' <summary>
    ''' SyncLock is re-entrant for the thread that holds it, so a call that reaches these methods
    ''' again through DoEvents on the UI thread is not held back.
    ''' </summary>
    Private FriendLock As New Object
    Private messagesLock As New Object
    '绑定所有微信好友
    Public Sub BindFriends(ByVal RePage As Boolean, ByVal BindFriend As Boolean)
        SyncLock FriendLock
            ' Any exception, including a missing SelectedItem in the delay menu, ends the whole
            ' method silently and leaves the list as filled so far.
            Try
                ' The wait below is measured from this moment, so the reload time counts toward
                ' it. With a 5 second setting and a 3 second reload, about 2 more seconds are
                ' spent waiting.
                Dim WaitTime As Date = Now
                If RePage = True Then
                    ' nowstate is reset before navigating so that the following DocumentCompleted
                    ' moves it to Login and ends the loop below. Messages are pumped so that the
                    ' event can be raised.
                    nowstate = state.Open
                    WebBrowser1.Refresh()
                    WebBrowser1.Url = WebBrowser1.Url
                    Application.DoEvents()
                    While nowstate = state.Open
                        Application.DoEvents()
                        Threading.Thread.Sleep(500)
                    End While
                    If BindFriend = False Then
                        Exit Sub
                    End If
                End If
                Application.DoEvents()
                ' Val turns the selected menu text into seconds; non-numeric text gives 0, which
                ' means no wait.
                While Now < WaitTime.AddSeconds(Val(frmMain.ToolStripComboBoxWait.SelectedItem.ToString))
                    Threading.Thread.Sleep(400)
                    Application.DoEvents()
                End While
                Application.DoEvents()
                ' The same collection A serves both clicks. It is captured before the chat tab is
                ' clicked.
                Dim A As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("a")
                For Each a1 As HtmlElement In A
                    If a1.GetAttribute("ui-sref") = "chat" Then
                        Application.DoEvents()
                        a1.InvokeMember("click")
                        Application.DoEvents()
                        Exit For
                    End If
                Next a1
                Application.DoEvents()
                Threading.Thread.Sleep(10)
                For Each a2 As HtmlElement In A
                    If a2.GetAttribute("ui-sref") = "contact" Then
                        Application.DoEvents()
                        a2.InvokeMember("click")
                        Application.DoEvents()
                        Exit For
                    End If
                Next a2
                Application.DoEvents()
                frmMain.ListView1.Items.Clear()
                Dim FriendS As New List(Of String)
                ' FriendS(0) is a sentinel so the first comparison has something to compare
                ' against. FriendSn always indexes the last name added.
                FriendS.Add("初始值")
                Dim FriendSn As Integer = 0
                ' Each pass presses Down to move the active highlight, then reads the single div
                ' with the active class. When its name equals the last recorded one, the highlight
                ' did not move and the walk ends; it also ends when no div is active. Names A, B, B
                ' stop on the second B, and adjacent contacts with the same name also end the walk.
                While True
                    Application.DoEvents()
                    PressKey(Keys.Down)
                    Application.DoEvents()
                    Threading.Thread.Sleep(40)
                    Application.DoEvents()
                    Dim ns As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("div")
                    For Each n1 As HtmlElement In ns
                        Application.DoEvents()
                        If n1.GetAttribute("classname") = "ng-isolate-scope active" Then
                            If n1.InnerText.Trim = FriendS(FriendSn) Then
                                Exit While
                            Else
                                FriendS.Add(n1.InnerText.Trim)
                                FriendSn += 1
                                ' The avatar comes from the first img inside the active row.
                                Dim im As Image = GetWebImage(n1.GetElementsByTagName("img").Item(0))
                                Dim LVI As New ListViewItem
                                ' If adding the image throws, the item is still listed, but
                                ' without an ImageKey.
                                Try
                                    frmMain.ImageList1.Images.Add((n1.InnerText & "").Trim, im)
                                    LVI.ImageKey = (n1.InnerText & "").Trim
                                Catch ex As Exception

                                End Try
                                LVI.Name = (n1.InnerText & "").Trim
                                LVI.Text = (n1.InnerText & "").Trim
                                LVI.Group = frmMain.ListView1.Groups.Item("ListViewGroupFriend")
                                frmMain.ListView1.Items.Add(LVI)
                                Continue While
                            End If
                        End If
                    Next n1
                    Exit While
                End While
            Catch ex As Exception

            End Try
        End SyncLock
    End Sub
    ''' <summary>
    ''' The img is selected in an MSHTML control range and copied, then read back from the
    ''' clipboard. The function returns Nothing if no image is found there. Only an image already on
    ''' the clipboard is saved and restored; when there was none, SetImage's failure is swallowed
    ''' and the avatar stays on the clipboard.
    ''' </summary>
    Private Function GetWebImage(ByVal ImageTag As HtmlElement) As Image
        Dim BodyElement As mshtml.HTMLBody = CType(WebBrowser1.Document.DomDocument, mshtml.HTMLDocument).body
        Dim ControlRange As mshtml.IHTMLControlRange = BodyElement.createControlRange
        Dim im As mshtml.IHTMLControlElement = ImageTag.DomElement
        Dim OldClipboard As Image = Clipboard.GetImage
        ControlRange.add(im)
        ControlRange.execCommand("Copy")
        Dim myimage As Image = Clipboard.GetImage
        Try
            Clipboard.SetImage(OldClipboard)
        Catch ex As Exception

        End Try
        Return myimage
    End Function
    '发送消息
    Public Function sendMessage(ByVal friendname As String, ByVal message As String) As Boolean
        ' The text is built first, then the contact is opened through the search box, the edit
        ' area is filled and Enter is posted. Finally the newest message bubble is checked for the
        ' failure icon.
        SyncLock messagesLock
            If frmMain.chkRand.Checked = True Then
                ' "Hi#RAND#Hello" yields "Hi" or "Hello" with equal chance. Split receives only
                ' the first character of its string argument, so a literal ※ in the message also
                ' splits it.
                Dim arr As String() = message.Replace("#RAND#", "※").Split("※")
                Dim rd As New Random()
                message = arr(rd.Next(0, arr.Count))
            End If

            ' When iszc is False, the date, time and name placeholders stay in the text literally.
            ' Both upper-case and lower-case forms are replaced.
            If frmMain.iszc Then
                If frmMain.chkDate.Checked = True Then
                    message = message.Replace("#RQ#", Now.ToString("yyyy年MM月dd日")).Replace("#rq#", Now.ToString("yyyy年MM月dd日"))
                End If
                If frmMain.chkTime.Checked = True Then
                    message = message.Replace("#SJ#", Now.ToString("HH点mm分ss秒")).Replace("#sj#", Now.ToString("HH点mm分ss秒"))
                End If
                If frmMain.chkName.Checked = True Then
                    message = message.Replace("#NAME#", friendname).Replace("#name#", friendname)
                End If
            End If

            Try
                Dim an As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("input")
                For Each a1 As HtmlElement In an
                    Application.DoEvents()
                    ' The input bound to the keyword model is the contact search box. The Enter
                    ' posted after it opens the matching contact.
                    If a1.GetAttribute("ng-model") = "keyword" Then
                        a1.Focus()
                        a1.InnerText = friendname
                        Exit For
                    End If
                Next a1
                Application.DoEvents()
                Threading.Thread.Sleep(200)
                Application.DoEvents()
                PressKey(Keys.Enter)
                Application.DoEvents()
                Threading.Thread.Sleep(100)
                Application.DoEvents()
                If frmMain.iszc = False Then
                    Dim gn As String = "邦宁微信助手"
                    ' The tag goes on a line of its own, with the same line break that the CRLF
                    ' replacement below puts between the message's lines.
                    message = message & vbLf & "--来自[" & gn & "]"
                End If

                WebBrowser1.Document.GetElementById("editArea").InnerText = message.Replace(vbCrLf, vbLf)
                Application.DoEvents()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
                PressKey(Keys.Enter)
                Application.DoEvents()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
                PressKey(Keys.Enter)
                Application.DoEvents()
                Threading.Thread.Sleep(10)
                Application.DoEvents()
                ' The divs with class "plain" are collected in document order, and the last one is
                ' taken as the message just sent. If there is none, or it has no i child, the
                ' lookup throws and the result is False.
                Dim ns As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("div")
                Dim ListMS As New List(Of HtmlElement)
                For Each n1 As HtmlElement In ns
                    If n1.GetAttribute("classname") = "plain" Then
                        ListMS.Add(n1)
                    End If
                Next n1
                If ListMS(ListMS.Count - 1).GetElementsByTagName("i")(0).GetAttribute("classname") = "ico_fail web_wechat_message_fail" Then
                    sendMessage = False
                    Exit Function
                End If
                sendMessage = True
                Exit Function
            Catch ex As Exception

                sendMessage = False
                Exit Function
            End Try
        End SyncLock
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first so the hand-off runs only once. The hidden form keeps its
        ' browser alive for later calls. If several spans match, the last one's text ends up in
        ' LabelName.
        If IsLogin() = True Then
            Timer1.Enabled = False
            Me.Hide()
            Threading.Thread.Sleep(2000)
            Application.DoEvents()
            Dim ns As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("span")
            For Each n As HtmlElement In ns
                If n.GetAttribute("classname") = "display_name ng-binding" Then
                    frmMain.LabelName.Text = n.InnerText.Trim
                End If
            Next n
            frmMain.Show()
        End If
    End Sub
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Declare Function PostMessage Lib "user32.dll" Alias "PostMessage" (ByVal hwnd As IntPtr, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Boolean
    ''' <summary>
    ''' A key-down and then a key-up for the given virtual-key code are posted to the browser
    ''' control's window, 10 ms apart. PostMessage queues the messages without waiting for them to
    ''' be handled, and any failure is swallowed.
    ''' </summary>
    Sub PressKey(ByVal ke As Keys)
        Dim WM_KEYDOWN As Int32 = &H100
        Dim WM_KEYUP As Int32 = &H101
        Try
            PostMessage(WebBrowser1.Handle, WM_KEYDOWN, ke, 0)
        Catch ex As Exception

        End Try
        Threading.Thread.Sleep(10)
        Try
            PostMessage(WebBrowser1.Handle, WM_KEYUP, ke, 0)
        Catch ex As Exception

        End Try
    End Sub
End Class

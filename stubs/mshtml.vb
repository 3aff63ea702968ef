' Stand-in for the MSHTML interop types of Internet Explorer, which this machine doesn't have.
' Only the members that frmLogin.GetWebImage calls; where IE's engine runs, its DOM objects provide them.
Namespace Global.mshtml
    Public Interface HTMLDocument
        ReadOnly Property body As HTMLBody
    End Interface

    Public Interface HTMLBody
        Function createControlRange() As IHTMLControlRange
    End Interface

    Public Interface IHTMLControlRange
        Sub add(ByVal item As IHTMLControlElement)
        Function execCommand(ByVal cmdID As String) As Boolean
    End Interface

    Public Interface IHTMLControlElement
    End Interface
End Namespace

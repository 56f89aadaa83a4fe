' Stand-in for System.Web's HtmlIframe, which Mono's System.Web lacks: the page's shell_frame is
' built from it, and here it is the iframe element as a plain HtmlGenericControl.
Namespace System.Web.UI.HtmlControls

Public Class HtmlIframe
    Inherits HtmlGenericControl

    Public Sub New()
        MyBase.New("iframe")
    End Sub
End Class

End Namespace

' Code-behind of the portal page: the page fields its compiled builders assign, the trace hook
' they call, and the notifications panel, bound on every request from App_Data/Notifications.xml.
Public Class _default
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents wrapper As HtmlGenericControl
    Protected WithEvents content As HtmlGenericControl
    Protected WithEvents VerticalMenu As HtmlGenericControl
    Protected WithEvents PopOutMenu_Passwords As HtmlGenericControl
    Protected WithEvents RadMenu1 As RadMenu
    Protected WithEvents PopOutMenu_Tools As HtmlGenericControl
    Protected WithEvents RadMenu3 As RadMenu
    Protected WithEvents PopOutMenu_Reports As HtmlGenericControl
    Protected WithEvents RadMenu5 As RadMenu
    Protected WithEvents PopOutMenu_Preferences As HtmlGenericControl
    Protected WithEvents RadMenu6 As RadMenu
    Protected WithEvents PopOutMenu_Help As HtmlGenericControl
    Protected WithEvents RadMenu8 As RadMenu
    Protected WithEvents iframeDiv As HtmlGenericControl
    Protected WithEvents shell_frame As HtmlIframe
    Protected WithEvents ClearAllButton As LinkButton
    Protected WithEvents NotificationsListView As RadListView

    Private Shared ReadOnly storeLock As New Object()

    ' The builders hand each control to a page inspector here; the site has none, so the data is
    ' dropped.
    Protected Sub __PageInspector_SetTraceData(ByVal traceData As Object())
    End Sub

    ' dismissNotificationClicked posts back with target dismissNotification and the row's
    ' NotificationID as argument; '0' clears every row and an unknown id clears none.
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim path As String = Server.MapPath("~/App_Data/Notifications.xml")
        SyncLock storeLock
            Dim store As New DataSet()
            store.ReadXml(path)
            Dim table As DataTable = store.Tables("Notifications")
            If Request.Form("__EVENTTARGET") = "dismissNotification" Then
                Dim id As String = Request.Form("__EVENTARGUMENT")
                Dim removed As DataRow() = Array.FindAll(table.Select(), Function(row) id = "0" OrElse Convert.ToString(row("NotificationID")) = id)
                For Each row As DataRow In removed
                    table.Rows.Remove(row)
                Next
                If removed.Length > 0 Then store.WriteXml(path, XmlWriteMode.WriteSchema)
            End If
            NotificationsListView.DataSource = table.DefaultView
            NotificationsListView.DataBind()
        End SyncLock
    End Sub

End Class

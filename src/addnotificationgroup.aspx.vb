Imports Telerik.Web.UI
Imports System.Web.UI
Imports Passwordstate

Partial Class admin_emailtemplates_addnotificationgroup
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Session, styling and role checks run on the first request only.
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' only Security Administrators can view this page
            If Not SecurityAdmin.QueryIfSecurityAdminRole("PS Email Notification Groups") Then Response.Redirect("/error/nonsecurityadmin.aspx", True)
        End If

    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        EmailTemplate.AddNotificationGroup(NotificationGroup.Text, Description.Text)
        ' Once the group is stored, this relative redirect returns to the group list in this
        ' folder.
        Response.Redirect("notificationgroups.aspx")
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        ' Goes back to the list without storing anything typed into the form.
        Response.Redirect("notificationgroups.aspx")
    End Sub

End Class

Imports Telerik.Web.UI
Imports System.Web.UI
Imports Passwordstate

Partial Class admin_emailtemplates_addnotificationgroup
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Session and role checks run on every request, postbacks included; styling on the first.
        Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
        End If

        ' only Security Administrators can view this page or post it back
        If Not SecurityAdmin.QueryIfSecurityAdminRole("PS Email Notification Groups") Then Response.Redirect("/error/nonsecurityadmin.aspx", True)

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

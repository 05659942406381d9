' Drives the page on the site that run.sh started, as a browser would, and reads the database.
Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web
Imports Npgsql
Imports Xunit

Public Class PageTests

    Private Const PageUrl As String = "http://127.0.0.1:8080/admin/emailtemplates/addnotificationgroup.aspx"
    Private Const Database As String = "Host=127.0.0.1;Database=app;Username=app;Password=app"
    ''' <summary>
    ''' The constructor grants this account the page's role; test-user is given no grant here.
    ''' </summary>
    Private Const Admin As String = "test-admin"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this grant runs before every test; ON CONFLICT
    ''' DO NOTHING keeps a repeated grant from failing on a conflict.
    ''' </summary>
    Public Sub New()
        Execute("INSERT INTO SecurityAdministrators (UserID, Role) VALUES (@Value, 'PS Email Notification Groups') ON CONFLICT DO NOTHING", Admin)
    End Sub

    Private Shared Function Execute(ByVal sql As String, ByVal value As String) As Object
        Using conn As New NpgsqlConnection(Database)
            conn.Open()
            Using cmd As New NpgsqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("Value", value)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Browser(ByVal account As String) As HttpClient
        ' Redirects are not followed, so tests see the 302 and its Location header rather than the
        ' page it points to.
        Dim client As New HttpClient(New HttpClientHandler() With {.AllowAutoRedirect = False})
        client.DefaultRequestHeaders.Add("User-Agent", "Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36")
        ' The sign-in module keeps only the account name before the colon, so the password part
        ' can be anything.
        client.DefaultRequestHeaders.Add("Authorization", "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(account & ":password")))
        Return client
    End Function

    ' Opens the form as the administrator, types the two fields and clicks the button as the given
    ' account, posting back the page's hidden fields.
    Private Shared Function Submit(ByVal account As String, ByVal button As String, ByVal name As String, ByVal description As String) As HttpResponseMessage
        ' The form is always fetched as the administrator, because a GET from another account is
        ' redirected before the form renders.
        Dim html As String = Browser(Admin).GetStringAsync(PageUrl).Result
        Dim fields As New Dictionary(Of String, String) From {{"NotificationGroup", name}, {"Description", description}}
        ' The pattern expects the attributes in type, name, id, value order. Values are
        ' HTML-decoded because the page writes them encoded inside the attribute.
        For Each m As Match In Regex.Matches(html, "<input type=""hidden"" name=""(\w+)"" id=""\w+"" value=""([^""]*)""")
            fields(m.Groups(1).Value) = HttpUtility.HtmlDecode(m.Groups(2).Value)
        Next
        ' This names the control that raised the postback, as the page's postback script would.
        fields("__EVENTTARGET") = button
        Return Browser(account).PostAsync(PageUrl, New FormUrlEncodedContent(fields)).Result
    End Function

    <Fact>
    Public Sub SecurityAdministratorGetsTheStyledFormWithItsValidators()
        Dim response As HttpResponseMessage = Browser(Admin).GetAsync(PageUrl).Result
        Dim html As String = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        ' These values mirror the FontFamily, FontSize and BackgroundColor appSettings that
        ' Common.ReturnCSSStyling joins; changing them in web.config breaks this check.
        Assert.Contains("<style type=""text/css"">body { font-family: Verdana, Arial, sans-serif; font-size: 12px; background-color: #f4f6f8; }</style>", html)
        ' The tab strip writes each tab's text inside an li, so this finds the tab's label.
        Assert.Contains(">Notification Group</li>", html)
        Assert.Contains("<input type=""text"" maxlength=""50"" name=""NotificationGroup""", html)
        Assert.Contains("<input type=""text"" maxlength=""250"" name=""Description""", html)
        Assert.Contains("id=""SaveButton""", html)
        Assert.Contains("id=""CancelButton""", html)
        ' The validators are wired up in client script, so the test matches those assignments.
        Assert.Contains("RequiredFieldValidator1.controltovalidate = ""NotificationGroup"";", html)
        Assert.Contains("RequiredFieldValidator2.controltovalidate = ""Description"";", html)
        Assert.Contains("ValidationSummary1.showmessagebox = ""True"";", html)
    End Sub

    <Fact>
    Public Sub AccountWithoutTheRoleIsSentToTheErrorPage()
        Dim response As HttpResponseMessage = Browser("test-user").GetAsync(PageUrl).Result
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.Equal("/error/nonsecurityadmin.aspx", response.Headers.Location.OriginalString)

        ' A post of the form straight to Save is turned away too, and stores nothing.
        Dim name As String = "Unauthorised " & Guid.NewGuid().ToString("N").Substring(0, 8)
        response = Submit("test-user", "SaveButton", name, "Not stored")
        Assert.Equal("/error/nonsecurityadmin.aspx", response.Headers.Location.OriginalString)
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM NotificationGroups WHERE NotificationGroup = @Value", name))
    End Sub

    <Fact>
    Public Sub SaveStoresTheGroupAndReturnsToTheList()
        Dim name As String = "Group " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim response As HttpResponseMessage = Submit(Admin, "SaveButton", name, "Description of " & name)
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.Equal("/admin/emailtemplates/notificationgroups.aspx", response.Headers.Location.OriginalString)
        ' string_agg joins every matching Description, so a duplicate insert gives a comma-joined
        ' pair and a missing row gives NULL; both fail the equality.
        Assert.Equal("Description of " & name, Execute("SELECT string_agg(Description, ',') FROM NotificationGroups WHERE NotificationGroup = @Value", name))
    End Sub

    <Fact>
    Public Sub CancelStoresNothingAndReturnsToTheList()
        Dim name As String = "Cancelled " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim response As HttpResponseMessage = Submit(Admin, "CancelButton", name, "Not stored")
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.Equal("/admin/emailtemplates/notificationgroups.aspx", response.Headers.Location.OriginalString)
        ' A count of 0 shows that Cancel redirects without running the insert.
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM NotificationGroups WHERE NotificationGroup = @Value", name))
    End Sub

End Class

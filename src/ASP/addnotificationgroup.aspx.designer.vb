Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class admin_emailtemplates_addnotificationgroup_aspx
    Inherits Global.admin_emailtemplates_addnotificationgroup

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/emailtemplates/addnotificationgroup.aspx"
        If Not __initialized Then
            Dim dependencies As String() = New String() {"~/admin/emailtemplates/addnotificationgroup.aspx", "~/admin/emailtemplates/addnotificationgroup.aspx.vb"}
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim ctrl As HtmlTitle = New HtmlTitle()
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As Literal = New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & vbCrLf & "            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "            setTimeout(function () {" & vbCrLf & "                document.getElementById('")
        __w.Write(Me.NotificationGroup.ClientID)
        __w.Write("').focus();" & vbCrLf & "            }, 500);" & vbCrLf & vbCrLf & "        }" & vbCrLf & "        " & vbCrLf & "</script> " & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control3())
        parser.AddParsedSubObject(Me.__BuildControl__control4())
        parser.AddParsedSubObject(Me.__BuildControl__control5())
        parser.AddParsedSubObject(Me.__BuildControllitHead())
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As Image = New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-notification-groups-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Add Email Notification Group</div> " & vbCrLf & "         <div class=""line"" style=""width: 280px;""></div>  " & vbCrLf & "        <table>" & vbCrLf & "             <tr>" & vbCrLf & "                <td>Please specify a name and description for your Notification Group below.<br /><br />" & vbCrLf & "                <strong>Note:</strong> Once you have created the Notification Group, you can then enabled/disable notifications, and apply permissions.<br /><br />" & vbCrLf & "                    <br />" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "                <tr><td style=""padding-left: 3px;"">" & vbCrLf & "                         " & vbCrLf & "                ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Notification Group"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab = Me.__BuildControl__control13()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(676.0R, UnitType.Pixel)
        Me.__BuildControl__control12(ctrl.Tabs)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Folder Details Tab -->" & vbCrLf & vbCrLf & "                            ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <div style=""padding: 10px;"">" & vbCrLf & "                                    Please specify appropriate details below, the click on the Save Button." & vbCrLf & "                                    <br /><br /><br />" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td style=""height: 35px; width: 135px;"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As Label = New Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Notification Group"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""height: 35px;"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotificationGroup() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.NotificationGroup = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationGroup"
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""height: 35px; width: 135px;"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As Label = New Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Description"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""height: 35px;"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ctrl.MaxLength = 250
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderDetailsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.FolderDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FolderDetailsPage"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control16())
        parser.AddParsedSubObject(Me.__BuildControlLabel1())
        parser.AddParsedSubObject(Me.__BuildControl__control17())
        parser.AddParsedSubObject(Me.__BuildControlNotificationGroup())
        parser.AddParsedSubObject(Me.__BuildControl__control18())
        parser.AddParsedSubObject(Me.__BuildControlLabel3())
        parser.AddParsedSubObject(Me.__BuildControl__control19())
        parser.AddParsedSubObject(Me.__BuildControlDescription())
        parser.AddParsedSubObject(Me.__BuildControl__control20())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Folder Details Tab -->" & vbCrLf & vbCrLf & "                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(675.0R, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control15())
        parser.AddParsedSubObject(Me.__BuildControlFolderDetailsPage())
        parser.AddParsedSubObject(Me.__BuildControl__control21())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td style=""padding-right: 11px; padding-top: 7px; text-align: right;"">" & vbCrLf & "                    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Save")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control23())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Cancel")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control25())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "NotificationGroup"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Notification Group is a required field"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "Description"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Description is a required field"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As ValidationSummary = New ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67.0R, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "       ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control10())
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(Me.__BuildControl__control11())
        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(Me.__BuildControl__control14())
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(Me.__BuildControl__control22())
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(Me.__BuildControl__control24())
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(Me.__BuildControl__control26())
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(Me.__BuildControl__control27())
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(Me.__BuildControl__control28())
        parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
        parser.AddParsedSubObject(Me.__BuildControl__control29())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control7())
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control8())
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control9())
        parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        parser.AddParsedSubObject(Me.__BuildControl__control30())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_emailtemplates_addnotificationgroup_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control2())
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(Me.__BuildControl__control6())
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(Me.__BuildControl__control31())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -2088259762
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

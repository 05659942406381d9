' Stand-in for the Telerik.Web.UI control library, which no package registry here serves.
' Only the controls and members that the site's pages use, rendering plain HTML: the tab strip
' shows its tabs, the multipage shows its selected page view, the panels render as divs.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    ' Holds inline script blocks in the page head.
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ' Full postbacks stand in for the ajax requests.
    Public Class RadAjaxManager
        Inherits WebControl
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Global.System.Collections.Generic.List(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl

        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        Public ReadOnly Property Tabs As New RadTabCollection()

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            CssClass = "RadTabStrip RadTabStrip_" & Skin
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.AddStyleAttribute(HtmlTextWriterStyle.ListStyleType, "none")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For index As Integer = 0 To Tabs.Count - 1
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "inline-block")
                If index = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

    Public Class RadMultiPage
        Inherits Panel

        Public Property SelectedIndex As Integer

        ' Only the selected page view is shown; the others stay in the form, hidden.
        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim index As Integer = 0
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is RadPageView Then
                    If index <> SelectedIndex Then CType(ctrl, RadPageView).Style("display") = "none"
                    index += 1
                End If
                ctrl.RenderControl(writer)
            Next
        End Sub
    End Class

End Namespace

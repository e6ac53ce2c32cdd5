' Stand-in for the tab strip and multi-page of Telerik's commercial UI suite, which no package
' registry serves: a list of tabs whose clicks show the matching page view in the browser.
Imports System.Collections.Generic

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String = ""
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select",
                "function RadTabStrip_select(strip, multiPage, index) {" & vbCrLf &
                "    var tabs = document.getElementById(strip).getElementsByTagName('li');" & vbCrLf &
                "    for (var i = 0; i < tabs.length; i++) tabs[i].className = i == index ? 'rtsSelected' : '';" & vbCrLf &
                "    var views = document.getElementById(multiPage).querySelectorAll(':scope > .rmpView');" & vbCrLf &
                "    for (var i = 0; i < views.length; i++) views[i].style.display = i == index ? 'block' : 'none';" & vbCrLf &
                "    return false;" & vbCrLf &
                "}", True)
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim multiPage = NamingContainer.FindControl(MultiPageID)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To Tabs.Count - 1
                If i = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                ' A click only swaps classes and display in the browser. Neither SelectedIndex is
                ' posted back, so a postback brings back the tab and view first rendered, unlike
                ' Telerik's strip, which keeps the chosen tab. The view shown also follows the
                ' multi-page's own SelectedIndex, not the strip's.
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("return RadTabStrip_select('{0}', '{1}', {2});", ClientID, multiPage.ClientID, i))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
    End Class

    Public Class RadPageView
        Inherits Panel

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmpView")
            Dim views = Parent.Controls.OfType(Of RadPageView)().ToList()
            If views.IndexOf(Me) <> CType(Parent, RadMultiPage).SelectedIndex Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub
    End Class

End Namespace

' Stand-in for the AJAX and script controls of Telerik's commercial UI suite, which no package
' registry serves. The page posts back in full, so the AJAX settings are kept but not acted on;
' RadAjaxManager.Alert shows its message in the browser once the response has loaded.
Imports System.Collections.Generic

Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    ''' <summary>A control that keeps the attributes its markup gives it, and renders none of them.</summary>
    Public MustInherit Class AttributedControl
        Inherits Control
        Implements IAttributeAccessor

        Private ReadOnly _attributes As New Dictionary(Of String, String)

        Public Function GetAttribute(ByVal key As String) As String Implements IAttributeAccessor.GetAttribute
            Return If(_attributes.ContainsKey(key), _attributes(key), Nothing)
        End Function

        Public Sub SetAttribute(ByVal key As String, ByVal value As String) Implements IAttributeAccessor.SetAttribute
            _attributes(key) = value
        End Sub
    End Class

    Public Class RadAjaxManager
        Inherits AttributedControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Sub Alert(ByVal message As String)
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "alert" & message.GetHashCode(),
                "window.addEventListener('load', function () { alert('" & HttpUtility.JavaScriptStringEncode(message) & "'); });", True)
        End Sub
    End Class

End Namespace

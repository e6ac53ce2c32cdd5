' Stand-in for the rich text editor of Telerik's commercial UI suite, which no package registry
' serves: an editable area whose posted HTML comes back as Content. The settings the page sets
' are kept and not acted on.
Imports System.Collections.Generic

Namespace Telerik.Web.UI

    Public Enum EditorNewLineModes
        None
    End Enum

    Public Enum EditorToolbarMode
        None
    End Enum

    <Flags()> Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    <Flags()> Public Enum EditModes
        None = 0
    End Enum

    <Flags()> Public Enum EditorFilters
        None = 0
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Textarea)
        End Sub

        Public Property Content As String
            Get
                Return If(ViewState("Content"), "")
            End Get
            Set(ByVal value As String)
                ViewState("Content") = value
            End Set
        End Property

        Public Property Skin As String
        Public Property AutoResizeHeight As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property EnableResize As Boolean
        Public Property StripFormattingOptions As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            ' The textarea shows the HTML as encoded text, so the user edits raw markup rather
            ' than formatted content as in Telerik's editor.
            writer.WriteEncodedText(Content)
        End Sub
    End Class

End Namespace

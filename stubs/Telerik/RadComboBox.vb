' Stand-in for the RadComboBox of Telerik's commercial UI suite, which no package registry serves.
' Only the members the page calls: a drop-down rendered as a select element, whose items live in
' view state, whose posted value comes back as the selection, and which raises SelectedIndexChanged
' after an AutoPostBack change.
Imports System.Collections.Generic

Namespace Telerik.Web.UI

    Public Class RadComboBoxItem
        Inherits AttributedControl

        Private ReadOnly _style As New Style()

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        Public Property Enabled As Boolean = True
        Public Property Selected As Boolean
        ''' <summary>
        ''' ImageUrl is kept and carried through view state but never rendered, unlike Telerik's
        ''' combo, which shows the image beside the item's text.
        ''' </summary>
        Public Property ImageUrl As String = ""
        Public Property IsSeparator As Boolean
        Public Property CssClass As String = ""

        Public ReadOnly Property Font As FontInfo
            Get
                Return _style.Font
            End Get
        End Property

        Friend Function ToState() As Object()
            Return New Object() {Text, Value, ToolTip, Enabled, Selected, ImageUrl, IsSeparator, CssClass, Visible, Font.Italic}
        End Function

        Friend Shared Function FromState(ByVal state As Object()) As RadComboBoxItem
            Dim item As New RadComboBoxItem(state(0), state(1))
            item.ToolTip = state(2) : item.Enabled = state(3) : item.Selected = state(4) : item.ImageUrl = state(5)
            item.IsSeparator = state(6) : item.CssClass = state(7) : item.Visible = state(8) : item.Font.Italic = state(9)
            Return item
        End Function
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)

        Public Function FindItemByText(ByVal text As String) As RadComboBoxItem
            Return Find(Function(i) i.Text = text)
        End Function
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal text As String, ByVal oldText As String, ByVal value As String, ByVal oldValue As String)
            Me.Text = text : Me.OldText = oldText : Me.Value = value : Me.OldValue = oldValue
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property OldText As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property OldValue As String
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs)

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Private _oldItem As RadComboBoxItem

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        ''' <summary>
        ''' Skin, MaxHeight, DropDownWidth and DropDownCssClass are only stored here. Telerik's
        ''' combo uses them to theme and size its drop-down.
        ''' </summary>
        Public Property Skin As String
        Public Property AutoPostBack As Boolean
        ''' <summary>
        ''' CausesValidation is only stored. The postback reference made for AutoPostBack asks for
        ''' no validation, whereas Telerik's combo validates the page on such a change when this is
        ''' True.
        ''' </summary>
        Public Property CausesValidation As Boolean
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property OnClientSelectedIndexChanged As String
        Public Property OnClientSelectedIndexChanging As String

        ' The selected item, or the first one, which a select element shows when none is selected.
        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim item = Items.Find(Function(i) i.Selected)
                If item Is Nothing AndAlso Items.Count > 0 Then item = Items(0)
                Return item
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim item = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(ByVal value As String)
                Dim match = Items.Find(Function(i) i.Value = value)
                If match Is Nothing Then Return
                For Each item In Items
                    item.Selected = item Is match
                Next
            End Set
        End Property

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Items.ConvertAll(Function(i) i.ToState()).ToArray())
        End Function

        Protected Overrides Sub LoadViewState(ByVal savedState As Object)
            Dim state = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each itemState As Object() In CType(state.Second, Object())
                Items.Add(RadComboBoxItem.FromState(itemState))
            Next
        End Sub

        Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            _oldItem = SelectedItem
            SelectedValue = postCollection(postDataKey)
            Return SelectedItem IsNot _oldItem
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If Not AutoPostBack Then Return
            Dim oldText = If(_oldItem Is Nothing, "", _oldItem.Text)
            Dim oldValue = If(_oldItem Is Nothing, "", _oldItem.Value)
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(SelectedItem.Text, oldText, SelectedItem.Value, oldValue))
        End Sub

        ' The client side (RadComboBox.js) comes once, then each combo is created over its select.
        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            Using reader As New IO.StreamReader(GetType(RadComboBox).Assembly.GetManifestResourceStream("RadComboBox.js"))
                ScriptManager.RegisterStartupScript(Page, GetType(RadComboBox), "RadComboBox.js", reader.ReadToEnd(), True)
            End Using
            Dim properties As New Dictionary(Of String, Object) From {{"autoPostBack", AutoPostBack}, {"uniqueID", UniqueID}}
            If OnClientSelectedIndexChanging <> "" Then properties("onClientSelectedIndexChanging") = OnClientSelectedIndexChanging
            If OnClientSelectedIndexChanged <> "" Then properties("onClientSelectedIndexChanged") = OnClientSelectedIndexChanged
            If AutoPostBack Then Page.ClientScript.GetPostBackEventReference(Me, "")
            ScriptManager.RegisterStartupScript(Page, GetType(RadComboBox), ClientID, String.Format(
                "Sys.Application.add_init(function () {{ $create(Telerik.Web.UI.RadComboBox, {0}, null, null, $get('{1}')); }});",
                New Script.Serialization.JavaScriptSerializer().Serialize(properties), ClientID), True)
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            Dim selected = SelectedItem
            For Each item In Items
                If Not item.Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If item.CssClass <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, item.CssClass)
                If item.Font.Italic Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontStyle, "italic")
                If item Is selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not item.Enabled OrElse item.IsSeparator Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class

End Namespace

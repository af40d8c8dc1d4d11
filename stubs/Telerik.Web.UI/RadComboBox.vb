' Stand-in for the Telerik.Web.UI RadComboBox, which no package registry serves here: a list that
' renders as an HTML select on plain ASP.NET Web Forms and keeps its items in view state.

Public Enum RadComboBoxSort
    ''' <summary>
    ''' Telerik's RadComboBoxSort also has a Descending value, which this stub lacks.
    ''' </summary>
    None
    Ascending
End Enum

Public Class RadComboBoxSelectedIndexChangedEventArgs
    Inherits EventArgs
End Class

Public Class RadComboBoxItem
    Inherits WebControl

    Public Property Text As String = ""
    Public Property Value As String = ""
    Public Property ImageUrl As String = ""
    Public Property IsSeparator As Boolean

End Class

Public Class RadComboBoxItemCollection
    Inherits Collection(Of RadComboBoxItem)

    Public Function FindItemByText(ByVal text As String) As RadComboBoxItem
        Return Me.FirstOrDefault(Function(item) item.Text = text)
    End Function

    Public Sub Sort()
        Dim sorted = Me.OrderBy(Function(item) item.Text, StringComparer.CurrentCulture).ToList()
        Clear()
        sorted.ForEach(AddressOf Add)
    End Sub

End Class

''' <summary>A control that keeps its selected index in view state: -1 while none was chosen.</summary>
Public MustInherit Class SelectingControl
    Inherits WebControl

    Protected Sub New(ByVal tag As HtmlTextWriterTag)
        MyBase.New(tag)
    End Sub

    Public Property SelectedIndex As Integer
        Get
            Return If(ViewState("SelectedIndex"), -1)
        End Get
        Set(ByVal value As Integer)
            ViewState("SelectedIndex") = value
        End Set
    End Property

End Class

Public Class RadComboBox
    Inherits SelectingControl
    Implements IPostBackDataHandler

    Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs)

    Public ReadOnly Property Items As New RadComboBoxItemCollection
    ''' <summary>
    ''' Stored but never read, so no skin styling reaches the rendered select, unlike Telerik, which
    ''' styles the control by its skin.
    ''' </summary>
    Public Property Skin As String
    Public Property AutoPostBack As Boolean
    Public Property CausesValidation As Boolean = True
    Public Property MaxHeight As Unit
    Public Property Sort As RadComboBoxSort

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Select)
    End Sub

    ''' <summary>
    ''' Read-only in this stub, while Telerik's RadComboBox also lets code set SelectedValue to
    ''' choose an item by its value.
    ''' </summary>
    Public ReadOnly Property SelectedValue As String
        Get
            Dim index = ShownIndex()
            Return If(index < 0, "", Items(index).Value)
        End Get
    End Property

    Public Sub SortItems()
        If Sort = RadComboBoxSort.Ascending Then Items.Sort()
    End Sub

    Private Function Selectable(ByVal item As RadComboBoxItem) As Boolean
        Return item.Visible And item.Enabled And Not item.IsSeparator
    End Function

    Private Function ShownIndex() As Integer
        If SelectedIndex >= 0 AndAlso SelectedIndex < Items.Count Then Return SelectedIndex
        Return Items.ToList().FindIndex(AddressOf Selectable)
    End Function

    Protected Overrides Function SaveViewState() As Object
        Dim saved = Items.Select(Function(item) New Object() {item.Text, item.Value, item.ToolTip, item.ImageUrl, item.Enabled, item.Visible,
                                                             item.IsSeparator, item.CssClass, item.Font.Italic, item.Attributes("style")}).ToArray()
        Return New Pair(MyBase.SaveViewState(), saved)
    End Function

    Protected Overrides Sub LoadViewState(ByVal savedState As Object)
        Dim state = CType(savedState, Pair)
        MyBase.LoadViewState(state.First)
        Items.Clear()
        For Each fields As Object() In CType(state.Second, Object())
            Dim item As New RadComboBoxItem With {.Text = fields(0), .Value = fields(1), .ToolTip = fields(2), .ImageUrl = fields(3), .Enabled = fields(4),
                                                  .Visible = fields(5), .IsSeparator = fields(6), .CssClass = fields(7)}
            item.Font.Italic = fields(8)
            item.Attributes("style") = fields(9)
            Items.Add(item)
        Next
    End Sub

    Public Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted = Items.ToList().FindIndex(Function(item) Selectable(item) And item.Value = postCollection(postDataKey))
        If posted < 0 Or posted = ShownIndex() Then Return False
        SelectedIndex = posted
        Return True
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs)
    End Sub

    Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        If Not MaxHeight.IsEmpty Then writer.AddStyleAttribute("max-height", MaxHeight.ToString())
        If AutoPostBack Then
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange,
                                Page.ClientScript.GetPostBackEventReference(New PostBackOptions(Me) With {.PerformValidation = CausesValidation}))
        End If
    End Sub

    Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
        Dim shown = ShownIndex()
        For index = 0 To Items.Count - 1
            Dim item = Items(index)
            If Not item.Visible Then Continue For
            writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
            If index = shown Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
            If Not Selectable(item) Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
            If item.CssClass <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, item.CssClass)
            Dim style = item.Attributes("style") & If(item.Font.Italic, "font-style: italic;", "") &
                        If(item.ImageUrl <> "", "background: url('" & ResolveClientUrl(item.ImageUrl) & "') no-repeat left center; padding-left: 20px;", "")
            If style <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Style, style)
            writer.RenderBeginTag(HtmlTextWriterTag.Option)
            writer.WriteEncodedText(item.Text)
            writer.RenderEndTag()
        Next
    End Sub

End Class

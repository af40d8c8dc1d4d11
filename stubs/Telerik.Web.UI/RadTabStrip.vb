' Stand-in for the Telerik.Web.UI tab strip and multi-page, which no package registry serves here:
' choosing a tab posts back and shows the page view at the same position; the hidden views still
' render (not displayed), so what was typed in them is posted with the form.

Public Enum TabStripOrientation
    HorizontalTop
End Enum

Public Class RadTab
    Inherits Control

    Public Property Text As String = ""

End Class

Public Class RadTabCollection
    Inherits Collection(Of RadTab)
End Class

Public Class RadTabStrip
    Inherits SelectingControl
    Implements IPostBackEventHandler

    Public ReadOnly Property Tabs As New RadTabCollection
    ''' <summary>
    ''' Stored but never read: tabs always render in one row, unlike Telerik, which lays them out by
    ''' orientation.
    ''' </summary>
    Public Property Orientation As TabStripOrientation
    Public Property MultiPageID As String
    Public Property Skin As String
    Public Property CausesValidation As Boolean = True

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    Public Sub RaisePostBackEvent(ByVal eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
        SelectedIndex = CInt(eventArgument)
        CType(NamingContainer.FindControl(MultiPageID), RadMultiPage).SelectedIndex = SelectedIndex
    End Sub

    Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
    End Sub

    Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
        For index = 0 To Tabs.Count - 1
            writer.AddAttribute(HtmlTextWriterAttribute.Class, If(index = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
            ' Every tab posts back here, whereas Telerik switches tabs on the client unless
            ' AutoPostBack is set.
            writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" &
                                Page.ClientScript.GetPostBackEventReference(New PostBackOptions(Me, index.ToString()) With {.PerformValidation = CausesValidation}))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.WriteEncodedText(Tabs(index).Text)
            writer.RenderEndTag()
        Next
    End Sub

End Class

Public Class RadPageView
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

End Class

Public Class RadMultiPage
    Inherits SelectingControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
        Dim views = Controls.OfType(Of RadPageView)().ToList()
        For Each view In views
            view.Style("display") = If(views.IndexOf(view) = SelectedIndex, Nothing, "none")
        Next
        MyBase.RenderContents(writer)
    End Sub

End Class

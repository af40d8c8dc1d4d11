' Stand-in for the Telerik.Web.UI AJAX controls, which no package registry serves here: the page
' does the same work with full postbacks, so the settings are held and the panel is a plain block.

Public Class AjaxUpdatedControl
    Public Property ControlID As String
End Class

Public Class AjaxUpdatedControlsCollection
    Inherits Collection(Of AjaxUpdatedControl)
End Class

Public Class AjaxSetting
    Public Property AjaxControlID As String
    Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
End Class

Public Class AjaxSettingsCollection
    Inherits Collection(Of AjaxSetting)
End Class

Public Class RadAjaxManager
    Inherits WebControl

    Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

    ''' <summary>Shows the message in the browser once the response has loaded.</summary>
    Public Sub Alert(ByVal message As String)
        Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), UniqueID, "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");", True)
    End Sub

    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
    End Sub

End Class

Public Class RadAjaxPanel
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

End Class

Public Class RadScriptManager
    Inherits Control

    Public Property AsyncPostBackTimeout As Integer
End Class

Public Class RadCodeBlock
    Inherits Control
End Class

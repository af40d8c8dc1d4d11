Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits admin_useraccountpolicies_add

    '''<summary>
    '''Control __BuildControl__control359.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control359() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A whitespace-only literal that keeps the markup's line break and indent between the
        ' validators. Only the rendered spacing depends on it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69142, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control RequiredFieldValidator2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator

        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' The field is created and assigned first, and __ctrl aliases it, so the returned object
        ' and Me.RequiredFieldValidator2 are the same instance.
        Me.RequiredFieldValidator2 = New Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = Me.RequiredFieldValidator2
        Me.RequiredFieldValidator2.ApplyStyleSheetSkin(Me)

        Me.RequiredFieldValidator2.ID = "RequiredFieldValidator2"
        ' This string must match the ID of a control in the same naming container. MainPanel adds
        ' the PolicyDescription text box before this validator, so renaming that box without
        ' updating this string breaks the validator's lookup of its target.
        Me.RequiredFieldValidator2.ControlToValidate = "PolicyDescription"
        ' Display None hides the inline error. The message appears only through
        ' ValidationSummary1, which MainPanel adds after this validator.
        Me.RequiredFieldValidator2.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        Me.RequiredFieldValidator2.ErrorMessage = "Policy Description is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69152, 208, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control360.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control360() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69360, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control ValidationSummary1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary

        Dim __ctrl As Global.System.Web.UI.WebControls.ValidationSummary

        Me.ValidationSummary1 = New Global.System.Web.UI.WebControls.ValidationSummary
        __ctrl = Me.ValidationSummary1
        Me.ValidationSummary1.ApplyStyleSheetSkin(Me)

        Me.ValidationSummary1.ID = "ValidationSummary1"
        Me.ValidationSummary1.Height = New Global.System.Web.UI.WebControls.Unit(67.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With ShowMessageBox True and ShowSummary False, a failed validation shows an alert
        ' listing the ErrorMessage texts and nothing on the page itself.
        Me.ValidationSummary1.ShowMessageBox = True
        Me.ValidationSummary1.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69370, 120, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control361.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control361() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes two div elements opened by earlier literals, then emits the whitespace that ends
        ' MainPanel's content.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69490, 43, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control MainPanel.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __parser As System.Web.UI.IParserAccessor

        Me.MainPanel = New Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = Me.MainPanel
        Me.MainPanel.ApplyStyleSheetSkin(Me)

        Me.MainPanel.ID = "MainPanel"
        ' Width and height are 100 percent, so the panel's size follows its container.
        Me.MainPanel.Width = New Global.System.Web.UI.WebControls.Unit(100.0!, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.MainPanel.Height = New Global.System.Web.UI.WebControls.Unit(100.0!, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.MainPanel.CssClass = "mainPanel"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control74

        ' Children go in through IParserAccessor.AddParsedSubObject in call order. That order is
        ' both the render order and the Controls order, and the literals between the controls
        ' carry the surrounding HTML, so moving one call breaks the markup's nesting.
        __parser = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlImage2
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control75
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Label
        __ctrl4 = Me.__BuildControlLabel1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control76
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlPolicyName
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control77
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label
        __ctrl8 = Me.__BuildControlLabel3
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control78
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox
        __ctrl10 = Me.__BuildControlPolicyDescription
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control79
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.Label
        __ctrl12 = Me.__BuildControlLabel2
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control80
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl14 = Me.__BuildControlEnabled
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control81
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadTabStrip
        __ctrl16 = Me.__BuildControlRadTabStrip1
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control88
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadMultiPage
        __ctrl18 = Me.__BuildControlRadMultiPage1
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control354
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl20 = Me.__BuildControlSaveButton
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control356
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl22 = Me.__BuildControlCancelButton
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control358
        __parser.AddParsedSubObject(__ctrl23)

        ' The two validators and the summary sit inside MainPanel, after the Save and Cancel
        ' buttons, in the same naming container as the fields they name.
        Dim __ctrl24 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl24 = Me.__BuildControlRequiredFieldValidator1
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control359
        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl26 = Me.__BuildControlRequiredFieldValidator2
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control360
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.ValidationSummary
        __ctrl28 = Me.__BuildControlValidationSummary1
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control361
        __parser.AddParsedSubObject(__ctrl29)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7488, 62068, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control362.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control362() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69556, 34, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control form1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm

        Dim __parser As System.Web.UI.IParserAccessor

        ' Unlike the other builders, form1 gets no ApplyStyleSheetSkin call. Only its ID is set
        ' before children are added.
        Me.form1 = New Global.System.Web.UI.HtmlControls.HtmlForm
        __ctrl = Me.form1
        Me.form1.ID = "form1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control7

        __parser = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptManager
        __ctrl2 = Me.__BuildControlRadScriptManager1
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control8
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxManager
        __ctrl4 = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control73
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadAjaxPanel
        ' MainPanel, holding the whole policy form, sits inside form1 after RadScriptManager1 and
        ' RadAjaxManager1, which are added first.
        __ctrl6 = Me.__BuildControlMainPanel
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control362
        __parser.AddParsedSubObject(__ctrl7)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2107, 67490, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control363.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control363() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69597, 18, True})

        Return __ctrl
    End Function

    '''<summary>
    '''BuildControlTree method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As admin_useraccountpolicies_add_aspx)
        ' With mode Always, view state is encrypted on every request whether or not a control asks
        ' for it. It is set before any child is built.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before any child builder runs, so culture-dependent settings in
        ' those builders see the request's culture.
        Me.InitializeCulture()

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control2

        Dim __parser As System.Web.UI.IParserAccessor

        ' The page itself is the parser target. Head, form1 and the closing literal become its
        ' top-level children in this order.
        __parser = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlHead
        __ctrl2 = Me.__BuildControlHead1
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control6
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlForm
        __ctrl4 = Me.__BuildControlform1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control363
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first. Then the string resource is attached and the control
        ' tree is built, and only after that are file dependencies registered.
        MyBase.FrameworkInitialize()

        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' ValidateInput turns on request validation. Later reads of form fields, query string or
        ' cookies then throw HttpRequestValidationException when the input holds potentially
        ' dangerous markup.
        Me.Request.ValidateInput()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns the same constant for every instance of this page type.
        Return 1217625765
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        ' Passes the request unchanged to the base class, where all request handling happens.
        MyBase.ProcessRequest(context)
    End Sub

    ''' <summary>
    ''' Shared, so every request's page instance passes the same object to SetStringResourcePointer.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Also shared. FrameworkInitialize hands this same object to AddWrappedFileDependencies on
    ''' every request.
    ''' </summary>
    Private Shared __fileDependencies As Object
End Class
End Namespace

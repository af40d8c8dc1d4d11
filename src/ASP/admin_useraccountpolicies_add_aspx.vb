' Builds the server control tree for the page at ~/admin/useraccountpolicies/add.aspx on top of
' its code-behind base class. The constructor sets the page path, loads the shared string resource
' and file dependencies once per app domain, and raises the script timeout on every instance. Each
' builder creates one control, stores it in a page field when it has an ID, and reports it to an
' optional tracing helper that is found by reflection and skipped when absent. __BuildControlHead1
' attaches the head children in render order, and its code block writes resource text around the
' PolicyName client ID. The remaining builders nest three deep to yield seventeen Telerik
' AjaxSetting objects, each naming one control as both the initiator and the only control it
' updates.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class admin_useraccountpolicies_add_aspx
        Inherits Global.admin_useraccountpolicies_add

        ''' <summary>
        ''' Shared by all instances and never reset, so the resource read and the dependency list
        ''' below are built only by constructions that still find it False.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' These three shared fields are filled when the class is first initialized, each by a
        ''' separate lookup of the tracing helper type; a field holds Nothing when the type or
        ''' method can't be found, which turns the matching wrapper below into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Sets the app-relative path on every instance, does the shared one-time setup only while
        ''' __initialized is False, then sets the script timeout, which again happens on every
        ''' construction. DebuggerNonUserCode makes the debugger step over this and the other
        ''' builders marked with it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/useraccountpolicies/add.aspx"
            If Not __initialized Then
                ' Loads the string resource that WriteUTF8ResourceString later copies byte ranges
                ' out of, so it has to be in place before __RenderRadCodeBlock1 runs.
                __stringResource = Me.ReadStringResource()
                ' In Visual Basic, dependencies(1) declares an upper bound of 1, which gives two
                ' elements: the markup file and its code-behind file.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/useraccountpolicies/add.aspx"
                dependencies(1) = "~/admin/useraccountpolicies/add.aspx.vb"
                ' Wrapping both paths as file dependencies lets the framework treat a change to
                ' either file as invalidating this page.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is set last, so an exception in either read above leaves it False and
                ' the next construction tries the setup again.
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30000000 comes to about 347 days (30000000
            ' / 86400 ≈ 347.2). Because this line sits outside the If, every page instance applies
            ' it, not just the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False tells the page not to bind handlers such as Page_Load by their names, so
        ''' any page event handler in the code-behind has to be wired explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Returns the opening literal: two blank lines, the doctype and the html start tag with
        ''' the XHTML namespace. Every LiteralControl builder in this class passes True as the last
        ''' trace argument, and every other traced control passes False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 205, 68, True})
            Return literal
        End Function

        ''' <summary>
        ''' Looks up the helper type by its assembly-qualified name. GetType is called with
        ''' throwOnError False, so a missing assembly yields Nothing rather than an exception, and
        ''' ignoreCase False means the type name must match exactly; GetMethod likewise gives
        ''' Nothing for a method name it can't find.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Forwards the arguments to the static helper method, using Nothing as the target. When
        ''' the lookup failed it does nothing, so page building works the same with or without the
        ''' helper. This wrapper takes a ParamArray, while the two render wrappers take a plain
        ''' array; every caller here passes an explicit array anyway.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Begin and End calls bracket each write in __RenderRadCodeBlock1 and are kept in pairs;
        ''' each End gets only the writer, matching the Begin just before it.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Href uses the ~ app-relative form, which HtmlLink resolves against the application path
        ''' when it renders. rel and type are set through IAttributeAccessor, so they come out as
        ''' plain attributes on the tag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 309, 81, False})
            Return link
        End Function

        ''' <summary>
        ''' Both script tags are fixed text inside a LiteralControl, which renders its string
        ''' unchanged. Their root-relative src paths are therefore written exactly as they appear,
        ''' with no ~ resolution. The trailing spaces indent the next head child.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 390, 171, True})
            Return literal
        End Function

        ''' <summary>
        ''' The title gets no text here; as an HtmlTitle inside the server head, it renders the
        ''' title element at its position among the head's children.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 561, 15, False})
            Return title
        End Function

        ''' <summary>
        ''' Stores the new Literal in the page's litHead field so other members can reach it, and
        ''' gives it an ID equal to the field name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim literal As New System.Web.UI.WebControls.Literal()
            litHead = literal
            literal.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 578, 43, False})
            Return literal
        End Function

        ''' <summary>
        ''' The code block gets no child controls. SetRenderMethodDelegate makes it render by
        ''' calling __RenderRadCodeBlock1, so its whole output is what that method writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 623, 1461, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes three pieces in order: a resource slice at offset 0 with size 313, then
        ''' PolicyName.ClientID, then a slice at offset 313 with size 1045. Together the two slices
        ''' cover resource bytes 0 through 1357 (313 + 1045 = 1358 bytes), split at the point where
        ''' the client ID is inserted.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Apart from the writer, the tracing arguments carry only the page's virtual path and
            ' fixed numbers, and none of them affect the output.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/useraccountpolicies/add.aspx", 679, 313, True})
            Me.WriteUTF8ResourceString(__w, 0, 313, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/useraccountpolicies/add.aspx", 992, 24, False})
            ' ClientID is read at render time, so the text reflects PolicyName's final client ID
            ' after any naming containers are applied. PolicyName must not be Nothing when the
            ' block renders, or this line throws NullReferenceException.
            __w.Write(PolicyName.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/useraccountpolicies/add.aspx", 1016, 1045, True})
            ' Offset 313 begins exactly where the first slice ended (0 + 313). If one slice's size
            ' changes, the other slice's offset must move to match, or text would be skipped or
            ' written twice.
            Me.WriteUTF8ResourceString(__w, 313, 1045, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' Creates the head with tag name "head" and adds its children through
        ''' IParserAccessor.AddParsedSubObject in render order: stylesheet link, script literal,
        ''' title, litHead, then the code block. Moving a call moves that element in the output. For
        ''' example, adding the code block before the scripts would write its resource text ahead of
        ''' the script tags.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim scripts As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            scripts = __BuildControl__control4()
            parser.AddParsedSubObject(scripts)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            ' The head is reported to the tracer only after all five children are attached.
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 273, 1820, False})
            Return head
        End Function

        ''' <summary>
        ''' Opens the body; the literal holds a newline, the body start tag and the indentation for
        ''' the content that follows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2093, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' Renders only a newline and five spaces, keeping line breaks between server controls in
        ''' the markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2139, 7, True})
            Return literal
        End Function

        ''' <summary>
        ''' AsyncPostBackTimeout is in seconds, so 3600 lets an asynchronous postback run for one
        ''' hour before it times out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 2146, 119, False})
            Return scriptManager
        End Function

        ''' <summary>
        ''' Holds the same newline and five spaces as __BuildControl__control7 but is a separate
        ''' instance, because a control can have only one parent in the tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2265, 7, True})
            Return literal
        End Function

        ''' <summary>
        ''' Innermost of a three-level chain. This function creates the entry naming
        ''' PasswordVisibility, __BuildControl__control11 adds it to a collection, and
        ''' __BuildControl__control10 hands its own UpdatedControls to that adder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "PasswordVisibility"
            Return updated
        End Function

        ''' <summary>
        ''' Fills the collection the caller passes in, so the entry goes straight into the setting's
        ''' UpdatedControls and no separate collection is created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' AjaxControlID names the control whose postback starts the AJAX request, and
        ''' UpdatedControls lists what gets refreshed. With both set to PasswordVisibility, the
        ''' control updates itself and nothing else.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PasswordVisibility"
            __BuildControl__control11(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Same three-level pattern for AutoGeneratePasswords, numbered 13 to 15: 15 makes the
        ''' entry, 14 adds it, and 13 builds the setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AutoGeneratePasswords"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' The ID is written as a literal both here and in __BuildControl__control15, so renaming
        ''' that server control means changing both strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "AutoGeneratePasswords"
            __BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for EnableSearchStickiness. Builder numbers advance by three per setting, so this
        ''' group runs 16 to 18 and the next starts at 19.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EnableSearchStickiness"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Self-updating setting for EnableSearchStickiness, filled in place by
        ''' __BuildControl__control17.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "EnableSearchStickiness"
            __BuildControl__control17(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for ShowActionsToolbar, created by the innermost builder of the 19 to 21 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ShowActionsToolbar"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting in which ShowActionsToolbar updates only itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ShowActionsToolbar"
            __BuildControl__control20(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry naming LocaleComboBox, which __BuildControl__control23 adds to the setting that
        ''' __BuildControl__control22 returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "LocaleComboBox"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' The locale combo box refreshes only itself.
            setting.AjaxControlID = "LocaleComboBox"
            __BuildControl__control23(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for AuthenticationOption, the innermost builder of the 25 to 27 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AuthenticationOption"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' AuthenticationOption acts as both the initiator and the single updated control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "AuthenticationOption"
            __BuildControl__control26(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' IDs with prefixes, such as P_ShowHeader, are matched exactly as written, underscore and
        ''' case included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "P_ShowHeader"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting for P_ShowHeader, filled through __BuildControl__control29.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "P_ShowHeader"
            __BuildControl__control29(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for P_ShowFilters, the innermost builder of the 31 to 33 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "P_ShowFilters"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control33()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' P_ShowFilters refreshes only itself during an AJAX request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "P_ShowFilters"
            __BuildControl__control32(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for RA_ShowHeader, created by builder 36.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RA_ShowHeader"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control36()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting in which RA_ShowHeader is both the initiator and the updated control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RA_ShowHeader"
            __BuildControl__control35(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for RA_Visible, created by builder 39.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RA_Visible"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control38(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control39()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting for RA_Visible, filled in place by __BuildControl__control38.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RA_Visible"
            __BuildControl__control38(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for PagerStyle, the innermost builder of the 40 to 42 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "PagerStyle"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control41(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control42()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' PagerStyle updates only itself, like every other setting in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PagerStyle"
            __BuildControl__control41(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for Charts_Visible, created by builder 45.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "Charts_Visible"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control44(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control45()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting for Charts_Visible, filled through __BuildControl__control44.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "Charts_Visible"
            __BuildControl__control44(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for SortPasswordListGrids, created by builder 48.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SortPasswordListGrids"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control47(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control48()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' SortPasswordListGrids acts as both the initiator and the single updated control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SortPasswordListGrids"
            __BuildControl__control47(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for DockSettings, the innermost builder of the 49 to 51 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "DockSettings"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control51()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting in which DockSettings refreshes only itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "DockSettings"
            __BuildControl__control50(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for Statistics_Visible, created by builder 54.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control54() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "Statistics_Visible"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control53(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control54()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Setting for Statistics_Visible, filled in place by __BuildControl__control53.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "Statistics_Visible"
            __BuildControl__control53(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for StatisticsGraphType, created by builder 57.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "StatisticsGraphType"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control56(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control57()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' StatisticsGraphType updates only itself during an AJAX request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control55() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "StatisticsGraphType"
            __BuildControl__control56(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Entry for StatisticsGraphStacked, the innermost builder of the final 58 to 60 group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control60() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "StatisticsGraphStacked"
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control59(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control60()
            __ctrl.Add(updated)
        End Sub

        ''' <summary>
        ''' Last of the seventeen settings, whose outer builders run from 10 to 58 in steps of
        ''' three; each one returns a fresh AjaxSetting that holds exactly one updated control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control58() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "StatisticsGraphStacked"
            __BuildControl__control59(setting.UpdatedControls)
            Return setting
        End Function

    End Class

End Namespace

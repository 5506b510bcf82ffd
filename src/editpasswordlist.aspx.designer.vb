Namespace ASP
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class passwords_shared_editpasswordlist_aspx
        Inherits Global.passwords_shared_editpasswordlist

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        Private Shared __PageInspector_SetTraceDataMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        Private Shared __PageInspector_BeginRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

        Private Shared __PageInspector_EndRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/editpasswordlist.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/editpasswordlist.aspx"
                dependencies(1) = "~/passwords/shared/editpasswordlist.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246, 68, True})
            Return ctrl
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As Global.System.Reflection.MethodInfo
            Dim helperType As Global.System.Type = Global.System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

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

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 350, 81, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8537.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 431, 172, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 603, 15, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
            Dim ctrl As Global.System.Web.UI.WebControls.Literal = New Global.System.Web.UI.WebControls.Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 620, 43, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl( _
                vbCrLf & "<style type=""text/css"">" & vbCrLf & _
                " table.mystyle" & vbCrLf & _
                "{" & vbCrLf & _
                "    border-width: 0 0 1px 1px;" & vbCrLf & _
                "    border-spacing: 0;" & vbCrLf & _
                "    border-collapse: collapse;" & vbCrLf & _
                "    border-style: solid;" & vbCrLf & _
                "    border-color: #ebebeb;" & vbCrLf & _
                "}" & vbCrLf & _
                vbCrLf & _
                ".mystyle td, .mystyle th" & vbCrLf & _
                "{" & vbCrLf & _
                "    margin: 0;" & vbCrLf & _
                "    padding: 4px;" & vbCrLf & _
                "    border-width: 1px 1px 0 0;" & vbCrLf & _
                "    border-style: solid;" & vbCrLf & _
                "    vertical-align: top;" & vbCrLf & _
                "    border-color: #ebebeb;" & vbCrLf & _
                "}" & vbCrLf & _
                vbCrLf & _
                "    .alternateRow {" & vbCrLf & _
                "        background-color: #ebebeb;" & vbCrLf & _
                "    }" & vbCrLf & _
                "</style>" & vbCrLf & _
                vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 663, 450, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1113, 34026, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_editpasswordlist_aspx)
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control2())
            __parser.AddParsedSubObject(Me.__BuildControl__control1())
            __parser.AddParsedSubObject(Me.__BuildControl__control7())
            __parser.AddParsedSubObject(Me.__BuildControlform1())
            __parser.AddParsedSubObject(Me.__BuildControl__control32())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control1() As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control3())
            __parser.AddParsedSubObject(Me.__BuildControl__control4())
            __parser.AddParsedSubObject(Me.__BuildControl__control5())
            __parser.AddParsedSubObject(Me.__BuildControllitHead())
            __parser.AddParsedSubObject(Me.__BuildControl__control6())
            __parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Global.System.Web.UI.LiteralControl
            Return New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
            __parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
            __parser.AddParsedSubObject(Me.__BuildControl__control8())
            __parser.AddParsedSubObject(Me.__BuildControlSaveButton())
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.MultiPageID = "RadMultiPage1"
            For Each text As String In New String() {"Password List Details", "Customize Fields", "Guide", "API Key"}
                ctrl.Tabs.Add(New Global.Telerik.Web.UI.RadTab() With {.Text = text})
            Next
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControlPasswordListDetailsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control388())
            __parser.AddParsedSubObject(Me.__BuildControlCustomizeFieldsPage())
            __parser.AddParsedSubObject(Me.__BuildControl__control729())
            __parser.AddParsedSubObject(Me.__BuildControlGuidePage())
            __parser.AddParsedSubObject(Me.__BuildControl__control734())
            __parser.AddParsedSubObject(Me.__BuildControlAPIKeyPage())
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.APIKeyPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "APIKeyPage"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control735())
            __parser.AddParsedSubObject(Me.__BuildControlAPIRestrictionsAlert())
            __parser.AddParsedSubObject(Me.__BuildControl__control742())
            __parser.AddParsedSubObject(Me.__BuildControlLabel2())
            __parser.AddParsedSubObject(Me.__BuildControl__control743())
            __parser.AddParsedSubObject(Me.__BuildControlAPIKey())
            __parser.AddParsedSubObject(Me.__BuildControl__control744())
            __parser.AddParsedSubObject(Me.__BuildControlGenerateNewKeyButton())
            __parser.AddParsedSubObject(Me.__BuildControl__control746())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_RetrievePasswords())
            __parser.AddParsedSubObject(Me.__BuildControl__control747())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_UpdatePasswords())
            __parser.AddParsedSubObject(Me.__BuildControl__control748())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_AddPasswords())
            __parser.AddParsedSubObject(Me.__BuildControl__control749())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_RetrieveHistory())
            __parser.AddParsedSubObject(Me.__BuildControl__control750())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_ReturnBlankPasswords())
            __parser.AddParsedSubObject(Me.__BuildControl__control751())
            __parser.AddParsedSubObject(Me.__BuildControlAPI_ReturnBlankPasswordsGenericFields())
            __parser.AddParsedSubObject(Me.__BuildControl__control752())
            __parser.AddParsedSubObject(Me.__BuildControlAPIHashRequired())
            __parser.AddParsedSubObject(Me.__BuildControl__control753())
            __parser.AddParsedSubObject(Me.__BuildControlAPIReasonRequired())
            __parser.AddParsedSubObject(Me.__BuildControl__control754())
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control754() As Global.System.Web.UI.LiteralControl
            Return New Global.System.Web.UI.LiteralControl(" Mandatory Reason - a reason must be given when passwords are retrieved" & vbCrLf & "</fieldset>" & vbCrLf & "</div>" & vbCrLf)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl
            Return New Global.System.Web.UI.LiteralControl(vbCrLf & "<br />" & vbCrLf)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.Button
            Dim ctrl As Global.System.Web.UI.WebControls.Button = New Global.System.Web.UI.WebControls.Button()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.Text = "Save"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
            Return New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & _
                "    function confirmFieldTypeChange(sender, args) {" & vbCrLf & _
                "        if (!confirm('Change the Field Type of this Generic Field?'))" & vbCrLf & _
                "            args.set_cancel(true);" & vbCrLf & _
                "    }" & vbCrLf & _
                "    function showFieldSettings(field, type) {" & vbCrLf & _
                "        document.getElementById('PasswordField' + field + 'Settings').style.display = type == '2' ? '' : 'none';" & vbCrLf & _
                "        document.getElementById('SelectField' + field + 'Settings').style.display = type == '3' ? '' : 'none';" & vbCrLf & _
                "        document.getElementById('RadioField' + field + 'Settings').style.display = type == '4' ? '' : 'none';" & vbCrLf & _
                "    }" & vbCrLf)
            For field As Integer = 1 To 10
                __w.Write("    function showField" & field & "Settings(sender, args) { showFieldSettings(" & field & ", args.get_item().get_value()); }" & vbCrLf)
            Next
            __w.Write("</script>" & vbCrLf)
        End Sub
    End Class
End Namespace

Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpasswordlist_aspx
    Inherits Global.passwords_shared_editpasswordlist

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control729() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Customize Fields Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Guide Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174120, 153, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control730() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174324, 34, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control732() As Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Telerik.Web.UI.EditorCssFile
        __ctrl = New Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control731(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
        __ctrl.Add(Me.__BuildControl__control732())
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim __ctrl As Telerik.Web.UI.RadEditor
        __ctrl = New Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoResizeHeight = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1040.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = CType(1, Telerik.Web.UI.EditorToolbarMode)
        __ctrl.EnableResize = False
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.StripFormattingOnPaste = CType(128, Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = CType(System.Enum.ToObject(GetType(Telerik.Web.UI.EditModes), 5), Telerik.Web.UI.EditModes)
        __ctrl.ContentFilters = CType(System.Enum.ToObject(GetType(Telerik.Web.UI.EditorFilters), 98947), Telerik.Web.UI.EditorFilters)
        Me.__BuildControl__control731(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174358, 744, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control733() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175102, 30, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView()
        Me.GuidePage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GuidePage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control730())
        __parser.AddParsedSubObject(Me.__BuildControlRadEditor1())
        __parser.AddParsedSubObject(Me.__BuildControl__control733())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174273, 881, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control734() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Guide Tab -->" & vbCrLf & vbCrLf & "                         <!-- Beginning of API Key Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175154, 145, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control735() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <div style=""padding: 10px;"">   " & vbCrLf & vbCrLf & "                                    If you would like to expose this Password List's data via the Passwordstate API, please generate an API Key and choose the settings as appropriate.<br /><br />" & vbCrLf & vbCrLf & "                                    <strong>Please Note: </strong>There is also a Windows Integrated API available as well which does not require the use of API Keys.<br /><br />" & vbCrLf & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175351, 486, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIRestrictionsAlertImage() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        Me.APIRestrictionsAlertImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIRestrictionsAlertImage"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176053, 118, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control739() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControlAPIRestrictionsAlertImage())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176020, 156, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control741() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Please note your Security Administrator(s) have restricted various features on this screen.<br /><br />")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176251, 103, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control740() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control741())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176218, 141, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control738(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control739())
        __ctrl.Add(Me.__BuildControl__control740())
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control737() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.__BuildControl__control738(__ctrl.Cells)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175974, 428, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control736(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        __ctrl.Add(Me.__BuildControl__control737())
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIRestrictionsAlert() As System.Web.UI.HtmlControls.HtmlTable
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTable
        __ctrl = New System.Web.UI.HtmlControls.HtmlTable()
        Me.APIRestrictionsAlert = __ctrl
        __ctrl.ID = "APIRestrictionsAlert"
        __ctrl.Visible = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px; padding: 0px;")
        Me.__BuildControl__control736(__ctrl.Rows)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175837, 609, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control742() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf & "                                    <legend>API Key</legend>" & vbCrLf & "                                     Click on the <strong>Generate New Key</strong> button below to create a new API Key for this Password List - this key will give 3rd party programs full access to the contents of this Password List.<br /><br />" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176446, 601, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label()
        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177047, 65, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control743() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177112, 101, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIKey() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox()
        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177213, 68, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control744() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177281, 51, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control745() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177408, 16, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewKeyButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Me.GenerateNewKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control745())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177332, 109, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control746() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 65px;""></td>" & vbCrLf & "                                            <td><br /><strong>Warning:</strong> Resetting the API Key will break existing applications using it.</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    " & vbCrLf & vbCrLf & "                                    <fieldset style=""padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf & "                                    <legend>API Settings</legend>" & vbCrLf & "                                        Please select which options the API is authorized to perform for this Password List." & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177441, 989, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_RetrievePasswords() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_RetrievePasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_RetrievePasswords"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178430, 72, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control747() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" API is authorized to retrieve Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178502, 130, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_UpdatePasswords() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_UpdatePasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_UpdatePasswords"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178632, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control748() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" API is authorized to update Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178702, 128, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_AddPasswords() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_AddPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_AddPasswords"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178830, 67, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control749() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" API is authorized to add new Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178897, 129, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_RetrieveHistory() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_RetrieveHistory = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_RetrieveHistory"
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179026, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control750() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" API is authorized to retrieve Password History" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179096, 137, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_ReturnBlankPasswords() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_ReturnBlankPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_ReturnBlankPasswords"
        __ctrl.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179233, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control751() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" Return blank Password value instead of actual Password" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179309, 145, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPI_ReturnBlankPasswordsGenericFields() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.API_ReturnBlankPasswordsGenericFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_ReturnBlankPasswordsGenericFields"
        __ctrl.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179454, 89, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control752() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" Return blank Password value for Generic Fields of Type Password" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179543, 154, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIHashRequired() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.APIHashRequired = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIHashRequired"
        __ctrl.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179697, 67, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control753() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" Mandatory Hash - Passwords must be returned as a Hash, using the HashType parameter (retrieving and updating passwords)" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179764, 210, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIReasonRequired() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl = New System.Web.UI.WebControls.CheckBox()
        Me.APIReasonRequired = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIReasonRequired"
        __ctrl.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179974, 69, False})
        Return __ctrl
    End Function
End Class
End Namespace

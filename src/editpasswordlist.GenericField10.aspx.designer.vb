Namespace ASP
Partial Public Class passwords_shared_editpasswordlist_aspx
    Inherits Global.passwords_shared_editpasswordlist

    '''<summary>
    '''__BuildControl__control710 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control710() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Date Picker"
        __ctrl.Value = "6"
        __ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170026, 128, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control711 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control711() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL Field"
        __ctrl.Value = "7"
        __ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170216, 119, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control704 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control704(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim child As Telerik.Web.UI.RadComboBoxItem

        child = Me.__BuildControl__control705()
        __ctrl.Add(child)

        child = Me.__BuildControl__control706()
        __ctrl.Add(child)

        child = Me.__BuildControl__control707()
        __ctrl.Add(child)

        child = Me.__BuildControl__control708()
        __ctrl.Add(child)

        child = Me.__BuildControl__control709()
        __ctrl.Add(child)

        child = Me.__BuildControl__control710()
        __ctrl.Add(child)

        child = Me.__BuildControl__control711()
        __ctrl.Add(child)

    End Sub

    '''<summary>
    '''__BuildControlGenField10FieldType control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField10FieldType() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField10FieldType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenField10FieldType"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        __ctrl.OnClientSelectedIndexChanged = "showField10Settings"

        Me.__BuildControl__control704(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168778, 1703, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control712 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control712() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170481, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control713 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control713() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            Select Password Generator options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170611, 154, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control715 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control715() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Use Policy assigned to Password List"
        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171083, 80, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control716 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control716() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171229, 108, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control714 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control714(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim child As Telerik.Web.UI.RadComboBoxItem

        child = Me.__BuildControl__control715()
        __ctrl.Add(child)

        child = Me.__BuildControl__control716()
        __ctrl.Add(child)

    End Sub

    '''<summary>
    '''__BuildControlGenField10PasswordStrengthPolicy control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField10PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField10PasswordStrengthPolicy = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenField10PasswordStrengthPolicy"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")

        Me.__BuildControl__control714(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170765, 722, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control717 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control717() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171487, 122, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control719 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control719() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Use Generator assigned to Password List"
        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171881, 83, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control720 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control720() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172030, 108, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control718 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control718(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim child As Telerik.Web.UI.RadComboBoxItem

        child = Me.__BuildControl__control719()
        __ctrl.Add(child)

        child = Me.__BuildControl__control720()
        __ctrl.Add(child)

    End Sub

    '''<summary>
    '''__BuildControlGenField10PasswordGenerator control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField10PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField10PasswordGenerator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenField10PasswordGenerator"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(320, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__BuildControl__control718(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171609, 679, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control721 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control721() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172288, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordField10Settings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordField10Settings = __ctrl
        __ctrl.ID = "PasswordField10Settings"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim child As Global.System.Web.UI.LiteralControl

        child = Me.__BuildControl__control713()
        __parser.AddParsedSubObject(child)

        Dim child2 As Global.Telerik.Web.UI.RadComboBox

        child2 = Me.__BuildControlGenField10PasswordStrengthPolicy()
        __parser.AddParsedSubObject(child2)

        Dim child3 As Global.System.Web.UI.LiteralControl

        child3 = Me.__BuildControl__control717()
        __parser.AddParsedSubObject(child3)

        Dim child4 As Global.Telerik.Web.UI.RadComboBox

        child4 = Me.__BuildControlGenField10PasswordGenerator()
        __parser.AddParsedSubObject(child4)

        Dim child5 As Global.System.Web.UI.LiteralControl

        child5 = Me.__BuildControl__control721()
        __parser.AddParsedSubObject(child5)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170539, 1813, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control722 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control722() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172352, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control723 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control723() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            Enter your List values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172480, 180, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSelectField10Values control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelectField10Values() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelectField10Values = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelectField10Values"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(316, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172660, 79, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control724 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control724() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172739, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSelectField10Settings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelectField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SelectField10Settings = __ctrl
        __ctrl.ID = "SelectField10Settings"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim child As Global.System.Web.UI.LiteralControl

        child = Me.__BuildControl__control723()
        __parser.AddParsedSubObject(child)

        Dim child2 As Global.System.Web.UI.WebControls.TextBox

        child2 = Me.__BuildControlSelectField10Values()
        __parser.AddParsedSubObject(child2)

        Dim child3 As Global.System.Web.UI.LiteralControl

        child3 = Me.__BuildControl__control724()
        __parser.AddParsedSubObject(child3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172410, 393, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control725 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control725() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172803, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control726 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control726() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            Enter your Radio values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172930, 181, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadioField10Values control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioField10Values() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RadioField10Values = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadioField10Values"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(316, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 173111, 78, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control727 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control727() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 173189, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadioField10Settings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.RadioField10Settings = __ctrl
        __ctrl.ID = "RadioField10Settings"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim child As Global.System.Web.UI.LiteralControl

        child = Me.__BuildControl__control726()
        __parser.AddParsedSubObject(child)

        Dim child2 As Global.System.Web.UI.WebControls.TextBox

        child2 = Me.__BuildControlRadioField10Values()
        __parser.AddParsedSubObject(child2)

        Dim child3 As Global.System.Web.UI.LiteralControl

        child3 = Me.__BuildControl__control727()
        __parser.AddParsedSubObject(child3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172861, 392, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control728 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control728() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                        <td style=""vertical-align: top; width: 20px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                        <td style=""vertical-align: top;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                <div style=""color: red;"">Note:&nbsp;</div>Changing the Field Type for Generic Fields, once initially set, will cause the values to be cleared in the database - when you click on the 'Save' button.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 173253, 845, True)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control705() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Text Field"
        ctrl.Value = "1"
        ctrl.ToolTip = "A single line text field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control706() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password"
        ctrl.Value = "2"
        ctrl.ToolTip = "A password field, with its own strength policy and generator"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control707() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Select List"
        ctrl.Value = "3"
        ctrl.ToolTip = "A list of values to choose one from"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control708() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Radio Buttons"
        ctrl.Value = "4"
        ctrl.ToolTip = "A set of values shown as radio buttons"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control709() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Text Area"
        ctrl.Value = "5"
        ctrl.ToolTip = "A text field of several lines"
        Return ctrl
    End Function

End Class
End Namespace

Namespace ASP
Partial Public Class passwords_shared_editpasswordlist_aspx
    Inherits Global.passwords_shared_editpasswordlist

    '''<summary>
    '''__BuildControlPasswordListDetailsPage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        Me.PasswordListDetailsPage = New Global.Telerik.Web.UI.RadPageView
        __ctrl = Me.PasswordListDetailsPage
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListDetailsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control33

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlImage14

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control34

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Label
        __ctrl4 = Me.__BuildControlLabel12

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control35

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl6 = Me.__BuildControlSitesImage

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control36

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label
        __ctrl8 = Me.__BuildControlSiteLocation

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control37

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControlLabel1

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control38

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox
        __ctrl12 = Me.__BuildControlPasswordList

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control39

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Label
        __ctrl14 = Me.__BuildControlLabel3

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control40

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        __ctrl16 = Me.__BuildControlDescription

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control41

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label
        __ctrl18 = Me.__BuildControlLabel4

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control42

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl20 = Me.__BuildControlNodeImagePanel

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control49

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.Label
        __ctrl22 = Me.__BuildControlLabel5

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control50

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl24 = Me.__BuildControlStrengthPolicyPanel

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control55

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.Label
        __ctrl26 = Me.__BuildControlLabel6

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control56

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl28 = Me.__BuildControlPasswordGeneratorPanel

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control61

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.WebControls.Label
        __ctrl30 = Me.__BuildControlLabel7

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As Global.System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control62

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl32 = Me.__BuildControlCodePagePanel

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As Global.System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control211

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.System.Web.UI.WebControls.Label
        __ctrl34 = Me.__BuildControlLabel8

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As Global.System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control212

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl36 = Me.__BuildControlRadAjaxPanel1

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As Global.System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control235

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.Image
        __ctrl38 = Me.__BuildControlImage13

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As Global.System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control236

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl40 = Me.__BuildControlMarkAsPrivateDiv

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Global.System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control240

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl42 = Me.__BuildControlPasswordResetEnabled

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As Global.System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control241

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.System.Web.UI.WebControls.Image
        __ctrl44 = Me.__BuildControlImage5

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As Global.System.Web.UI.LiteralControl
        __ctrl45 = Me.__BuildControl__control242

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl46 = Me.__BuildControlOneTimePasswords

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As Global.System.Web.UI.LiteralControl
        __ctrl47 = Me.__BuildControl__control243

        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As Global.System.Web.UI.WebControls.Image
        __ctrl48 = Me.__BuildControlImage16

        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As Global.System.Web.UI.LiteralControl
        __ctrl49 = Me.__BuildControl__control244

        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl50 = Me.__BuildControlAllowExport

        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As Global.System.Web.UI.LiteralControl
        __ctrl51 = Me.__BuildControl__control245

        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As Global.System.Web.UI.WebControls.Image
        __ctrl52 = Me.__BuildControlAllowExportImage

        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As Global.System.Web.UI.LiteralControl
        __ctrl53 = Me.__BuildControl__control246

        __parser.AddParsedSubObject(__ctrl53)

        Dim __ctrl54 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl54 = Me.__BuildControlTimeBasedAccessRequired

        __parser.AddParsedSubObject(__ctrl54)

        Dim __ctrl55 As Global.System.Web.UI.LiteralControl
        __ctrl55 = Me.__BuildControl__control247

        __parser.AddParsedSubObject(__ctrl55)

        Dim __ctrl56 As Global.System.Web.UI.WebControls.Image
        __ctrl56 = Me.__BuildControlImage3

        __parser.AddParsedSubObject(__ctrl56)

        Dim __ctrl57 As Global.System.Web.UI.LiteralControl
        __ctrl57 = Me.__BuildControl__control248

        __parser.AddParsedSubObject(__ctrl57)

        Dim __ctrl58 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl58 = Me.__BuildControlMultipleApproversRequired

        __parser.AddParsedSubObject(__ctrl58)

        Dim __ctrl59 As Global.System.Web.UI.LiteralControl
        __ctrl59 = Me.__BuildControl__control249

        __parser.AddParsedSubObject(__ctrl59)

        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBox
        __ctrl60 = Me.__BuildControlNoApprovers

        __parser.AddParsedSubObject(__ctrl60)

        Dim __ctrl61 As Global.System.Web.UI.LiteralControl
        __ctrl61 = Me.__BuildControl__control256

        __parser.AddParsedSubObject(__ctrl61)

        Dim __ctrl62 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl62 = Me.__BuildControlPreventPasswordReuseCheckBox

        __parser.AddParsedSubObject(__ctrl62)

        Dim __ctrl63 As Global.System.Web.UI.LiteralControl
        __ctrl63 = Me.__BuildControl__control257

        __parser.AddParsedSubObject(__ctrl63)

        Dim __ctrl64 As Global.System.Web.UI.WebControls.TextBox
        __ctrl64 = Me.__BuildControlPreventPasswordReuse

        __parser.AddParsedSubObject(__ctrl64)

        Dim __ctrl65 As Global.System.Web.UI.LiteralControl
        __ctrl65 = Me.__BuildControl__control258

        __parser.AddParsedSubObject(__ctrl65)

        Dim __ctrl66 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl66 = Me.__BuildControlDisableNotifications

        __parser.AddParsedSubObject(__ctrl66)

        Dim __ctrl67 As Global.System.Web.UI.LiteralControl
        __ctrl67 = Me.__BuildControl__control259

        __parser.AddParsedSubObject(__ctrl67)

        Dim __ctrl68 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl68 = Me.__BuildControlForcePasswordGenerator

        __parser.AddParsedSubObject(__ctrl68)

        Dim __ctrl69 As Global.System.Web.UI.LiteralControl
        __ctrl69 = Me.__BuildControl__control260

        __parser.AddParsedSubObject(__ctrl69)

        Dim __ctrl70 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl70 = Me.__BuildControlHidePasswords

        __parser.AddParsedSubObject(__ctrl70)

        Dim __ctrl71 As Global.System.Web.UI.LiteralControl
        __ctrl71 = Me.__BuildControl__control261

        __parser.AddParsedSubObject(__ctrl71)

        Dim __ctrl72 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl72 = Me.__BuildControlShowGuide

        __parser.AddParsedSubObject(__ctrl72)

        Dim __ctrl73 As Global.System.Web.UI.LiteralControl
        __ctrl73 = Me.__BuildControl__control262

        __parser.AddParsedSubObject(__ctrl73)

        Dim __ctrl74 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl74 = Me.__BuildControlPreventDragDrop

        __parser.AddParsedSubObject(__ctrl74)

        Dim __ctrl75 As Global.System.Web.UI.LiteralControl
        __ctrl75 = Me.__BuildControl__control263

        __parser.AddParsedSubObject(__ctrl75)

        Dim __ctrl76 As Global.System.Web.UI.WebControls.Image
        __ctrl76 = Me.__BuildControlImage12

        __parser.AddParsedSubObject(__ctrl76)

        Dim __ctrl77 As Global.System.Web.UI.LiteralControl
        __ctrl77 = Me.__BuildControl__control264

        __parser.AddParsedSubObject(__ctrl77)

        Dim __ctrl78 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl78 = Me.__BuildControlPreventBadPasswordUse

        __parser.AddParsedSubObject(__ctrl78)

        Dim __ctrl79 As Global.System.Web.UI.LiteralControl
        __ctrl79 = Me.__BuildControl__control265

        __parser.AddParsedSubObject(__ctrl79)

        Dim __ctrl80 As Global.System.Web.UI.WebControls.Image
        __ctrl80 = Me.__BuildControlImage11

        __parser.AddParsedSubObject(__ctrl80)

        Dim __ctrl81 As Global.System.Web.UI.LiteralControl
        __ctrl81 = Me.__BuildControl__control266

        __parser.AddParsedSubObject(__ctrl81)

        Dim __ctrl82 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl82 = Me.__BuildControlProvideAccessReason

        __parser.AddParsedSubObject(__ctrl82)

        Dim __ctrl83 As Global.System.Web.UI.LiteralControl
        __ctrl83 = Me.__BuildControl__control267

        __parser.AddParsedSubObject(__ctrl83)

        Dim __ctrl84 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl84 = Me.__BuildControlPreventExpiryDateModification

        __parser.AddParsedSubObject(__ctrl84)

        Dim __ctrl85 As Global.System.Web.UI.LiteralControl
        __ctrl85 = Me.__BuildControl__control268

        __parser.AddParsedSubObject(__ctrl85)

        Dim __ctrl86 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl86 = Me.__BuildControlSetExpiryDateOption

        __parser.AddParsedSubObject(__ctrl86)

        Dim __ctrl87 As Global.System.Web.UI.LiteralControl
        __ctrl87 = Me.__BuildControl__control269

        __parser.AddParsedSubObject(__ctrl87)

        Dim __ctrl88 As Global.System.Web.UI.WebControls.TextBox
        __ctrl88 = Me.__BuildControlSetExpiryDate

        __parser.AddParsedSubObject(__ctrl88)

        Dim __ctrl89 As Global.System.Web.UI.LiteralControl
        __ctrl89 = Me.__BuildControl__control270

        __parser.AddParsedSubObject(__ctrl89)

        Dim __ctrl90 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl90 = Me.__BuildControlExpiryDateResetOption

        __parser.AddParsedSubObject(__ctrl90)

        Dim __ctrl91 As Global.System.Web.UI.LiteralControl
        __ctrl91 = Me.__BuildControl__control271

        __parser.AddParsedSubObject(__ctrl91)

        Dim __ctrl92 As Global.System.Web.UI.WebControls.TextBox
        __ctrl92 = Me.__BuildControlResetExpiryDate

        __parser.AddParsedSubObject(__ctrl92)

        Dim __ctrl93 As Global.System.Web.UI.LiteralControl
        __ctrl93 = Me.__BuildControl__control272

        __parser.AddParsedSubObject(__ctrl93)

        Dim __ctrl94 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl94 = Me.__BuildControlAuthenticationPerSession

        __parser.AddParsedSubObject(__ctrl94)

        Dim __ctrl95 As Global.System.Web.UI.LiteralControl
        __ctrl95 = Me.__BuildControl__control273

        __parser.AddParsedSubObject(__ctrl95)

        Dim __ctrl96 As Global.System.Web.UI.WebControls.Image
        __ctrl96 = Me.__BuildControlImage9

        __parser.AddParsedSubObject(__ctrl96)

        Dim __ctrl97 As Global.System.Web.UI.LiteralControl
        __ctrl97 = Me.__BuildControl__control274

        __parser.AddParsedSubObject(__ctrl97)

        Dim __ctrl98 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl98 = Me.__BuildControlShowActiveDirectoryActions

        __parser.AddParsedSubObject(__ctrl98)

        Dim __ctrl99 As Global.System.Web.UI.LiteralControl
        __ctrl99 = Me.__BuildControl__control275

        __parser.AddParsedSubObject(__ctrl99)

        Dim __ctrl100 As Global.System.Web.UI.WebControls.Image
        __ctrl100 = Me.__BuildControlImage10

        __parser.AddParsedSubObject(__ctrl100)

        Dim __ctrl101 As Global.System.Web.UI.LiteralControl
        __ctrl101 = Me.__BuildControl__control276

        __parser.AddParsedSubObject(__ctrl101)

        Dim __ctrl102 As Global.Telerik.Web.UI.RadComboBox
        __ctrl102 = Me.__BuildControlCopyTemplate

        __parser.AddParsedSubObject(__ctrl102)

        Dim __ctrl103 As Global.System.Web.UI.LiteralControl
        __ctrl103 = Me.__BuildControl__control279

        __parser.AddParsedSubObject(__ctrl103)

        Dim __ctrl104 As Global.Telerik.Web.UI.RadComboBox
        __ctrl104 = Me.__BuildControlCopyPasswordList

        __parser.AddParsedSubObject(__ctrl104)

        Dim __ctrl105 As Global.System.Web.UI.LiteralControl
        __ctrl105 = Me.__BuildControl__control282

        __parser.AddParsedSubObject(__ctrl105)

        Dim __ctrl106 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl106 = Me.__BuildControlLinkToTemplate

        __parser.AddParsedSubObject(__ctrl106)

        Dim __ctrl107 As Global.System.Web.UI.LiteralControl
        __ctrl107 = Me.__BuildControl__control283

        __parser.AddParsedSubObject(__ctrl107)

        Dim __ctrl108 As Global.System.Web.UI.WebControls.Image
        __ctrl108 = Me.__BuildControlImage15

        __parser.AddParsedSubObject(__ctrl108)

        Dim __ctrl109 As Global.System.Web.UI.LiteralControl
        __ctrl109 = Me.__BuildControl__control284

        __parser.AddParsedSubObject(__ctrl109)

        Dim __ctrl110 As Global.Telerik.Web.UI.RadComboBox
        __ctrl110 = Me.__BuildControlCopyPermissionsTemplate

        __parser.AddParsedSubObject(__ctrl110)

        Dim __ctrl111 As Global.System.Web.UI.LiteralControl
        __ctrl111 = Me.__BuildControl__control287

        __parser.AddParsedSubObject(__ctrl111)

        Dim __ctrl112 As Global.Telerik.Web.UI.RadComboBox
        __ctrl112 = Me.__BuildControlCopyPermissionsPasswordList

        __parser.AddParsedSubObject(__ctrl112)

        Dim __ctrl113 As Global.System.Web.UI.LiteralControl
        __ctrl113 = Me.__BuildControl__control290

        __parser.AddParsedSubObject(__ctrl113)

        Dim __ctrl114 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl114 = Me.__BuildControlPropPermissionsDiv2

        __parser.AddParsedSubObject(__ctrl114)

        Dim __ctrl115 As Global.System.Web.UI.LiteralControl
        __ctrl115 = Me.__BuildControl__control293

        __parser.AddParsedSubObject(__ctrl115)

        Dim __ctrl116 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl116 = Me.__BuildControlDiv1

        __parser.AddParsedSubObject(__ctrl116)

        Dim __ctrl117 As Global.System.Web.UI.LiteralControl
        __ctrl117 = Me.__BuildControl__control387

        __parser.AddParsedSubObject(__ctrl117)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39118, 65253, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control388() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Password List Details Tab -->" & vbCrLf & vbCrLf & _
                "                        <!-- Beginning of Customize Fields Tab -->" & vbCrLf & _
                "                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 104371, 169, True)
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf & "<div style=""padding: 10px;"">" & vbCrLf & "<table cellpadding=""4"" cellspacing=""0"">" & vbCrLf & "<tr><td style=""width: 200px;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image14"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "The site that this Password List belongs to"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label12"
        ctrl.Text = "Site Location:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSitesImage() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton = New Global.System.Web.UI.WebControls.ImageButton()
        Me.SitesImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SitesImage"
        ctrl.ImageUrl = "~/images/sites-16.png"
        ctrl.ToolTip = "Site Location"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocation() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.SiteLocation = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SiteLocation"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Password List Name:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordList() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordList"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Description:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Tree Image:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeImagePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.NodeImagePanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NodeImagePanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control43())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Password Strength Policy:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrengthPolicyPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.StrengthPolicyPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StrengthPolicyPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control51())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Password Generator:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordGeneratorPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control57())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Code Page:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePagePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.CodePagePanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CodePagePanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control63())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Password List Type:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control213())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "</table>" & vbCrLf & "<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image13"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Only a private Password List can be marked as private"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMarkAsPrivateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MarkAsPrivateDiv = ctrl
        ctrl.ID = "MarkAsPrivateDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control237())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordResetEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetEnabled"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Enable Password Resets for this Password List ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Lets passwords be reset on the systems that use them"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOneTimePasswords() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.OneTimePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OneTimePasswords"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Enable One-Time Passwords ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage16() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image16"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "A password is changed after each use"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AllowExport = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowExport"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Allow Passwords to be exported ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowExportImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.AllowExportImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowExportImage"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Users may export this Password List"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTimeBasedAccessRequired() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.TimeBasedAccessRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TimeBasedAccessRequired"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Time-based access required ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Access to passwords is given for a set time"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMultipleApproversRequired() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.MultipleApproversRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MultipleApproversRequired"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Multiple approvers required, number of approvers: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNoApprovers() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.NoApprovers = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NoApprovers"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control250(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control250(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control251())
        __ctrl.Add(Me.__BuildControl__control252())
        __ctrl.Add(Me.__BuildControl__control253())
        __ctrl.Add(Me.__BuildControl__control254())
        __ctrl.Add(Me.__BuildControl__control255())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "2"
        ctrl.Value = "2"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "3"
        ctrl.Value = "3"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4"
        ctrl.Value = "4"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5"
        ctrl.Value = "5"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6"
        ctrl.Value = "6"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPasswordReuseCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventPasswordReuseCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPasswordReuseCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Prevent reuse of the last ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPasswordReuse() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PreventPasswordReuse = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPasswordReuse"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(40, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" passwords<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDisableNotifications() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.DisableNotifications = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableNotifications"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Disable email notifications<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlForcePasswordGenerator() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ForcePasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ForcePasswordGenerator"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Force use of the Password Generator<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswords() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.HidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswords"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Hide passwords by default<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowGuide() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ShowGuide = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowGuide"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Show the Guide when the Password List is opened<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventDragDrop() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventDragDrop = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventDragDrop"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Prevent drag and drop of this Password List ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage12() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image12"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "The Password List cannot be moved in the tree"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventBadPasswordUse() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventBadPasswordUse = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventBadPasswordUse"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Prevent the use of bad passwords ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Passwords on the bad password list are refused"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProvideAccessReason() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ProvideAccessReason = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProvideAccessReason"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Users must give a reason to see a password<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventExpiryDateModification() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventExpiryDateModification = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventExpiryDateModification"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Prevent users from changing expiry dates<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSetExpiryDateOption() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.SetExpiryDateOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SetExpiryDateOption"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Set the expiry date of new passwords to this many days from now: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSetExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SetExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SetExpiryDate"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(40, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateResetOption() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateResetOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateResetOption"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" When a password changes, reset its expiry date to this many days from now: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlResetExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ResetExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ResetExpiryDate"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(40, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPerSession() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AuthenticationPerSession = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPerSession"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Authenticate once per session ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Asks for authentication once per session, not each time"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActiveDirectoryActions() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ShowActiveDirectoryActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowActiveDirectoryActions"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Show Active Directory actions ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Shows actions for Active Directory accounts"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "<fieldset><legend>Copy Settings</legend>Copy the settings of a Template: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyTemplate() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyTemplate"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control277(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control277(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control278())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "(none)"
        ctrl.Value = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" or of a Password List: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPasswordList() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyPasswordList"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control280(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control280(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control281())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "(none)"
        ctrl.Value = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<br />")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkToTemplate() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.LinkToTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkToTemplate"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" Link this Password List to the Template ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage15() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image15"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "Later changes to the Template are applied to this Password List"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</fieldset><br />" & vbCrLf & "<fieldset><legend>Copy Permissions</legend>Copy the permissions of a Template: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPermissionsTemplate() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyPermissionsTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyPermissionsTemplate"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control285(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control285(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control286())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "(none)"
        ctrl.Value = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" or of a Password List: ")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyPermissionsPasswordList() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyPermissionsPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyPermissionsPasswordList"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control288(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control288(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control289())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "(none)"
        ctrl.Value = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPropPermissionsDiv2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PropPermissionsDiv2 = ctrl
        ctrl.ID = "PropPermissionsDiv2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control291())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</fieldset>" & vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = ctrl
        ctrl.ID = "Div1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control294())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Default Password List image")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Default Password Strength Policy")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Default Password Generator")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Default (UTF-8)")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Shared Password List")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Shared Password Lists are not marked as private.")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Copied permissions replace the permissions of this Password List when you click Save.")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("Copied settings replace the settings above when you click Save.")
    End Function

End Class
End Namespace

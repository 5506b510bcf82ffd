Namespace ASP
Partial Public Class passwords_shared_editpasswordlist_aspx
    Inherits Global.passwords_shared_editpasswordlist

    '''<summary>
    '''__BuildControlCustomizeFieldsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCustomizeFieldsPage() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.CustomizeFieldsPage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CustomizeFieldsPage"

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control389

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image

        __ctrl1 = Me.__BuildControlHintImage
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.Control

        __ctrl2 = Me.__BuildControl__control390
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl3 = Me.__BuildControlTitleCheckBox
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.Control

        __ctrl4 = Me.__BuildControl__control391
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl5 = Me.__BuildControlTitleRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.Control

        __ctrl6 = Me.__BuildControl__control392
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl7 = Me.__BuildControlTitleHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.Control

        __ctrl8 = Me.__BuildControl__control393
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl9 = Me.__BuildControlUserNameCheckBox
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.Control

        __ctrl10 = Me.__BuildControl__control394
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl11 = Me.__BuildControlUserNameRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.Control

        __ctrl12 = Me.__BuildControl__control395
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl13 = Me.__BuildControlUserNameHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.Control

        __ctrl14 = Me.__BuildControl__control396
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl15 = Me.__BuildControlDescriptionCheckBox
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.Control

        __ctrl16 = Me.__BuildControl__control397
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl17 = Me.__BuildControlDescriptionRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.Control

        __ctrl18 = Me.__BuildControl__control398
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl19 = Me.__BuildControlDescriptionHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.Control

        __ctrl20 = Me.__BuildControl__control399
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl21 = Me.__BuildControlAccountTypeCheckBox
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As System.Web.UI.Control

        __ctrl22 = Me.__BuildControl__control400
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl23 = Me.__BuildControlAccountTypeRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As System.Web.UI.Control

        __ctrl24 = Me.__BuildControl__control401
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl25 = Me.__BuildControlAccountTypeHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As System.Web.UI.Control

        __ctrl26 = Me.__BuildControl__control402
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl27 = Me.__BuildControlURLCheckBox
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As System.Web.UI.Control

        __ctrl28 = Me.__BuildControl__control403
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl29 = Me.__BuildControlURLRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As System.Web.UI.Control

        __ctrl30 = Me.__BuildControl__control404
        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl31 = Me.__BuildControlURLHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As System.Web.UI.Control

        __ctrl32 = Me.__BuildControl__control405
        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl33 = Me.__BuildControlPasswordCheckBox
        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As System.Web.UI.Control

        __ctrl34 = Me.__BuildControl__control406
        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl35 = Me.__BuildControlPasswordRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As System.Web.UI.Control

        __ctrl36 = Me.__BuildControl__control407
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl37 = Me.__BuildControlPasswordHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As System.Web.UI.Control

        __ctrl38 = Me.__BuildControl__control408
        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl39 = Me.__BuildControlPasswordStrengthCheckBox
        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As System.Web.UI.Control

        __ctrl40 = Me.__BuildControl__control409
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl41 = Me.__BuildControlPasswordStrengthRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As System.Web.UI.Control

        __ctrl42 = Me.__BuildControl__control410
        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl43 = Me.__BuildControlPasswordStrengthHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As System.Web.UI.Control

        __ctrl44 = Me.__BuildControl__control411
        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl45 = Me.__BuildControlExpiryDateCheckBox
        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As System.Web.UI.Control

        __ctrl46 = Me.__BuildControl__control412
        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl47 = Me.__BuildControlExpiryDateRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As System.Web.UI.Control

        __ctrl48 = Me.__BuildControl__control413
        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl49 = Me.__BuildControlExpiryDateHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As System.Web.UI.Control

        __ctrl50 = Me.__BuildControl__control414
        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl51 = Me.__BuildControlNotesCheckBox
        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As System.Web.UI.Control

        __ctrl52 = Me.__BuildControl__control415
        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl53 = Me.__BuildControlNotesRequiredCheckBox
        __parser.AddParsedSubObject(__ctrl53)

        Dim __ctrl54 As System.Web.UI.Control

        __ctrl54 = Me.__BuildControl__control416
        __parser.AddParsedSubObject(__ctrl54)

        Dim __ctrl55 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl55 = Me.__BuildControlNotesHideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl55)

        Dim __ctrl56 As System.Web.UI.Control

        __ctrl56 = Me.__BuildControl__control417
        __parser.AddParsedSubObject(__ctrl56)

        Dim __ctrl57 As Global.System.Web.UI.WebControls.Image

        __ctrl57 = Me.__BuildControlImage17
        __parser.AddParsedSubObject(__ctrl57)

        Dim __ctrl58 As System.Web.UI.Control

        __ctrl58 = Me.__BuildControl__control418
        __parser.AddParsedSubObject(__ctrl58)

        Dim __ctrl59 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl59 = Me.__BuildControlGenericField1CheckBox
        __parser.AddParsedSubObject(__ctrl59)

        Dim __ctrl60 As System.Web.UI.Control

        __ctrl60 = Me.__BuildControl__control419
        __parser.AddParsedSubObject(__ctrl60)

        Dim __ctrl61 As Global.System.Web.UI.WebControls.Label

        __ctrl61 = Me.__BuildControlGenericField1Label
        __parser.AddParsedSubObject(__ctrl61)

        Dim __ctrl62 As System.Web.UI.Control

        __ctrl62 = Me.__BuildControl__control420
        __parser.AddParsedSubObject(__ctrl62)

        Dim __ctrl63 As Global.System.Web.UI.WebControls.TextBox

        __ctrl63 = Me.__BuildControlGenericField1Textbox
        __parser.AddParsedSubObject(__ctrl63)

        Dim __ctrl64 As System.Web.UI.Control

        __ctrl64 = Me.__BuildControl__control421
        __parser.AddParsedSubObject(__ctrl64)

        Dim __ctrl65 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl65 = Me.__BuildControlGenericField1RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl65)

        Dim __ctrl66 As System.Web.UI.Control

        __ctrl66 = Me.__BuildControl__control422
        __parser.AddParsedSubObject(__ctrl66)

        Dim __ctrl67 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl67 = Me.__BuildControlGenericField1EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl67)

        Dim __ctrl68 As System.Web.UI.Control

        __ctrl68 = Me.__BuildControl__control423
        __parser.AddParsedSubObject(__ctrl68)

        Dim __ctrl69 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl69 = Me.__BuildControlGenericField1HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl69)

        Dim __ctrl70 As System.Web.UI.Control

        __ctrl70 = Me.__BuildControl__control424
        __parser.AddParsedSubObject(__ctrl70)

        Dim __ctrl71 As Global.Telerik.Web.UI.RadComboBox

        __ctrl71 = Me.__BuildControlGenField1FieldType
        __parser.AddParsedSubObject(__ctrl71)

        Dim __ctrl72 As System.Web.UI.Control

        __ctrl72 = Me.__BuildControl__control433
        __parser.AddParsedSubObject(__ctrl72)

        Dim __ctrl73 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl73 = Me.__BuildControlPasswordField1Settings
        __parser.AddParsedSubObject(__ctrl73)

        Dim __ctrl74 As System.Web.UI.Control

        __ctrl74 = Me.__BuildControl__control443
        __parser.AddParsedSubObject(__ctrl74)

        Dim __ctrl75 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl75 = Me.__BuildControlSelectField1Settings
        __parser.AddParsedSubObject(__ctrl75)

        Dim __ctrl76 As System.Web.UI.Control

        __ctrl76 = Me.__BuildControl__control446
        __parser.AddParsedSubObject(__ctrl76)

        Dim __ctrl77 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl77 = Me.__BuildControlRadioField1Settings
        __parser.AddParsedSubObject(__ctrl77)

        Dim __ctrl78 As System.Web.UI.Control

        __ctrl78 = Me.__BuildControl__control449
        __parser.AddParsedSubObject(__ctrl78)

        Dim __ctrl79 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl79 = Me.__BuildControlGenericField2CheckBox
        __parser.AddParsedSubObject(__ctrl79)

        Dim __ctrl80 As System.Web.UI.Control

        __ctrl80 = Me.__BuildControl__control450
        __parser.AddParsedSubObject(__ctrl80)

        Dim __ctrl81 As Global.System.Web.UI.WebControls.Label

        __ctrl81 = Me.__BuildControlGenericField2Label
        __parser.AddParsedSubObject(__ctrl81)

        Dim __ctrl82 As System.Web.UI.Control

        __ctrl82 = Me.__BuildControl__control451
        __parser.AddParsedSubObject(__ctrl82)

        Dim __ctrl83 As Global.System.Web.UI.WebControls.TextBox

        __ctrl83 = Me.__BuildControlGenericField2Textbox
        __parser.AddParsedSubObject(__ctrl83)

        Dim __ctrl84 As System.Web.UI.Control

        __ctrl84 = Me.__BuildControl__control452
        __parser.AddParsedSubObject(__ctrl84)

        Dim __ctrl85 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl85 = Me.__BuildControlGenericField2RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl85)

        Dim __ctrl86 As System.Web.UI.Control

        __ctrl86 = Me.__BuildControl__control453
        __parser.AddParsedSubObject(__ctrl86)

        Dim __ctrl87 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl87 = Me.__BuildControlGenericField2EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl87)

        Dim __ctrl88 As System.Web.UI.Control

        __ctrl88 = Me.__BuildControl__control454
        __parser.AddParsedSubObject(__ctrl88)

        Dim __ctrl89 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl89 = Me.__BuildControlGenericField2HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl89)

        Dim __ctrl90 As System.Web.UI.Control

        __ctrl90 = Me.__BuildControl__control455
        __parser.AddParsedSubObject(__ctrl90)

        Dim __ctrl91 As Global.Telerik.Web.UI.RadComboBox

        __ctrl91 = Me.__BuildControlGenField2FieldType
        __parser.AddParsedSubObject(__ctrl91)

        Dim __ctrl92 As System.Web.UI.Control

        __ctrl92 = Me.__BuildControl__control464
        __parser.AddParsedSubObject(__ctrl92)

        Dim __ctrl93 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl93 = Me.__BuildControlPasswordField2Settings
        __parser.AddParsedSubObject(__ctrl93)

        Dim __ctrl94 As System.Web.UI.Control

        __ctrl94 = Me.__BuildControl__control474
        __parser.AddParsedSubObject(__ctrl94)

        Dim __ctrl95 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl95 = Me.__BuildControlSelectField2Settings
        __parser.AddParsedSubObject(__ctrl95)

        Dim __ctrl96 As System.Web.UI.Control

        __ctrl96 = Me.__BuildControl__control477
        __parser.AddParsedSubObject(__ctrl96)

        Dim __ctrl97 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl97 = Me.__BuildControlRadioField2Settings
        __parser.AddParsedSubObject(__ctrl97)

        Dim __ctrl98 As System.Web.UI.Control

        __ctrl98 = Me.__BuildControl__control480
        __parser.AddParsedSubObject(__ctrl98)

        Dim __ctrl99 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl99 = Me.__BuildControlGenericField3CheckBox
        __parser.AddParsedSubObject(__ctrl99)

        Dim __ctrl100 As System.Web.UI.Control

        __ctrl100 = Me.__BuildControl__control481
        __parser.AddParsedSubObject(__ctrl100)

        Dim __ctrl101 As Global.System.Web.UI.WebControls.Label

        __ctrl101 = Me.__BuildControlGenericField3Label
        __parser.AddParsedSubObject(__ctrl101)

        Dim __ctrl102 As System.Web.UI.Control

        __ctrl102 = Me.__BuildControl__control482
        __parser.AddParsedSubObject(__ctrl102)

        Dim __ctrl103 As Global.System.Web.UI.WebControls.TextBox

        __ctrl103 = Me.__BuildControlGenericField3Textbox
        __parser.AddParsedSubObject(__ctrl103)

        Dim __ctrl104 As System.Web.UI.Control

        __ctrl104 = Me.__BuildControl__control483
        __parser.AddParsedSubObject(__ctrl104)

        Dim __ctrl105 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl105 = Me.__BuildControlGenericField3RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl105)

        Dim __ctrl106 As System.Web.UI.Control

        __ctrl106 = Me.__BuildControl__control484
        __parser.AddParsedSubObject(__ctrl106)

        Dim __ctrl107 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl107 = Me.__BuildControlGenericField3EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl107)

        Dim __ctrl108 As System.Web.UI.Control

        __ctrl108 = Me.__BuildControl__control485
        __parser.AddParsedSubObject(__ctrl108)

        Dim __ctrl109 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl109 = Me.__BuildControlGenericField3HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl109)

        Dim __ctrl110 As System.Web.UI.Control

        __ctrl110 = Me.__BuildControl__control486
        __parser.AddParsedSubObject(__ctrl110)

        Dim __ctrl111 As Global.Telerik.Web.UI.RadComboBox

        __ctrl111 = Me.__BuildControlGenField3FieldType
        __parser.AddParsedSubObject(__ctrl111)

        Dim __ctrl112 As System.Web.UI.Control

        __ctrl112 = Me.__BuildControl__control495
        __parser.AddParsedSubObject(__ctrl112)

        Dim __ctrl113 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl113 = Me.__BuildControlPasswordField3Settings
        __parser.AddParsedSubObject(__ctrl113)

        Dim __ctrl114 As System.Web.UI.Control

        __ctrl114 = Me.__BuildControl__control505
        __parser.AddParsedSubObject(__ctrl114)

        Dim __ctrl115 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl115 = Me.__BuildControlSelectField3Settings
        __parser.AddParsedSubObject(__ctrl115)

        Dim __ctrl116 As System.Web.UI.Control

        __ctrl116 = Me.__BuildControl__control508
        __parser.AddParsedSubObject(__ctrl116)

        Dim __ctrl117 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl117 = Me.__BuildControlRadioField3Settings
        __parser.AddParsedSubObject(__ctrl117)

        Dim __ctrl118 As System.Web.UI.Control

        __ctrl118 = Me.__BuildControl__control511
        __parser.AddParsedSubObject(__ctrl118)

        Dim __ctrl119 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl119 = Me.__BuildControlGenericField4CheckBox
        __parser.AddParsedSubObject(__ctrl119)

        Dim __ctrl120 As System.Web.UI.Control

        __ctrl120 = Me.__BuildControl__control512
        __parser.AddParsedSubObject(__ctrl120)

        Dim __ctrl121 As Global.System.Web.UI.WebControls.Label

        __ctrl121 = Me.__BuildControlGenericField4Label
        __parser.AddParsedSubObject(__ctrl121)

        Dim __ctrl122 As System.Web.UI.Control

        __ctrl122 = Me.__BuildControl__control513
        __parser.AddParsedSubObject(__ctrl122)

        Dim __ctrl123 As Global.System.Web.UI.WebControls.TextBox

        __ctrl123 = Me.__BuildControlGenericField4Textbox
        __parser.AddParsedSubObject(__ctrl123)

        Dim __ctrl124 As System.Web.UI.Control

        __ctrl124 = Me.__BuildControl__control514
        __parser.AddParsedSubObject(__ctrl124)

        Dim __ctrl125 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl125 = Me.__BuildControlGenericField4RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl125)

        Dim __ctrl126 As System.Web.UI.Control

        __ctrl126 = Me.__BuildControl__control515
        __parser.AddParsedSubObject(__ctrl126)

        Dim __ctrl127 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl127 = Me.__BuildControlGenericField4EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl127)

        Dim __ctrl128 As System.Web.UI.Control

        __ctrl128 = Me.__BuildControl__control516
        __parser.AddParsedSubObject(__ctrl128)

        Dim __ctrl129 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl129 = Me.__BuildControlGenericField4HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl129)

        Dim __ctrl130 As System.Web.UI.Control

        __ctrl130 = Me.__BuildControl__control517
        __parser.AddParsedSubObject(__ctrl130)

        Dim __ctrl131 As Global.Telerik.Web.UI.RadComboBox

        __ctrl131 = Me.__BuildControlGenField4FieldType
        __parser.AddParsedSubObject(__ctrl131)

        Dim __ctrl132 As System.Web.UI.Control

        __ctrl132 = Me.__BuildControl__control526
        __parser.AddParsedSubObject(__ctrl132)

        Dim __ctrl133 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl133 = Me.__BuildControlPasswordField4Settings
        __parser.AddParsedSubObject(__ctrl133)

        Dim __ctrl134 As System.Web.UI.Control

        __ctrl134 = Me.__BuildControl__control536
        __parser.AddParsedSubObject(__ctrl134)

        Dim __ctrl135 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl135 = Me.__BuildControlSelectField4Settings
        __parser.AddParsedSubObject(__ctrl135)

        Dim __ctrl136 As System.Web.UI.Control

        __ctrl136 = Me.__BuildControl__control539
        __parser.AddParsedSubObject(__ctrl136)

        Dim __ctrl137 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl137 = Me.__BuildControlRadioField4Settings
        __parser.AddParsedSubObject(__ctrl137)

        Dim __ctrl138 As System.Web.UI.Control

        __ctrl138 = Me.__BuildControl__control542
        __parser.AddParsedSubObject(__ctrl138)

        Dim __ctrl139 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl139 = Me.__BuildControlGenericField5CheckBox
        __parser.AddParsedSubObject(__ctrl139)

        Dim __ctrl140 As System.Web.UI.Control

        __ctrl140 = Me.__BuildControl__control543
        __parser.AddParsedSubObject(__ctrl140)

        Dim __ctrl141 As Global.System.Web.UI.WebControls.Label

        __ctrl141 = Me.__BuildControlGenericField5Label
        __parser.AddParsedSubObject(__ctrl141)

        Dim __ctrl142 As System.Web.UI.Control

        __ctrl142 = Me.__BuildControl__control544
        __parser.AddParsedSubObject(__ctrl142)

        Dim __ctrl143 As Global.System.Web.UI.WebControls.TextBox

        __ctrl143 = Me.__BuildControlGenericField5Textbox
        __parser.AddParsedSubObject(__ctrl143)

        Dim __ctrl144 As System.Web.UI.Control

        __ctrl144 = Me.__BuildControl__control545
        __parser.AddParsedSubObject(__ctrl144)

        Dim __ctrl145 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl145 = Me.__BuildControlGenericField5RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl145)

        Dim __ctrl146 As System.Web.UI.Control

        __ctrl146 = Me.__BuildControl__control546
        __parser.AddParsedSubObject(__ctrl146)

        Dim __ctrl147 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl147 = Me.__BuildControlGenericField5EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl147)

        Dim __ctrl148 As System.Web.UI.Control

        __ctrl148 = Me.__BuildControl__control547
        __parser.AddParsedSubObject(__ctrl148)

        Dim __ctrl149 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl149 = Me.__BuildControlGenericField5HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl149)

        Dim __ctrl150 As System.Web.UI.Control

        __ctrl150 = Me.__BuildControl__control548
        __parser.AddParsedSubObject(__ctrl150)

        Dim __ctrl151 As Global.Telerik.Web.UI.RadComboBox

        __ctrl151 = Me.__BuildControlGenField5FieldType
        __parser.AddParsedSubObject(__ctrl151)

        Dim __ctrl152 As System.Web.UI.Control

        __ctrl152 = Me.__BuildControl__control557
        __parser.AddParsedSubObject(__ctrl152)

        Dim __ctrl153 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl153 = Me.__BuildControlPasswordField5Settings
        __parser.AddParsedSubObject(__ctrl153)

        Dim __ctrl154 As System.Web.UI.Control

        __ctrl154 = Me.__BuildControl__control567
        __parser.AddParsedSubObject(__ctrl154)

        Dim __ctrl155 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl155 = Me.__BuildControlSelectField5Settings
        __parser.AddParsedSubObject(__ctrl155)

        Dim __ctrl156 As System.Web.UI.Control

        __ctrl156 = Me.__BuildControl__control570
        __parser.AddParsedSubObject(__ctrl156)

        Dim __ctrl157 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl157 = Me.__BuildControlRadioField5Settings
        __parser.AddParsedSubObject(__ctrl157)

        Dim __ctrl158 As System.Web.UI.Control

        __ctrl158 = Me.__BuildControl__control573
        __parser.AddParsedSubObject(__ctrl158)

        Dim __ctrl159 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl159 = Me.__BuildControlGenericField6CheckBox
        __parser.AddParsedSubObject(__ctrl159)

        Dim __ctrl160 As System.Web.UI.Control

        __ctrl160 = Me.__BuildControl__control574
        __parser.AddParsedSubObject(__ctrl160)

        Dim __ctrl161 As Global.System.Web.UI.WebControls.Label

        __ctrl161 = Me.__BuildControlGenericField6Label
        __parser.AddParsedSubObject(__ctrl161)

        Dim __ctrl162 As System.Web.UI.Control

        __ctrl162 = Me.__BuildControl__control575
        __parser.AddParsedSubObject(__ctrl162)

        Dim __ctrl163 As Global.System.Web.UI.WebControls.TextBox

        __ctrl163 = Me.__BuildControlGenericField6Textbox
        __parser.AddParsedSubObject(__ctrl163)

        Dim __ctrl164 As System.Web.UI.Control

        __ctrl164 = Me.__BuildControl__control576
        __parser.AddParsedSubObject(__ctrl164)

        Dim __ctrl165 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl165 = Me.__BuildControlGenericField6RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl165)

        Dim __ctrl166 As System.Web.UI.Control

        __ctrl166 = Me.__BuildControl__control577
        __parser.AddParsedSubObject(__ctrl166)

        Dim __ctrl167 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl167 = Me.__BuildControlGenericField6EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl167)

        Dim __ctrl168 As System.Web.UI.Control

        __ctrl168 = Me.__BuildControl__control578
        __parser.AddParsedSubObject(__ctrl168)

        Dim __ctrl169 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl169 = Me.__BuildControlGenericField6HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl169)

        Dim __ctrl170 As System.Web.UI.Control

        __ctrl170 = Me.__BuildControl__control579
        __parser.AddParsedSubObject(__ctrl170)

        Dim __ctrl171 As Global.Telerik.Web.UI.RadComboBox

        __ctrl171 = Me.__BuildControlGenField6FieldType
        __parser.AddParsedSubObject(__ctrl171)

        Dim __ctrl172 As System.Web.UI.Control

        __ctrl172 = Me.__BuildControl__control588
        __parser.AddParsedSubObject(__ctrl172)

        Dim __ctrl173 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl173 = Me.__BuildControlPasswordField6Settings
        __parser.AddParsedSubObject(__ctrl173)

        Dim __ctrl174 As System.Web.UI.Control

        __ctrl174 = Me.__BuildControl__control598
        __parser.AddParsedSubObject(__ctrl174)

        Dim __ctrl175 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl175 = Me.__BuildControlSelectField6Settings
        __parser.AddParsedSubObject(__ctrl175)

        Dim __ctrl176 As System.Web.UI.Control

        __ctrl176 = Me.__BuildControl__control601
        __parser.AddParsedSubObject(__ctrl176)

        Dim __ctrl177 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl177 = Me.__BuildControlRadioField6Settings
        __parser.AddParsedSubObject(__ctrl177)

        Dim __ctrl178 As System.Web.UI.Control

        __ctrl178 = Me.__BuildControl__control604
        __parser.AddParsedSubObject(__ctrl178)

        Dim __ctrl179 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl179 = Me.__BuildControlGenericField7CheckBox
        __parser.AddParsedSubObject(__ctrl179)

        Dim __ctrl180 As System.Web.UI.Control

        __ctrl180 = Me.__BuildControl__control605
        __parser.AddParsedSubObject(__ctrl180)

        Dim __ctrl181 As Global.System.Web.UI.WebControls.Label

        __ctrl181 = Me.__BuildControlGenericField7Label
        __parser.AddParsedSubObject(__ctrl181)

        Dim __ctrl182 As System.Web.UI.Control

        __ctrl182 = Me.__BuildControl__control606
        __parser.AddParsedSubObject(__ctrl182)

        Dim __ctrl183 As Global.System.Web.UI.WebControls.TextBox

        __ctrl183 = Me.__BuildControlGenericField7Textbox
        __parser.AddParsedSubObject(__ctrl183)

        Dim __ctrl184 As System.Web.UI.Control

        __ctrl184 = Me.__BuildControl__control607
        __parser.AddParsedSubObject(__ctrl184)

        Dim __ctrl185 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl185 = Me.__BuildControlGenericField7RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl185)

        Dim __ctrl186 As System.Web.UI.Control

        __ctrl186 = Me.__BuildControl__control608
        __parser.AddParsedSubObject(__ctrl186)

        Dim __ctrl187 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl187 = Me.__BuildControlGenericField7EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl187)

        Dim __ctrl188 As System.Web.UI.Control

        __ctrl188 = Me.__BuildControl__control609
        __parser.AddParsedSubObject(__ctrl188)

        Dim __ctrl189 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl189 = Me.__BuildControlGenericField7HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl189)

        Dim __ctrl190 As System.Web.UI.Control

        __ctrl190 = Me.__BuildControl__control610
        __parser.AddParsedSubObject(__ctrl190)

        Dim __ctrl191 As Global.Telerik.Web.UI.RadComboBox

        __ctrl191 = Me.__BuildControlGenField7FieldType
        __parser.AddParsedSubObject(__ctrl191)

        Dim __ctrl192 As System.Web.UI.Control

        __ctrl192 = Me.__BuildControl__control619
        __parser.AddParsedSubObject(__ctrl192)

        Dim __ctrl193 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl193 = Me.__BuildControlPasswordField7Settings
        __parser.AddParsedSubObject(__ctrl193)

        Dim __ctrl194 As System.Web.UI.Control

        __ctrl194 = Me.__BuildControl__control629
        __parser.AddParsedSubObject(__ctrl194)

        Dim __ctrl195 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl195 = Me.__BuildControlSelectField7Settings
        __parser.AddParsedSubObject(__ctrl195)

        Dim __ctrl196 As System.Web.UI.Control

        __ctrl196 = Me.__BuildControl__control632
        __parser.AddParsedSubObject(__ctrl196)

        Dim __ctrl197 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl197 = Me.__BuildControlRadioField7Settings
        __parser.AddParsedSubObject(__ctrl197)

        Dim __ctrl198 As System.Web.UI.Control

        __ctrl198 = Me.__BuildControl__control635
        __parser.AddParsedSubObject(__ctrl198)

        Dim __ctrl199 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl199 = Me.__BuildControlGenericField8CheckBox
        __parser.AddParsedSubObject(__ctrl199)

        Dim __ctrl200 As System.Web.UI.Control

        __ctrl200 = Me.__BuildControl__control636
        __parser.AddParsedSubObject(__ctrl200)

        Dim __ctrl201 As Global.System.Web.UI.WebControls.Label

        __ctrl201 = Me.__BuildControlGenericField8Label
        __parser.AddParsedSubObject(__ctrl201)

        Dim __ctrl202 As System.Web.UI.Control

        __ctrl202 = Me.__BuildControl__control637
        __parser.AddParsedSubObject(__ctrl202)

        Dim __ctrl203 As Global.System.Web.UI.WebControls.TextBox

        __ctrl203 = Me.__BuildControlGenericField8Textbox
        __parser.AddParsedSubObject(__ctrl203)

        Dim __ctrl204 As System.Web.UI.Control

        __ctrl204 = Me.__BuildControl__control638
        __parser.AddParsedSubObject(__ctrl204)

        Dim __ctrl205 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl205 = Me.__BuildControlGenericField8RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl205)

        Dim __ctrl206 As System.Web.UI.Control

        __ctrl206 = Me.__BuildControl__control639
        __parser.AddParsedSubObject(__ctrl206)

        Dim __ctrl207 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl207 = Me.__BuildControlGenericField8EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl207)

        Dim __ctrl208 As System.Web.UI.Control

        __ctrl208 = Me.__BuildControl__control640
        __parser.AddParsedSubObject(__ctrl208)

        Dim __ctrl209 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl209 = Me.__BuildControlGenericField8HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl209)

        Dim __ctrl210 As System.Web.UI.Control

        __ctrl210 = Me.__BuildControl__control641
        __parser.AddParsedSubObject(__ctrl210)

        Dim __ctrl211 As Global.Telerik.Web.UI.RadComboBox

        __ctrl211 = Me.__BuildControlGenField8FieldType
        __parser.AddParsedSubObject(__ctrl211)

        Dim __ctrl212 As System.Web.UI.Control

        __ctrl212 = Me.__BuildControl__control650
        __parser.AddParsedSubObject(__ctrl212)

        Dim __ctrl213 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl213 = Me.__BuildControlPasswordField8Settings
        __parser.AddParsedSubObject(__ctrl213)

        Dim __ctrl214 As System.Web.UI.Control

        __ctrl214 = Me.__BuildControl__control660
        __parser.AddParsedSubObject(__ctrl214)

        Dim __ctrl215 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl215 = Me.__BuildControlSelectField8Settings
        __parser.AddParsedSubObject(__ctrl215)

        Dim __ctrl216 As System.Web.UI.Control

        __ctrl216 = Me.__BuildControl__control663
        __parser.AddParsedSubObject(__ctrl216)

        Dim __ctrl217 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl217 = Me.__BuildControlRadioField8Settings
        __parser.AddParsedSubObject(__ctrl217)

        Dim __ctrl218 As System.Web.UI.Control

        __ctrl218 = Me.__BuildControl__control666
        __parser.AddParsedSubObject(__ctrl218)

        Dim __ctrl219 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl219 = Me.__BuildControlGenericField9CheckBox
        __parser.AddParsedSubObject(__ctrl219)

        Dim __ctrl220 As System.Web.UI.Control

        __ctrl220 = Me.__BuildControl__control667
        __parser.AddParsedSubObject(__ctrl220)

        Dim __ctrl221 As Global.System.Web.UI.WebControls.Label

        __ctrl221 = Me.__BuildControlGenericField9Label
        __parser.AddParsedSubObject(__ctrl221)

        Dim __ctrl222 As System.Web.UI.Control

        __ctrl222 = Me.__BuildControl__control668
        __parser.AddParsedSubObject(__ctrl222)

        Dim __ctrl223 As Global.System.Web.UI.WebControls.TextBox

        __ctrl223 = Me.__BuildControlGenericField9Textbox
        __parser.AddParsedSubObject(__ctrl223)

        Dim __ctrl224 As System.Web.UI.Control

        __ctrl224 = Me.__BuildControl__control669
        __parser.AddParsedSubObject(__ctrl224)

        Dim __ctrl225 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl225 = Me.__BuildControlGenericField9RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl225)

        Dim __ctrl226 As System.Web.UI.Control

        __ctrl226 = Me.__BuildControl__control670
        __parser.AddParsedSubObject(__ctrl226)

        Dim __ctrl227 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl227 = Me.__BuildControlGenericField9EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl227)

        Dim __ctrl228 As System.Web.UI.Control

        __ctrl228 = Me.__BuildControl__control671
        __parser.AddParsedSubObject(__ctrl228)

        Dim __ctrl229 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl229 = Me.__BuildControlGenericField9HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl229)

        Dim __ctrl230 As System.Web.UI.Control

        __ctrl230 = Me.__BuildControl__control672
        __parser.AddParsedSubObject(__ctrl230)

        Dim __ctrl231 As Global.Telerik.Web.UI.RadComboBox

        __ctrl231 = Me.__BuildControlGenField9FieldType
        __parser.AddParsedSubObject(__ctrl231)

        Dim __ctrl232 As System.Web.UI.Control

        __ctrl232 = Me.__BuildControl__control681
        __parser.AddParsedSubObject(__ctrl232)

        Dim __ctrl233 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl233 = Me.__BuildControlPasswordField9Settings
        __parser.AddParsedSubObject(__ctrl233)

        Dim __ctrl234 As System.Web.UI.Control

        __ctrl234 = Me.__BuildControl__control691
        __parser.AddParsedSubObject(__ctrl234)

        Dim __ctrl235 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl235 = Me.__BuildControlSelectField9Settings
        __parser.AddParsedSubObject(__ctrl235)

        Dim __ctrl236 As System.Web.UI.Control

        __ctrl236 = Me.__BuildControl__control694
        __parser.AddParsedSubObject(__ctrl236)

        Dim __ctrl237 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl237 = Me.__BuildControlRadioField9Settings
        __parser.AddParsedSubObject(__ctrl237)

        Dim __ctrl238 As System.Web.UI.Control

        __ctrl238 = Me.__BuildControl__control697
        __parser.AddParsedSubObject(__ctrl238)

        Dim __ctrl239 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl239 = Me.__BuildControlGenericField10CheckBox
        __parser.AddParsedSubObject(__ctrl239)

        Dim __ctrl240 As System.Web.UI.Control

        __ctrl240 = Me.__BuildControl__control698
        __parser.AddParsedSubObject(__ctrl240)

        Dim __ctrl241 As Global.System.Web.UI.WebControls.Label

        __ctrl241 = Me.__BuildControlGenericField10Label
        __parser.AddParsedSubObject(__ctrl241)

        Dim __ctrl242 As System.Web.UI.Control

        __ctrl242 = Me.__BuildControl__control699
        __parser.AddParsedSubObject(__ctrl242)

        Dim __ctrl243 As Global.System.Web.UI.WebControls.TextBox

        __ctrl243 = Me.__BuildControlGenericField10Textbox
        __parser.AddParsedSubObject(__ctrl243)

        Dim __ctrl244 As System.Web.UI.Control

        __ctrl244 = Me.__BuildControl__control700
        __parser.AddParsedSubObject(__ctrl244)

        Dim __ctrl245 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl245 = Me.__BuildControlGenericField10RequiredCheckBox
        __parser.AddParsedSubObject(__ctrl245)

        Dim __ctrl246 As System.Web.UI.Control

        __ctrl246 = Me.__BuildControl__control701
        __parser.AddParsedSubObject(__ctrl246)

        Dim __ctrl247 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl247 = Me.__BuildControlGenericField10EncryptCheckBox
        __parser.AddParsedSubObject(__ctrl247)

        Dim __ctrl248 As System.Web.UI.Control

        __ctrl248 = Me.__BuildControl__control702
        __parser.AddParsedSubObject(__ctrl248)

        Dim __ctrl249 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl249 = Me.__BuildControlGenericField10HideColumnCheckBox
        __parser.AddParsedSubObject(__ctrl249)

        Dim __ctrl250 As System.Web.UI.Control

        __ctrl250 = Me.__BuildControl__control703
        __parser.AddParsedSubObject(__ctrl250)

        Dim __ctrl251 As Global.Telerik.Web.UI.RadComboBox

        __ctrl251 = Me.__BuildControlGenField10FieldType
        __parser.AddParsedSubObject(__ctrl251)

        Dim __ctrl252 As System.Web.UI.Control

        __ctrl252 = Me.__BuildControl__control712
        __parser.AddParsedSubObject(__ctrl252)

        Dim __ctrl253 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl253 = Me.__BuildControlPasswordField10Settings
        __parser.AddParsedSubObject(__ctrl253)

        Dim __ctrl254 As System.Web.UI.Control

        __ctrl254 = Me.__BuildControl__control722
        __parser.AddParsedSubObject(__ctrl254)

        Dim __ctrl255 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl255 = Me.__BuildControlSelectField10Settings
        __parser.AddParsedSubObject(__ctrl255)

        Dim __ctrl256 As System.Web.UI.Control

        __ctrl256 = Me.__BuildControl__control725
        __parser.AddParsedSubObject(__ctrl256)

        Dim __ctrl257 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl257 = Me.__BuildControlRadioField10Settings
        __parser.AddParsedSubObject(__ctrl257)

        Dim __ctrl258 As System.Web.UI.Control

        __ctrl258 = Me.__BuildControl__control728
        __parser.AddParsedSubObject(__ctrl258)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 104540, 69580, False)
        __BuildControlCustomizeFieldsPage = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
                "                            <div style=""padding: 10px;"">" & vbCrLf & _
                "                                Below you can specify which fields are available, which ones are required fields, and select one or more Generic Fields and configure <br />their options accordingly.<br />" & vbCrLf & _
                "                            </div>" & vbCrLf & vbCrLf & _
                "                            <div class=""title"" style=""padding-left: 10px;"">Standard Fields</div>" & vbCrLf & _
                "                            <div style=""padding-left: 10px; padding-right: 10px;"">" & vbCrLf & _
                "                            <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""padding-left: 10px; padding-right: 10px;"">" & vbCrLf & _
                "                                <tr>" & vbCrLf & _
                "                                    <td style=""width: 300px;"">Field Name</td>" & vbCrLf & _
                "                                    <td style=""width: 70px; text-align: center;"">Required</td>" & vbCrLf & _
                "                                    <td style=""width: 95px; text-align: center;"">Hide Column&nbsp;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 104601, 931, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHintImage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHintImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.HintImage = New Global.System.Web.UI.WebControls.Image
        __ctrl = Me.HintImage
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HintImage"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")

        __ctrl.ToolTip = "If selected, the column will not be visible in the grid to all users on the Password List page."

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 105532, 264, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 105796, 124, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlTitleCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.TitleCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.TitleCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TitleCheckBox"
        __ctrl.Text = ""
        __ctrl.Enabled = False
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 105920, 89, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control391 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Title</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106009, 86, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlTitleRequiredCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.TitleRequiredCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.TitleRequiredCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TitleRequiredCheckBox"
        __ctrl.Text = ""
        __ctrl.Checked = True
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106095, 97, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control392() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106192, 75, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlTitleHideColumnCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.TitleHideColumnCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.TitleHideColumnCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TitleHideColumnCheckBox"
        __ctrl.Text = ""
        __ctrl.Checked = False
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106267, 100, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control393 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""alternateRow"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106367, 145, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlUserNameCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.UserNameCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.UserNameCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserNameCheckBox"
        __ctrl.Text = ""
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106512, 75, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control394 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control394() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;User Name</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106587, 111, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlUserNameRequiredCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.UserNameRequiredCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.UserNameRequiredCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserNameRequiredCheckBox"
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106698, 69, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control395 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control395() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106767, 96, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlUserNameHideColumnCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.UserNameHideColumnCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.UserNameHideColumnCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserNameHideColumnCheckBox"
        __ctrl.Text = ""
        __ctrl.Checked = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106863, 87, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control396 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 106950, 124, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDescriptionCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.DescriptionCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.DescriptionCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DescriptionCheckBox"
        __ctrl.Text = ""
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 107074, 78, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control397 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Description</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 107152, 92, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDescriptionRequiredCheckBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.DescriptionRequiredCheckBox = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl = Me.DescriptionRequiredCheckBox
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DescriptionRequiredCheckBox"
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 107244, 72, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control398 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control398() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 107316, 75, True)
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.DescriptionHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DescriptionHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td class=""alternateRow"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;Account Type</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control401() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;URL</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td class=""alternateRow"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control406() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;Password</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control408() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control409() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;Password Strength</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control410() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td class=""alternateRow"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;Expiry Date</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td class=""alternateRow"" style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control414() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "<td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.NotesCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("&nbsp;Notes</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.NotesRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesRequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "<td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.NotesHideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesHideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "</table>" & vbCrLf & "</div>" & vbCrLf & "<br />" & vbCrLf & "<div class=""title"" style=""padding-left: 10px;"">Generic Fields</div>" & vbCrLf & "<div style=""padding-left: 10px; padding-right: 10px;"">" & vbCrLf & "<table cellpadding=""0"" cellspacing=""0""><tr><td style=""vertical-align: top;"">" & vbCrLf & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "<tr><td>Enabled</td><td>Field</td><td>Field Name</td><td style=""text-align: center;"">Required</td><td style=""text-align: center;"">Encrypt</td><td style=""text-align: center;"">Hide Column&nbsp;")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage17() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image17"
        ctrl.ImageUrl = "~/images/black-information-16.png"
        ctrl.ToolTip = "If selected, the column will not be visible in the grid to all users on the Password List page."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>Field Type</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField1Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField1Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField1FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField1Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField1Settings = ctrl
        ctrl.ID = "PasswordField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField1PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField1PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField1PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField1PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField1Settings = ctrl
        ctrl.ID = "SelectField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField1Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField1Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField1Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField1Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField1Settings = ctrl
        ctrl.ID = "RadioField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField1Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField1Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField1Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField1Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField2Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Label"
        ctrl.Text = "Generic Field 2"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField2FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField2Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField2Settings = ctrl
        ctrl.ID = "PasswordField2Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField2PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField2PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField2PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField2PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField2Settings = ctrl
        ctrl.ID = "SelectField2Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField2Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField2Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField2Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField2Settings = ctrl
        ctrl.ID = "RadioField2Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField2Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField2Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField2Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField3Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Label"
        ctrl.Text = "Generic Field 3"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField3FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField3Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField3Settings = ctrl
        ctrl.ID = "PasswordField3Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField3PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField3PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField3PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField3PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField3PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField3PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField3Settings = ctrl
        ctrl.ID = "SelectField3Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField3Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField3Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField3Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField3Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField3Settings = ctrl
        ctrl.ID = "RadioField3Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField3Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField3Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField3Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField3Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField4Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Label"
        ctrl.Text = "Generic Field 4"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField4Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField4Settings = ctrl
        ctrl.ID = "PasswordField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField4PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField4PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField4Settings = ctrl
        ctrl.ID = "SelectField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField4Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField4Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField4Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control539() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField4Settings = ctrl
        ctrl.ID = "RadioField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField4Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField4Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField4Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control542() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField5Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Label"
        ctrl.Text = "Generic Field 5"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField5Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField5Settings = ctrl
        ctrl.ID = "PasswordField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField5PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField5PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control567() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField5Settings = ctrl
        ctrl.ID = "SelectField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField5Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField5Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField5Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField5Settings = ctrl
        ctrl.ID = "RadioField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField5Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField5Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField5Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField6Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Label"
        ctrl.Text = "Generic Field 6"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField6Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField6Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField6Settings = ctrl
        ctrl.ID = "PasswordField6Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField6PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField6PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField6PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField6PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField6Settings = ctrl
        ctrl.ID = "SelectField6Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField6Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField6Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField6Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField6Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField6Settings = ctrl
        ctrl.ID = "RadioField6Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField6Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField6Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField6Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField6Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField7Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Label"
        ctrl.Text = "Generic Field 7"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField7Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField7FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField7FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField7Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control619() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField7Settings = ctrl
        ctrl.ID = "PasswordField7Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField7PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField7PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField7PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField7PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField7PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField7PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField7PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField7PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField7Settings = ctrl
        ctrl.ID = "SelectField7Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField7Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField7Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField7Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField7Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField7Settings = ctrl
        ctrl.ID = "RadioField7Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField7Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField7Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField7Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField7Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField8Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Label"
        ctrl.Text = "Generic Field 8"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control640() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField8FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField8FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField8Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField8Settings = ctrl
        ctrl.ID = "PasswordField8Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField8PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField8PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField8PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField8PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField8PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField8PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField8PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField8PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField8Settings = ctrl
        ctrl.ID = "SelectField8Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField8Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField8Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField8Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField8Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField8Settings = ctrl
        ctrl.ID = "RadioField8Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField8Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField8Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField8Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField8Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        ctrl.Text = "Generic Field 9"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField9FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField9Settings"
        Me.__BuildControl__control704(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField9Settings = ctrl
        ctrl.ID = "PasswordField9Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control713())
        __parser.AddParsedSubObject(Me.__BuildControlGenField9PasswordStrengthPolicy())
        __parser.AddParsedSubObject(Me.__BuildControl__control717())
        __parser.AddParsedSubObject(Me.__BuildControlGenField9PasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control721())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField9PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField9PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control714(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField9PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField9PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control718(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField9Settings = ctrl
        ctrl.ID = "SelectField9Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlSelectField9Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField9Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField9Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField9Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(vbCrLf)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField9Settings = ctrl
        ctrl.ID = "RadioField9Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control726())
        __parser.AddParsedSubObject(Me.__BuildControlRadioField9Values())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField9Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField9Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField9Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control697() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr>" & vbCrLf & "<tr><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10CheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control698() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Label"
        ctrl.Text = "Generic Field 10"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control699() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField10Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Textbox"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control700() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10RequiredCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control701() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10EncryptCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control702() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td style=""text-align: center;"">")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10HideColumnCheckBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control703() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td><td>")
    End Function

End Class
End Namespace

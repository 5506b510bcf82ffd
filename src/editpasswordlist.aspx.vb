' The page's code-behind: shows and saves one password list's settings, kept in App_Data/PasswordLists.xml.
Public Class passwords_shared_editpasswordlist
    Inherits Page

    ''' <summary>
    ''' Each CheckBox, TextBox, Label, RadComboBox or RadEditor in the page's control tree whose ID
    ''' names a column of the List table is bound to that column by ShowList and SaveButton_Click.
    ''' The ID, which is also the field name here, is the column name, so renaming a control moves
    ''' it to another column, and adding one adds a column on the next save.
    ''' </summary>
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    Protected WithEvents GuidePage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents APIRestrictionsAlertImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents APIRestrictionsAlert As Global.System.Web.UI.HtmlControls.HtmlTable
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' APIKey is in OwnColumns, so copying settings from another list never overwrites it; it is
    ''' saved like any other TextBox.
    ''' </summary>
    Protected WithEvents APIKey As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Page_Load disables this button on every request while the list's APIRestricted column holds
    ''' "True".
    ''' </summary>
    Protected WithEvents GenerateNewKeyButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents API_RetrievePasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents API_UpdatePasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents API_AddPasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents API_RetrieveHistory As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents API_ReturnBlankPasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents API_ReturnBlankPasswordsGenericFields As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents APIHashRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents APIReasonRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents DescriptionHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountTypeCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountTypeRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountTypeHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents URLCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents URLRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents URLHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordStrengthCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordStrengthRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordStrengthHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDateCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDateRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDateHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NotesCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NotesRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NotesHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image17 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents GenericField1CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' The selected value picks which of the three settings rows below Page_PreRender shows: "2"
    ''' the password row, "3" the select row, "4" the radio row. The same holds for fields 2 to 10.
    ''' </summary>
    Protected WithEvents GenField1FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField1PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField1PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField1Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField1Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField2FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField2PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField2PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField2Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField2Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField3FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField3PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField3PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField3Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField3Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField4Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField4FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField4PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField4PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField4Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField4Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField5Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField5FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField5PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField5PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField5Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField5Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField6Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField6FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField6PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField6PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField6Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField6Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField7Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField7FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField7PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField7PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField7Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField7Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField8Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField8FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField8PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField8PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField8Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField8Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField9Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenField9FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenField9PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField9PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SelectField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField9Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField9Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10CheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField10Textbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordListDetailsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents HintImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TitleCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents TitleRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents TitleHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UserNameCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UserNameRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UserNameHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents DescriptionCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents DescriptionRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image14 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label12 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SitesImage As Global.System.Web.UI.WebControls.ImageButton
    ''' <summary>
    ''' SiteLocation is a Label, so ShowList fills it from its column but SaveButton_Click never
    ''' writes it back.
    ''' </summary>
    Protected WithEvents SiteLocation As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' PasswordList and Description are in OwnColumns, so a copy from another list keeps the values
    ''' typed here.
    ''' </summary>
    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NodeImagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StrengthPolicyPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordGeneratorPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents CodePagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image13 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents MarkAsPrivateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents OneTimePasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image16 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AllowExport As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AllowExportImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TimeBasedAccessRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents MultipleApproversRequired As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NoApprovers As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PreventPasswordReuseCheckBox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventPasswordReuse As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DisableNotifications As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ForcePasswordGenerator As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents HidePasswords As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ShowGuide As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventDragDrop As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image12 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PreventBadPasswordUse As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image11 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ProvideAccessReason As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PreventExpiryDateModification As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SetExpiryDateOption As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ExpiryDateResetOption As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ResetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AuthenticationPerSession As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image9 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ShowActiveDirectoryActions As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Page_Load fills the four Copy combos from the other rows. The save loop skips them because
    ''' their IDs start with "Copy", so their selections only choose a source row.
    ''' </summary>
    Protected WithEvents CopyTemplate As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CopyPasswordList As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents LinkToTemplate As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image15 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents CopyPermissionsTemplate As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CopyPermissionsPasswordList As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PropPermissionsDiv2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Div1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Field 10's type combo and settings rows are declared here, apart from the other fields'
    ''' groups. Page_PreRender finds them by ID, so their place in this list does not matter.
    ''' </summary>
    Protected WithEvents GenField10FieldType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField10PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenField10PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SelectField10Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SelectField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadioField10Values As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadioField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents APIKeyPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.Button

    ' Columns that copying another list's settings leaves as they are.
    Private Shared ReadOnly OwnColumns As String() = {"PasswordListID", "IsTemplate", "PasswordList", "Description", "SiteLocation", "APIKey", "APIRestricted"}
    ''' <summary>
    ''' Every request for this page class shares this lock. It serializes each ReadXml and WriteXml
    ''' on the file, but a request holds it only during one of them, not between its read in
    ''' Page_Load and its write on save.
    ''' </summary>
    Private Shared ReadOnly DataLock As New Object()

    ''' <summary>
    ''' Loaded afresh from the file on every request, postbacks included. Without a schema in the
    ''' file, ReadXml infers every column as a string and creates a column only for elements that
    ''' occur. That is why values are compared with "True" and checked with Columns.Contains and
    ''' IsNull.
    ''' </summary>
    Private Data As New DataSet()
    ''' <summary>
    ''' The row being edited. It is a reference into Data's List table, so assignments to it change
    ''' what WriteXml writes.
    ''' </summary>
    Private List As DataRow

    Private ReadOnly Property DataFile As String
        Get
            ' MapPath turns the app-relative path into the physical path the DataSet reads and
            ' writes.
            Return Server.MapPath("~/App_Data/PasswordLists.xml")
        End Get
    End Property

    ''' <summary>
    ''' Runs before any click handler. On every request it reloads the file, finds the row, refills
    ''' the copy combos and sets the restriction state. It copies stored values into the controls
    ''' only on the first GET, so on a postback the posted values reach SaveButton_Click unchanged.
    ''' </summary>
    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        SyncLock DataLock
            ' A missing or malformed file throws here, before any row is looked up.
            Data.ReadXml(DataFile)
        End SyncLock
        ' A missing PasswordListID query value gives Nothing, which FindList compares as an empty
        ' string.
        List = FindList(Request.QueryString("PasswordListID"))
        ' An unknown ID ends the request with a 404 whose message repeats the requested ID.
        If List Is Nothing Then Throw New HttpException(404, "Password List " & Request.QueryString("PasswordListID") & " was not found.")
        For Each row As DataRow In Data.Tables("List").Rows
            If row IsNot List Then
                ' Every row other than the edited one goes into two combos. A row whose IsTemplate
                ' is exactly "True" goes into CopyTemplate and CopyPermissionsTemplate; any other
                ' value goes into CopyPasswordList and CopyPermissionsPasswordList. A null
                ' IsTemplate throws in CStr.
                For Each combo As RadComboBox In If(CStr(row("IsTemplate")) = "True", {CopyTemplate, CopyPermissionsTemplate}, {CopyPasswordList, CopyPermissionsPasswordList})
                    ' Items are added on every request, postbacks included, because the list is
                    ' built from the file each time. Each item's value is the row's
                    ' PasswordListID, which FindList later matches.
                    combo.Items.Add(New RadComboBoxItem() With {.Text = CStr(row("PasswordList")), .Value = CStr(row("PasswordListID"))})
                Next
            End If
        Next
        ' True only when the column exists, is not null and holds exactly "True". A value of
        ' "true" or a missing column leaves the list unrestricted.
        Dim restricted As Boolean = List.Table.Columns.Contains("APIRestricted") AndAlso Not List.IsNull("APIRestricted") AndAlso CStr(List("APIRestricted")) = "True"
        ' Both the alert and the button are set on every request, so a change in the file shows on
        ' the next load.
        APIRestrictionsAlert.Visible = restricted
        GenerateNewKeyButton.Enabled = Not restricted
        ' Skipping ShowList on a postback keeps the user's posted edits, and a key made by
        ' GenerateNewKeyButton_Click, from being replaced by stored values.
        If Not IsPostBack Then ShowList()
    End Sub

    ' The page class keeps all its text in its builders; it has no string resource to read.
    Protected Shadows Function ReadStringResource() As Object
        ' The member is declared Shadows, not Overrides. So only calls made through this class's
        ' type get Nothing; calls through a base-typed reference reach the base member.
        Return Nothing
    End Function

    ''' <summary>
    ''' Scans rows in file order, comparing each PasswordListID as a string, and returns the first
    ''' match. Of duplicate IDs, only the first row is ever edited. Returns Nothing when no row
    ''' matches. VB string equality treats Nothing as "", so a Nothing id matches a row whose ID is
    ''' empty, and a null ID in any row scanned before the match throws in CStr.
    ''' </summary>
    Private Function FindList(id As String) As DataRow
        For Each row As DataRow In Data.Tables("List").Rows
            If CStr(row("PasswordListID")) = id Then Return row
        Next
        Return Nothing
    End Function

    ' The controls whose ID names a column of the list.
    Private Iterator Function SettingControls(parent As Control) As IEnumerable(Of WebControl)
        ' Walks the tree depth-first, parent before children, in control-tree order. Controls in
        ' every page view are found whether or not that view is shown.
        For Each ctrl As Control In parent.Controls
            ' A control without an ID, or of another type, is not yielded itself, yet the
            ' recursion below still walks its children.
            If ctrl.ID IsNot Nothing AndAlso (TypeOf ctrl Is CheckBox OrElse TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is Label OrElse TypeOf ctrl Is RadComboBox OrElse TypeOf ctrl Is RadEditor) Then Yield CType(ctrl, WebControl)
            ' Recursion runs for every control, matched or not, so settings nested in panels and
            ' page views are reached. Each level re-yields its children's results.
            For Each child As WebControl In SettingControls(ctrl)
                Yield child
            Next
        Next
    End Function

    Private Sub ShowList()
        For Each ctrl As WebControl In SettingControls(Me)
            ' A control whose column is absent, or null for this row, keeps its markup value.
            If Not List.Table.Columns.Contains(ctrl.ID) OrElse List.IsNull(ctrl.ID) Then Continue For
            Dim value As String = CStr(List(ctrl.ID))
            If TypeOf ctrl Is CheckBox Then
                ' Only the exact text "True", which Boolean.ToString writes on save, checks the
                ' box; any other text unchecks it.
                CType(ctrl, CheckBox).Checked = value = "True"
            ElseIf TypeOf ctrl Is RadComboBox Then
                CType(ctrl, RadComboBox).SelectedValue = value
            ElseIf TypeOf ctrl Is RadEditor Then
                CType(ctrl, RadEditor).Content = value
            Else
                ' Only TextBox and Label reach here, and both are ITextControl. So a Label such as
                ' SiteLocation shows its column's value.
                CType(ctrl, ITextControl).Text = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Works in steps on the Data reloaded by Page_Load. Form values go into the row, then another
    ''' row's settings are optionally copied over them, then another list's permission rows are
    ''' optionally copied. Last, the whole DataSet is written back.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        For Each ctrl As WebControl In SettingControls(Me)
            ' Labels are display-only, and the Copy combos only choose sources. A control whose
            ' Enabled is False keeps its stored value; Enabled reads only the control's own flag,
            ' not its containers'.
            If TypeOf ctrl Is Label OrElse ctrl.ID.StartsWith("Copy") OrElse Not ctrl.Enabled Then Continue For
            ' A control with no column yet gets a new String column. It is added to every row of
            ' the table, with null for the other rows.
            If Not List.Table.Columns.Contains(ctrl.ID) Then List.Table.Columns.Add(ctrl.ID)
            If TypeOf ctrl Is CheckBox Then
                ' Stored as "True" or "False", the form that ShowList and Page_Load compare
                ' against.
                List(ctrl.ID) = CType(ctrl, CheckBox).Checked.ToString()
            ElseIf TypeOf ctrl Is RadComboBox Then
                List(ctrl.ID) = CType(ctrl, RadComboBox).SelectedValue
            ElseIf TypeOf ctrl Is RadEditor Then
                List(ctrl.ID) = CType(ctrl, RadEditor).Content
            Else
                ' Only TextBoxes reach here, since Labels were skipped above.
                List(ctrl.ID) = CType(ctrl, TextBox).Text
            End If
        Next
        ' The template combo wins when it has a value; otherwise the password list combo is used.
        ' Example: CopyTemplate "" and CopyPasswordList "17" take row 17. When FindList gives
        ' Nothing, nothing is copied.
        Dim source As DataRow = FindList(If(CopyTemplate.SelectedValue <> "", CopyTemplate.SelectedValue, CopyPasswordList.SelectedValue))
        If source IsNot Nothing Then
            For Each column As DataColumn In List.Table.Columns
                ' Every column not in OwnColumns takes the source's value, including those just
                ' written from the form. So a chosen source replaces the user's edits to those
                ' settings. Both rows are in the same table, so their column sets match.
                If Array.IndexOf(OwnColumns, column.ColumnName) < 0 Then List(column) = source(column)
            Next
        End If
        ' The permission source is chosen the same way, independently of the settings copy above.
        source = FindList(If(CopyPermissionsTemplate.SelectedValue <> "", CopyPermissionsTemplate.SelectedValue, CopyPermissionsPasswordList.SelectedValue))
        If source IsNot Nothing Then
            Dim permissions As DataTable = Data.Tables("Permission")
            ' Select() returns a snapshot array of the current rows. Rows deleted or added inside
            ' the loop do not disturb it, and the new copies are not visited.
            For Each row As DataRow In permissions.Select()
                ' Example: editing list 5 with source 9, each row for 5 is deleted and each row
                ' for 9 is cloned with PasswordListID set to 5. Rows of other lists are untouched.
                If CStr(row("PasswordListID")) = CStr(List("PasswordListID")) Then
                    row.Delete()
                ElseIf CStr(row("PasswordListID")) = CStr(source("PasswordListID")) Then
                    Dim copy As DataRow = permissions.NewRow()
                    ' ItemArray copies every column value; only PasswordListID is changed
                    ' afterwards.
                    copy.ItemArray = row.ItemArray
                    copy("PasswordListID") = List("PasswordListID")
                    permissions.Rows.Add(copy)
                End If
            Next
        End If
        SyncLock DataLock
            ' The whole DataSet replaces the file's contents; the Permission rows deleted above
            ' are left out.
            Data.WriteXml(DataFile)
        End SyncLock
        ' Redirecting to the same URL makes the browser issue a GET. Page_Load then rereads the
        ' file and ShowList shows what was saved, and a refresh does not post the form again.
        Response.Redirect(Request.RawUrl)
    End Sub

    Private Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click
        ' "N" formats the GUID as 32 hex digits without hyphens. Only the TextBox changes; the key
        ' is stored when SaveButton is next clicked. ShowList does not run on that postback, so
        ' the new text survives.
        APIKey.Text = Guid.NewGuid().ToString("N")
    End Sub

    ' Shows the password, select or radio settings row that fits each generic field's type.
    Private Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' The row at index i is shown for type value i + 2: PasswordField for "2", SelectField for
        ' "3", RadioField for "4".
        Dim rows As String() = {"PasswordField", "SelectField", "RadioField"}
        For field As Integer = 1 To 10
            ' FindControl on the page finds these IDs only while they sit in no other naming
            ' container. A Nothing result throws on SelectedValue.
            Dim type As String = CType(FindControl("GenField" & field & "FieldType"), RadComboBox).SelectedValue
            For i As Integer = 0 To 2
                Dim row As HtmlGenericControl = CType(FindControl(rows(i) & field & "Settings"), HtmlGenericControl)
                ' Example: GenField4FieldType "3" shows SelectField4Settings and hides the other
                ' two; any value outside "2" to "4" hides all three. Running in PreRender on every
                ' request keeps the rows in step with the selection posted back.
                If type = CStr(i + 2) Then row.Style.Remove("display") Else row.Style("display") = "none"
            Next
        Next
    End Sub
End Class

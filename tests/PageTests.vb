' One test a job of the page, driven through the running site.
Public Class PageTests
    Implements IClassFixture(Of Site)

    Private ReadOnly Site As Site

    ''' <summary>
    ''' xUnit builds a new PageTests for each test but shares one Site, so Reset copies back the
    ''' pristine data file and no test sees another's saves.
    ''' </summary>
    Public Sub New(site As Site)
        Me.Site = site
        site.Reset()
    End Sub

    <Fact>
    Public Sub OpenShowsTheStoredListAndTheOthersToCopyFrom()
        Dim page As String = Site.Open("1")
        Dim form As Dictionary(Of String, String) = Site.Form(page)
        Assert.Equal("Network Devices", form("PasswordList"))
        Assert.Equal("on", form("AllowExport"))
        Assert.False(form.ContainsKey("OneTimePasswords"))
        Assert.Equal("3", form("NoApprovers"))
        Assert.Equal("Serial Number", form("GenericField1Textbox"))
        Assert.Equal("<p>Ask the network team before changing these passwords.</p>", form("RadEditor1"))
        Assert.Equal("5dfff074880087f992f3697fccae1f3a", form("APIKey"))
        ' Each copy list has an empty placeholder option, which is filtered out; for list 1 only
        ' list 3 is offered as a template and only list 2 as a list.
        Assert.Equal({"3"}, Site.Options(page, "CopyTemplate").Where(Function(value) value <> ""))
        Assert.Equal({"2"}, Site.Options(page, "CopyPasswordList").Where(Function(value) value <> ""))
        Assert.Equal({"3"}, Site.Options(page, "CopyPermissionsTemplate").Where(Function(value) value <> ""))
        Assert.Equal({"2"}, Site.Options(page, "CopyPermissionsPasswordList").Where(Function(value) value <> ""))
        ' A path whose first segment is App_Data is stopped by Host.Process before the page runs,
        ' and the 403 is read from the WebException that WebClient throws.
        Dim hidden As WebException = Assert.Throws(Of WebException)(Function() New WebClient().DownloadString("http://localhost:" & Site.Port & "/App_Data/PasswordLists.xml"))
        Assert.Equal(HttpStatusCode.Forbidden, CType(hidden.Response, HttpWebResponse).StatusCode)
    End Sub

    <Fact>
    Public Sub DetailsAndOptionsAreSavedAndShownAgain()
        ' A value of Nothing drops AllowExport from the post, which is how a browser sends an
        ' unchecked box, so the export option is saved as off.
        Site.Post("1", Site.Open("1"), "PasswordList", "Routers", "Description", "Core routers", "AllowExport", Nothing, "OneTimePasswords", "on",
                  "NoApprovers", "4", "PreventPasswordReuseCheckBox", "on", "PreventPasswordReuse", "7", "SetExpiryDateOption", "on", "SetExpiryDate", "30", "SaveButton", "Save")
        Dim form As Dictionary(Of String, String) = Site.Form(Site.Open("1"))
        Assert.Equal("Routers", form("PasswordList"))
        Assert.Equal("Core routers", form("Description"))
        Assert.False(form.ContainsKey("AllowExport"))
        Assert.Equal("on", form("OneTimePasswords"))
        Assert.Equal("4", form("NoApprovers"))
        Assert.Equal("on", form("PreventPasswordReuseCheckBox"))
        Assert.Equal("7", form("PreventPasswordReuse"))
        Assert.Equal("on", form("SetExpiryDateOption"))
        Assert.Equal("30", form("SetExpiryDate"))
    End Sub

    <Fact>
    Public Sub CustomizedFieldsAreSavedAndShowTheirSettingsRow()
        ' Field 2 is given type 3 and field 3 type 2; the assertions below show that type 3 shows
        ' the select settings row and type 2 the password settings row, while the other row stays
        ' hidden.
        Site.Post("1", Site.Open("1"), "UserNameRequiredCheckBox", "on", "GenericField2CheckBox", "on", "GenericField2Textbox", "Port", "GenField2FieldType", "3", "SelectField2Values", "22,443",
                  "GenField3FieldType", "2", "SaveButton", "Save")
        Dim page As String = Site.Open("1")
        Dim form As Dictionary(Of String, String) = Site.Form(page)
        Assert.Equal("on", form("UserNameRequiredCheckBox"))
        Assert.Equal("on", form("GenericField2CheckBox"))
        Assert.Equal("Port", form("GenericField2Textbox"))
        Assert.Equal("3", form("GenField2FieldType"))
        Assert.Equal("22,443", form("SelectField2Values"))
        Assert.Contains("<div id=""SelectField2Settings"">", page)
        Assert.Contains("<div id=""PasswordField2Settings"" style=""display: none;"">", page)
        Assert.Contains("<div id=""PasswordField3Settings"">", page)
        Assert.Contains("<div id=""SelectField3Settings"" style=""display: none;"">", page)
    End Sub

    <Fact>
    Public Sub GuideIsSavedAndShownAgain()
        Site.Post("1", Site.Open("1"), "RadEditor1", "<p>Read the <b>runbook</b> first.</p>", "SaveButton", "Save")
        Assert.Equal("<p>Read the <b>runbook</b> first.</p>", Site.Form(Site.Open("1"))("RadEditor1"))
    End Sub

    <Fact>
    Public Sub GenerateNewKeyGivesANewKeyEachTimeThatSaveKeeps()
        ' Setting __EVENTTARGET imitates the __doPostBack call of the key link; the second post
        ' starts from the first answer, so its view state and key carry over.
        Dim first As String = Site.Post("1", Site.Open("1"), "__EVENTTARGET", "GenerateNewKeyButton")
        Dim second As String = Site.Post("1", first, "__EVENTTARGET", "GenerateNewKeyButton")
        Dim key As String = Site.Form(second)("APIKey")
        Assert.Matches("^[0-9a-f]{32}$", key)
        Assert.NotEqual(Site.Form(first)("APIKey"), key)
        ' The first generated key already differs from the stored one, so a new key is made on the
        ' first click, not only on the second.
        Assert.NotEqual("5dfff074880087f992f3697fccae1f3a", Site.Form(first)("APIKey"))
        ' Saving from the second answer stores the key shown there, and the two API boxes are
        ' saved as they were posted.
        Site.Post("1", second, "API_RetrievePasswords", Nothing, "API_UpdatePasswords", "on", "SaveButton", "Save")
        Dim form As Dictionary(Of String, String) = Site.Form(Site.Open("1"))
        Assert.Equal(key, form("APIKey"))
        Assert.False(form.ContainsKey("API_RetrievePasswords"))
        Assert.Equal("on", form("API_UpdatePasswords"))
    End Sub

    <Fact>
    Public Sub RestrictedListShowsTheAlertAndNoKeyGenerator()
        Dim page As String = Site.Open("2")
        Assert.Contains("id=""APIRestrictionsAlert""", page)
        ' In the rendered onclick attribute the quote appears as &#39;, which is why the search
        ' uses the encoded form.
        Assert.DoesNotContain("__doPostBack(&#39;GenerateNewKeyButton", page)
        page = Site.Open("1")
        Assert.DoesNotContain("id=""APIRestrictionsAlert""", page)
        Assert.Contains("__doPostBack(&#39;GenerateNewKeyButton", page)
    End Sub

    <Fact>
    Public Sub CopyTakesSettingsAndPermissionsFromATemplateOrAList()
        ' The copy selections are posted together with Save, and the answer is then saved once
        ' more; the assertions check that the name stays, template 3's settings are taken, list 1
        ' gets bob's permission and list 3 keeps its single row.
        Dim copied As String = Site.Post("1", Site.Open("1"), "CopyTemplate", "3", "CopyPermissionsTemplate", "3", "SaveButton", "Save")
        Site.Post("1", copied, "SaveButton", "Save")
        Dim form As Dictionary(Of String, String) = Site.Form(Site.Open("1"))
        Assert.Equal("Network Devices", form("PasswordList"))
        Assert.False(form.ContainsKey("AllowExport"))
        Assert.Equal("on", form("OneTimePasswords"))
        Assert.Equal("5", form("PreventPasswordReuse"))
        Assert.Equal("4", form("GenField1FieldType"))
        Assert.Equal("Windows,Linux", form("RadioField1Values"))
        Dim permissions As DataTable = Site.Stored().Tables("Permission")
        Assert.Equal({"bob"}, From row In permissions.Select("PasswordListID = '1'") Select CStr(row("UserName")))
        Assert.Single(permissions.Select("PasswordListID = '3'"))

        ' List 2 has no permission rows, so copying its permissions leaves list 1 with none, and
        ' its settings turn HidePasswords on and OneTimePasswords off.
        Site.Post("1", Site.Open("1"), "CopyPasswordList", "2", "CopyPermissionsPasswordList", "2", "SaveButton", "Save")
        form = Site.Form(Site.Open("1"))
        Assert.Equal("on", form("HidePasswords"))
        Assert.False(form.ContainsKey("OneTimePasswords"))
        Assert.Empty(Site.Stored().Tables("Permission").Select("PasswordListID = '1'"))
    End Sub

    <Fact>
    Public Sub UnknownListIsReportedAndNothingIsSaved()
        ' The raw text of the data file is snapshotted, so any write to it, even one that rewrites
        ' identical data, fails the final equality.
        Dim before As String = File.ReadAllText(Site.DataFile)
        Assert.Contains("Password List 99 was not found.", Site.Open("99"))
        ' List 1's form is posted to id 99, so the save request is valid in every respect except
        ' the unknown list id.
        Assert.Contains("Password List 99 was not found.", Site.Post("99", Site.Open("1"), "PasswordList", "Lost", "SaveButton", "Save"))
        Assert.Equal(before, File.ReadAllText(Site.DataFile))
    End Sub
End Class

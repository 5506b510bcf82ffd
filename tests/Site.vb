' Starts the xsp4 host on a free loopback port against a copy of the built site, with its own App_Data,
' and drives the page as a browser does.
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' The test binaries run two folders below the test project, so this resolves to the built site
    ''' in src, which also holds bin/xsp4.exe.
    ''' </summary>
    Private Shared ReadOnly Source As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "src"))
    ''' <summary>
    ''' Each fixture works in its own temporary copy, so saves never touch src and parallel fixtures
    ''' do not share data.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "editpasswordlist-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Port As Integer
    Private ReadOnly Server As Process

    Public Sub New()
        FileIO.FileSystem.CopyDirectory(Source, Root)
        ' Binding to port 0 lets the system choose a free port; the listener is stopped at once so
        ' that the host can bind the same number.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Root, "bin", "xsp4.exe") & """ --root """ & Root & """ --port " & Port) With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Server = Process.Start(start)
        ' The host is polled up to 120 times at 500 ms, about a minute; a WebException means that
        ' it is not listening yet, and if no attempt succeeds the constructor still returns.
        For attempt As Integer = 1 To 120
            Try
                Open("1")
                Exit For
            Catch ex As WebException
                Threading.Thread.Sleep(500)
            End Try
        Next
    End Sub

    Public ReadOnly Property DataFile As String
        Get
            Return Path.Combine(Root, "App_Data", "PasswordLists.xml")
        End Get
    End Property

    Public Sub Reset()
        ' The third argument allows overwriting, so the copy in the temporary root is replaced by
        ' the pristine one from src.
        File.Copy(Path.Combine(Source, "App_Data", "PasswordLists.xml"), DataFile, True)
    End Sub

    ''' <summary>
    ''' ReadXml infers the tables from the file's element names, so a table such as Permission is
    ''' reached by its element name and its values are read as strings.
    ''' </summary>
    Public Function Stored() As DataSet
        Dim data As New DataSet()
        data.ReadXml(DataFile)
        Return data
    End Function

    ' GET the page for list id, or POST form to it; answers the HTML, also of an error page.
    Public Function Open(id As String, Optional form As String = Nothing) As String
        Dim request As HttpWebRequest = CType(WebRequest.Create("http://localhost:" & Port & "/passwords/shared/editpasswordlist.aspx?PasswordListID=" & id), HttpWebRequest)
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using body As New StreamWriter(request.GetRequestStream())
                body.Write(form)
            End Using
        End If
        Dim response As WebResponse
        Try
            response = request.GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            response = ex.Response
        End Try
        Using reader As New StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    ' Posts the form of page with the given name/value pairs changed; a value of Nothing leaves the field out.
    Public Function Post(id As String, page As String, ParamArray changes As String()) As String
        ' Changes come as name/value pairs, so their count must be even; a changed value of
        ' Nothing drops that field from the post, and field names are sent without URL encoding.
        Dim fields As Dictionary(Of String, String) = Form(page)
        For i As Integer = 0 To changes.Length - 1 Step 2
            fields(changes(i)) = changes(i + 1)
        Next
        Return Open(id, String.Join("&", From field In fields Where field.Value IsNot Nothing Select field.Key & "=" & WebUtility.UrlEncode(field.Value)))
    End Function

    ' What a browser posts from the page: text and hidden inputs, checked check boxes, selects and text areas.
    Public Shared Function Form(page As String) As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        ' Attributes are found only in double quotes after a space; disabled inputs are skipped,
        ' and a checked box without a value posts "on" as a browser does, e.g. a checked
        ' AllowExport gives "on".
        For Each input As Match In Regex.Matches(page, "<input [^>]*>")
            Dim type As String = Attribute(input.Value, "type"), name As String = Attribute(input.Value, "name")
            If name IsNot Nothing AndAlso Not input.Value.Contains(" disabled=") AndAlso (type = "text" OrElse type = "hidden" OrElse type = "checkbox" AndAlso input.Value.Contains(" checked=")) Then
                fields(name) = If(Attribute(input.Value, "value"), If(type = "checkbox", "on", ""))
            End If
        Next
        For Each list As Match In Regex.Matches(page, "<select name=""([^""]+)""[\s\S]*?</select>")
            ' The first option marked selected wins; without one, the first option is taken, which
            ' matches what a browser posts for a single select.
            Dim chosen As Match = Regex.Match(list.Value, "<option value=""([^""]*)""[^>]* selected=")
            If Not chosen.Success Then chosen = Regex.Match(list.Value, "<option value=""([^""]*)""")
            If chosen.Success Then fields(list.Groups(1).Value) = WebUtility.HtmlDecode(chosen.Groups(1).Value)
        Next
        ' The optional newline right after the opening tag is dropped as browsers do, and decoding
        ' reverses the RadEditor stub's encoded text, so the stored HTML comes back as it was
        ' posted.
        For Each area As Match In Regex.Matches(page, "<textarea name=""([^""]+)""[^>]*>\r?\n?([\s\S]*?)</textarea>")
            fields(area.Groups(1).Value) = WebUtility.HtmlDecode(area.Groups(2).Value)
        Next
        Return fields
    End Function

    Public Shared Function Options(page As String, name As String) As String()
        ' The name is placed into the pattern as it is, and only a select whose name attribute
        ' comes first is found; an unknown name gives an empty list.
        Dim list As String = Regex.Match(page, "<select name=""" & name & """[\s\S]*?</select>").Value
        Return (From item As Match In Regex.Matches(list, "<option value=""([^""]*)""") Select item.Groups(1).Value).ToArray()
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        ' For the tag <input type="text" value="A &amp; B"> and the name value, this gives "A &
        ' B"; an attribute that is missing gives Nothing.
        Dim found As Match = Regex.Match(tag, " " & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The host is killed and awaited before the temporary root is deleted, so that it no
        ' longer holds files in the folder.
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Root, True)
    End Sub
End Class

' Tests the Customize Fields tab through the site that test.sh starts; the first argument is the
' page's URL. Prints each failure, then "N passed, N failed", and exits 1 when any failed.
Module Tests
    ''' <summary>
    ''' Control IDs for the standard rows are built from these names in this order, and OpenTab
    ''' requires the page to render them in the same order.
    ''' </summary>
    Private pageUrl As String
    Private ReadOnly standardFields As String() = {"Title", "UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}

    ''' <summary>
    ''' Runs each test in turn. Any exception counts as a failure, printed with the test's method
    ''' name, and the exit code is 0 only when none failed. With no argument, args(0) throws before
    ''' any test runs.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        pageUrl = args(0)
        Dim passed, failed As Integer
        For Each test As Action In New Action() {AddressOf OpenTab, AddressOf PostTabBack}
            Try
                test()
                passed += 1
            Catch ex As Exception
                failed += 1
                Console.WriteLine(test.Method.Name & ": " & ex.Message)
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    Private Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Private Function Tag(ByVal html As String, ByVal id As String) As String
        ' The id is put into the pattern unescaped. The result is the whole opening tag of the
        ' first element whose id matches.
        Dim found As Match = Regex.Match(html, "<[^>]*id=""" & id & """[^>]*>")
        Check(found.Success, "no control " & id)
        Return found.Value
    End Function

    Private Function HiddenValue(ByVal html As String, ByVal name As String) As String
        ' Reads the value attribute of the tag found by id, not by name, and HTML-decodes it. A
        ' tag without a value attribute gives "".
        Return WebUtility.HtmlDecode(Regex.Match(Tag(html, name), "value=""([^""]*)""").Groups(1).Value)
    End Function

    ' Job 1: the tab opens with every control, standard rows before Image18 and the custom rows.
    Sub OpenTab()
        Dim html As String = New WebClient().DownloadString(pageUrl)
        Dim ids As New List(Of String) From {"HintImage"}
        For Each field As String In standardFields
            ids.AddRange({field & "CheckBox", field & "RequiredCheckBox", field & "HideColumnCheckBox"})
        Next
        ids.Add("Image18")
        For n As Integer = 1 To 10
            ids.AddRange({"GenericField" & n & "CheckBox", "GenericField" & n & "Label", "GenericField" & n & "Textbox",
                          "GenericField" & n & "RequiredCheckBox", "GenericField" & n & "EncryptCheckBox", "GenericField" & n & "HideColumnCheckBox",
                          "GenField" & n & "FieldType", "PasswordField" & n & "Settings", "SelectField" & n & "Settings", "RadioField" & n & "Settings"})
        Next
        ' Starting at -1 lets a tag sit at position 0. Each of the 129 tags (1 hint, 27 standard,
        ' Image18, 100 custom) must start strictly after the previous one.
        Dim last As Integer = -1
        For Each id As String In ids
            Dim at As Integer = html.IndexOf(Tag(html, id))
            Check(at > last, id & " out of order")
            last = at
        Next
        ' The lazy match stops at the first closing select, so only GenField10's options are
        ' counted. If no such select exists, the match is "" and the check fails.
        Dim combo As String = Regex.Match(html, "<select name=""GenField10FieldType"".*?</select>", RegexOptions.Singleline).Value
        Check(Regex.Matches(combo, "<option").Count = 4 AndAlso combo.Contains(">Password<") AndAlso combo.Contains(">Select<") AndAlso combo.Contains(">Radio<"), "field types missing")
    End Sub

    ' Job 2: ticked boxes, a typed name and a chosen type come back as entered; an empty name stays empty.
    Sub PostTabBack()
        Dim client As New WebClient()
        Dim html As String = client.DownloadString(pageUrl)
        ' Posting back the view state and event validation lets ASP.NET accept the postback.
        ' UserNameCheckBox is left out, as a browser omits unticked boxes, so it must come back
        ' unticked.
        Dim form As New Specialized.NameValueCollection From {
            {"__VIEWSTATE", HiddenValue(html, "__VIEWSTATE")}, {"__EVENTVALIDATION", HiddenValue(html, "__EVENTVALIDATION")},
            {"TitleCheckBox", "on"}, {"GenericField2CheckBox", "on"}, {"GenericField2Textbox", "Account PIN"},
            {"GenericField1Textbox", ""}, {"GenField2FieldType", "Password"}}
        html = Text.Encoding.UTF8.GetString(client.UploadValues(pageUrl, form))
        Check(Tag(html, "TitleCheckBox").Contains("checked"), "TitleCheckBox not ticked")
        Check(Tag(html, "GenericField2CheckBox").Contains("checked"), "GenericField2CheckBox not ticked")
        Check(Not Tag(html, "UserNameCheckBox").Contains("checked"), "UserNameCheckBox ticked")
        Check(HiddenValue(html, "GenericField2Textbox") = "Account PIN", "field name lost")
        ' This also passes if the textbox renders no value attribute at all.
        Check(HiddenValue(html, "GenericField1Textbox") = "", "empty field name not empty")
        Dim combo As String = Regex.Match(html, "<select name=""GenField2FieldType"".*?</select>", RegexOptions.Singleline).Value
        ' The option's attributes must appear in exactly this order for the match.
        Check(combo.Contains("<option selected=""selected"" value=""Password"">"), "field type not chosen")
    End Sub
End Module

' Reads the template edit page from the started site (SITE_URL, default http://127.0.0.1:8080).
Public Class EditPageTests

    ''' <summary>
    ''' If SITE_URL is unset, GetEnvironmentVariable returns Nothing and the local address is used;
    ''' the edit page path is always appended.
    ''' </summary>
    Private Shared ReadOnly PageUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080") & "/passwords/templates/edit.aspx"

    ''' <summary>
    ''' Order matters: row 1 + i of the view is checked against StandardFields(i), so these nine
    ''' names must follow the rows top to bottom.
    ''' </summary>
    Private Shared ReadOnly StandardFields As String() = {"Title", "UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}

    Private Shared Function Ids(html As String) As String()
        ' Ids are returned in document order, so Assert.Equal on them also checks their order; ids
        ' with characters outside \w are not matched.
        Return Regex.Matches(html, "id=""(\w+)""").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Async Function ShowsTheCustomizeFieldsView() As Task
        Using client As New HttpClient()
            Dim response = Await client.GetAsync(PageUrl)
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Dim html = Await response.Content.ReadAsStringAsync()

            ' Singleline lets .* cross newlines, and the greedy capture runs to the page's last
            ' </table>.
            Dim view = Regex.Match(html, "<form .*id=""form1"">.*<div id=""CustomizeFieldsPage"">\s*<table>(.*)</table>", RegexOptions.Singleline)
            Assert.True(view.Success)
            ' The lazy match ends each row at its first </tr>, so a nested table row would split a
            ' row.
            Dim rows = Regex.Matches(view.Groups(1).Value, "<tr>(.*?)</tr>", RegexOptions.Singleline).Select(Function(m) m.Groups(1).Value).ToArray()
            ' One header, nine standard rows, a second header and ten generic rows make 21 rows.
            Assert.Equal(1 + 9 + 1 + 10, rows.Length)

            Assert.StartsWith("<th>Field</th><th>Show</th><th>Required</th><th>Hide Column", rows(0))
            Assert.Equal({"HintImage"}, Ids(rows(0)))
            For i = 0 To 8
                Dim name = StandardFields(i)
                Assert.Equal({name & "CheckBox", name & "RequiredCheckBox", name & "HideColumnCheckBox"}, Ids(rows(1 + i)))
            Next

            ' The second header is compared whole, down to the empty src of its image.
            Assert.Equal("<th>Show</th><th>Field</th><th>Name</th><th>Required</th><th>Encrypt</th><th>Hide Column<img id=""Image18"" src="""" /></th><th>Type</th><th>Settings</th>", rows(10))
            For n = 1 To 10
                ' With n from 1, generic rows sit at indexes 11 to 20.
                Dim row = rows(10 + n)
                Assert.Equal({$"GenericField{n}CheckBox", $"GenericField{n}Label", $"GenericField{n}Textbox", $"GenericField{n}RequiredCheckBox",
                              $"GenericField{n}EncryptCheckBox", $"GenericField{n}HideColumnCheckBox", $"GenField{n}FieldType",
                              $"PasswordField{n}Settings", $"GenField{n}PasswordStrengthPolicy", $"GenField{n}PasswordGenerator",
                              $"SelectField{n}Settings", $"SelectField{n}Values", $"RadioField{n}Settings", $"RadioField{n}Values"}, Ids(row))
                Assert.Contains($">Generic Field {n}</span>", row)
                ' The stub combo writes name before MyBase adds id, which is the attribute order
                ' this pattern expects.
                Dim types = Regex.Match(row, $"<select name=""GenField{n}FieldType"" id=""GenField{n}FieldType"">(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
                Assert.Equal({"Text", "Password", "Select List", "Radio Buttons"}, Regex.Matches(types, "<option value=""[^""]*"">([^<]*)</option>").Select(Function(m) m.Groups(1).Value))
                ' \s* permits only whitespace inside these selects, so both combos must render
                ' with no items.
                Assert.Matches($"<div id=""PasswordField{n}Settings""><select name=""GenField{n}PasswordStrengthPolicy"" [^>]*>\s*</select><select name=""GenField{n}PasswordGenerator"" [^>]*>\s*</select></div>", row)
                Assert.Matches($"<div id=""SelectField{n}Settings""><input type=""text"" name=""SelectField{n}Values"" [^>]*/></div>", row)
                Assert.Matches($"<div id=""RadioField{n}Settings""><input type=""text"" name=""RadioField{n}Values"" [^>]*/></div>", row)
            Next
        End Using
    End Function

    <Fact>
    Public Async Function KeepsThePostedFieldType() As Task
        Using client As New HttpClient()
            Dim html = Await client.GetStringAsync(PageUrl)
            ' Hidden fields are sent back so the page accepts the postback; values are decoded
            ' because FormUrlEncodedContent encodes them again, and ToDictionary throws on a
            ' repeated name.
            Dim form = Regex.Matches(html, "<input type=""hidden"" name=""(\w+)"" id=""\w+"" value=""([^""]*)""").ToDictionary(Function(m) m.Groups(1).Value, Function(m) WebUtility.HtmlDecode(m.Groups(2).Value))
            form("GenericField1Textbox") = "PIN"
            ' The stub's LoadPostData marks only the item whose Value equals this posted value as
            ' selected and clears the rest.
            form("GenField1FieldType") = "Password"
            Dim response = Await client.PostAsync(PageUrl, New FormUrlEncodedContent(form))
            html = Await response.Content.ReadAsStringAsync()
            Assert.Contains("value=""PIN"" name=""GenericField1Textbox""", html)
            Dim types = Regex.Match(html, "<select name=""GenField1FieldType"" id=""GenField1FieldType"">(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
            ' Exactly one option may carry selected, and its value must be Password.
            Assert.Equal({"Password"}, Regex.Matches(types, "<option value=""([^""]*)"" selected=""selected"">").Select(Function(m) m.Groups(1).Value))
        End Using
    End Function

End Class

' Save, through the page as a browser posts it, checked in the site's database.
Public Class SaveTests
    ''' <summary>
    ''' Four levels up from the test output is the repository root, so the tests read the same
    ''' SQLite file the site writes to.
    ''' </summary>
    Private Shared ReadOnly DatabasePath As String =
        Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "src", "App_Data", "Documents.db")

    <Fact>
    Public Async Function SaveStoresTheDocumentAndClosesTheDialog() As Task
        ' The GUID makes the content unique for each run, so the byte comparison can only match
        ' the row that this run inserted.
        Dim bytes = Encoding.UTF8.GetBytes("Quarterly figures " & Guid.NewGuid().ToString())
        Dim before = CountRows()

        Dim html = Await PostSave("Quarterly report", "Figures for the quarter", bytes)

        ' This reads the highest DocumentID as the new row, which holds only while nothing else
        ' writes to the table during the test.
        Assert.Equal(before + 1, CountRows())
        Using connection = Open(), command = connection.CreateCommand()
            command.CommandText = "SELECT FileName, Description, FileData FROM Documents ORDER BY DocumentID DESC LIMIT 1"
            Using reader = command.ExecuteReader()
                Assert.True(reader.Read())
                Assert.Equal("Quarterly report", reader.GetString(0))
                Assert.Equal("Figures for the quarter", reader.GetString(1))
                Assert.Equal(bytes, CType(reader("FileData"), Byte()))
            End Using
        End Using
        ' Registered startup script is written inside a CDATA block, so matching the close call
        ' there shows the save reached its end.
        Assert.Matches("CDATA\[\s*Cancel_Clicked\(\);", html)
    End Function

    <Fact>
    Public Async Function SaveWithoutAFileOrAFileNameStoresNothing() As Task
        Dim before = CountRows()

        ' Each post breaks one check: the first has no file, the second has an empty name.
        Dim noFile = Await PostSave("Quarterly report", "Figures for the quarter", Nothing)
        Dim noName = Await PostSave("", "Figures for the quarter", Encoding.UTF8.GetBytes("figures"))

        Assert.Equal(before, CountRows())
        Assert.Contains("alert('Please choose a document to upload.');", noFile)
        Assert.Contains("alert('Please enter a File Name.');", noName)
        ' Neither failed post may register the close script.
        Assert.DoesNotMatch("CDATA\[\s*Cancel_Clicked\(\);", noFile & noName)
    End Function

    ' Opens the page, then posts its form back with Save, as a browser does.
    Private Shared Async Function PostSave(documentName As String, description As String, file As Byte()) As Task(Of String)
        Using client As New HttpClient(), form As New MultipartFormDataContent()
            ' The page is fetched first so that its hidden fields, such as the view state, go back
            ' with the post; the page needs them to treat the request as a postback.
            Dim page = Await client.GetStringAsync(PageTests.PageUrl)
            For Each hidden As Match In Regex.Matches(page, "<input type=""hidden"" name=""([^""]*)"" id=""[^""]*"" value=""([^""]*)""")
                ' Setting __EVENTTARGET to SaveButton makes the page raise SaveButton's click, as
                ' the link's postback script would.
                Dim value = If(hidden.Groups(1).Value = "__EVENTTARGET", "SaveButton", WebUtility.HtmlDecode(hidden.Groups(2).Value))
                form.Add(New StringContent(value), hidden.Groups(1).Value)
            Next
            form.Add(New StringContent(documentName), "DocumentName")
            form.Add(New StringContent(description), "Description")
            ' With no file chosen, a browser sends the file input with an empty name and no content.
            Dim upload As New ByteArrayContent(If(file, Array.Empty(Of Byte)()))
            ' Both values are given already quoted. An empty file name makes UploadedFiles return
            ' no file, which is the case the no-file test relies on.
            upload.Headers.ContentDisposition = New ContentDispositionHeaderValue("form-data") With {
                .Name = """AsyncUpload1""", .FileName = If(file Is Nothing, """""", """report.txt""")}
            form.Add(upload)
            Dim response = Await client.PostAsync(PageTests.PageUrl, form)
            ' A server error fails the test here rather than being read as page HTML.
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Return Await response.Content.ReadAsStringAsync()
        End Using
    End Function

    ''' <summary>
    ''' The caller disposes the returned connection.
    ''' </summary>
    Private Shared Function Open() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & DatabasePath)
        connection.Open()
        Return connection
    End Function

    Private Shared Function CountRows() As Long
        Using connection = Open(), command = connection.CreateCommand()
            command.CommandText = "SELECT COUNT(*) FROM Documents"
            ' SQLite returns COUNT(*) as a 64-bit integer, which CLng passes through as Long.
            Return CLng(command.ExecuteScalar())
        End Using
    End Function
End Class

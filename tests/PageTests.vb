' Run against the site started by ./test.sh.
Public Class PageTests
    ''' <summary>
    ''' This is the page served by the site that ./test.sh starts; SaveTests uses the same URL to
    ''' fetch the page and post it back.
    ''' </summary>
    Public Const PageUrl As String = "http://127.0.0.1:8080/hosts/documents/adddocument.aspx"

    <Fact>
    Public Async Function OpensWithItsFormAndClientScripts() As Task
        Using client As New HttpClient()
            Dim html = Await client.GetStringAsync(PageUrl)
            Assert.Contains("Add New Document", html)
            Assert.Contains("name=""DocumentName""", html)
            Assert.Contains("name=""Description""", html)
            ' This expects type before name, in the order the upload control writes its
            ' attributes.
            Assert.Contains("type=""file"" name=""AsyncUpload1""", html)
            ' This confirms that choosing a file calls the page's onFileSelected function only
            ' when a file name could be read.
            Assert.Contains("if (name) onFileSelected(this, ", html)
            Assert.Contains("id=""SaveButton""", html)
            Assert.Contains("onclick=""Cancel_Clicked();""", html)
            Assert.Contains("function Cancel_Clicked()", html)
            Assert.Contains("function onFileSelected(sender, args)", html)
        End Using
    End Function
End Class

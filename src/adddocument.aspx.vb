' Code-behind of ~/hosts/documents/adddocument.aspx, the "Add New Document" dialog.
Partial Public Class hosts_documents_adddocument
    Inherits Page

    Protected Head1 As HtmlHead
    Protected litHead As Literal
    Protected RadCodeBlock1 As RadCodeBlock
    Protected form1 As HtmlForm
    Protected RadScriptManager1 As RadScriptManager
    Protected RadAjaxManager1 As RadAjaxManager
    Protected RadScriptBlock1 As RadScriptBlock
    Protected MainPanel As RadAjaxPanel
    Protected Image2 As Image
    Protected RadCodeBlock3 As RadCodeBlock
    Protected MyFieldSet As HtmlGenericControl
    Protected FileNameDIV As HtmlGenericControl
    Protected Label1 As Label
    Protected DocumentName As TextBox
    Protected Label7 As Label
    Protected Description As TextBox
    Protected AttachmentDiv As HtmlGenericControl
    Protected Label3 As Label
    Protected AsyncUpload1 As RadAsyncUpload
    ''' <summary>
    ''' WithEvents is what lets the Handles clause on SaveButton_Click attach the click handler;
    ''' without it that clause does not compile.
    ''' </summary>
    Protected WithEvents SaveButton As LinkButton
    Protected CancelButton As LinkButton
    Protected SaveChangesButton As LinkButton
    Protected HiddenDocumentName As TextBox
    Protected HiddenDescription As TextBox

    ' Stores the chosen document with its File Name and Description, then closes the dialog.
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' The file is checked before the name, and each failed check returns before any database
        ' work, so a post shows at most one message and inserts nothing.
        If AsyncUpload1.UploadedFiles.Count = 0 Then
            ShowMessage("Please choose a document to upload.")
            Return
        End If
        ' Trim makes a name of only spaces count as empty, but the untrimmed text is what gets
        ' stored.
        If DocumentName.Text.Trim() = "" Then
            ShowMessage("Please enter a File Name.")
            Return
        End If

        ' Only the first uploaded file is read, and all of it is buffered in memory before being
        ' passed on as one byte array.
        Dim data As New MemoryStream()
        AsyncUpload1.UploadedFiles(0).InputStream.CopyTo(data)
        ' The "Documents" entry supplies both the connection string and the provider name, and
        ' DbProviderFactories builds the matching connection from that name.
        Dim settings = ConfigurationManager.ConnectionStrings("Documents")
        Using connection = DbProviderFactories.GetFactory(settings.ProviderName).CreateConnection()
            connection.ConnectionString = settings.ConnectionString
            connection.Open()
            Using command = connection.CreateCommand()
                ' The three values go in as parameters rather than being joined into the SQL text.
                command.CommandText = "INSERT INTO Documents (FileName, Description, FileData) VALUES (@FileName, @Description, @FileData)"
                AddParameter(command, "@FileName", DocumentName.Text)
                AddParameter(command, "@Description", Description.Text)
                AddParameter(command, "@FileData", data.ToArray())
                command.ExecuteNonQuery()
            End Using
        End Using
        ' This is registered only after the insert returns. It runs the same client function as
        ' the Cancel button, so a successful save closes the dialog the way Cancel does.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "close", "Cancel_Clicked();", True)
    End Sub

    ''' <summary>
    ''' CreateParameter makes a parameter of the command's own provider, and no DbType is set, so
    ''' the provider works the type out from the value: a String for the name and description, a
    ''' Byte array for the data.
    ''' </summary>
    Private Shared Sub AddParameter(command As DbCommand, name As String, value As Object)
        Dim parameter = command.CreateParameter()
        parameter.ParameterName = name
        parameter.Value = value
        command.Parameters.Add(parameter)
    End Sub

    ''' <summary>
    ''' The text is placed inside single quotes in the script. With the fixed key "message", only
    ''' one alert is registered per request.
    ''' </summary>
    Private Sub ShowMessage(text As String)
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "alert('" & text & "');", True)
    End Sub
End Class

' Stand-in for Telerik's RadAsyncUpload, which no registry serves: a plain file input
' whose file is posted with the form. It calls the page's OnClientFileSelected function
' when a file is chosen, with the event argument member that the page reads, and hands
' the posted file to the page on the postback.

Public Class RadAsyncUpload
    Inherits WebControl

    Public Property Skin As String
    Public Property OnClientFileSelected As String
    Public Property OnClientFileUploaded As String
    Public Property OnClientFileUploadFailed As String
    Public Property OnClientValidationFailed As String
    Public Property MaxFileInputsCount As Integer
    Public Property TemporaryFileExpiration As TimeSpan

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Input)
    End Sub

    ''' <summary>The file posted with the form, when one was chosen.</summary>
    Public ReadOnly Property UploadedFiles As IList(Of HttpPostedFile)
        Get
            Dim files As New List(Of HttpPostedFile)
            Dim posted = Page.Request.Files(UniqueID)
            If posted IsNot Nothing AndAlso posted.FileName <> "" Then files.Add(posted)
            Return files
        End Get
    End Property

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        Page.Form.Enctype = "multipart/form-data"
    End Sub

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        If OnClientFileSelected <> "" Then
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange,
                "var name = this.value.split(/[\\/]/).pop(); if (name) " & OnClientFileSelected &
                "(this, { get_fileName: function () { return name; } });")
        End If
    End Sub
End Class

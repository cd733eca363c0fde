' Stand-in for Telerik's RadAsyncUpload, which no registry serves: a plain file input
' whose file is posted with the form. It calls the page's OnClientFileSelected function
' when a file is chosen, with the event argument member that the page reads.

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

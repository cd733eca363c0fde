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
    Protected WithEvents SaveButton As LinkButton
    Protected CancelButton As LinkButton
    Protected SaveChangesButton As LinkButton
    Protected HiddenDocumentName As TextBox
    Protected HiddenDescription As TextBox
End Class

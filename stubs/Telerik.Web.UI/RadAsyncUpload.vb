' Stand-in for Telerik UI for ASP.NET AJAX's asynchronous upload: a file input that takes only
' AllowedFileExtensions. The browser refuses another type through OnClientFileUploadFailed; an allowed
' file goes with the page's next post, and the server puts it into TargetFolder.
Imports System.IO
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class AsyncUploadStrings
        Public Property [Select] As String
    End Class

    Public Class RadAsyncUpload
        Inherits WebControl

        Public Property Skin As String
        Public Property OnClientFileUploadFailed As String
        Public Property OnClientFileSelected As String
        Public Property OnClientFileUploaded As String
        Public Property OnClientFileUploadRemoved As String
        ''' <summary>
        ''' MaxFileInputsCount and TemporaryFileExpiration are kept but not used here. This stub
        ''' renders one file input and saves straight into TargetFolder, unlike Telerik's upload,
        ''' which limits inputs by MaxFileInputsCount and holds uploads in a temporary folder until
        ''' they expire.
        ''' </summary>
        Public Property MaxFileInputsCount As Integer
        Public Property AllowedFileExtensions As String() = {}
        Public Property TemporaryFileExpiration As TimeSpan
        Public Property TargetFolder As String
        Public ReadOnly Property Localization As New AsyncUploadStrings()

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim file = Page.Request.Files(UniqueID)
            If file Is Nothing OrElse file.ContentLength = 0 Then Return
            Dim name = Path.GetFileName(file.FileName)
            If Array.IndexOf(AllowedFileExtensions, Path.GetExtension(name).ToLowerInvariant()) >= 0 Then
                file.SaveAs(Path.Combine(Page.Server.MapPath(TargetFolder), name))
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.Form.Enctype = "multipart/form-data"
            StandInScript.Register(Me)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim options = New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(New With {
                .allowed = AllowedFileExtensions, .selected = OnClientFileSelected,
                .uploaded = OnClientFileUploaded, .failed = OnClientFileUploadFailed})
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("accept", String.Join(",", AllowedFileExtensions))
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange, "StandIn_fileChosen(this, " & options & ");")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Localization.Select)
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "this.previousSibling.click();")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace

' Stand-in for Telerik UI for ASP.NET AJAX's image gallery: the images in ImagesFolderPath, one shown large
' and all as thumbnails to move to; moving raises the client OnNavigating with the new image's index.
Imports System.IO
Imports System.Linq
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Enum RenderMode
        Lightweight
    End Enum

    Public Enum ImageGalleryDisplayAreaMode
        None = 0
    End Enum

    Public Class ImageGalleryImageAreaSettings
        Public Property Height As Unit
        ''' <summary>
        ''' Height is applied below, but ShowNextPrevImageButtons is not: this stub renders no
        ''' previous and next buttons, unlike Telerik's gallery, which shows them when the property
        ''' is true.
        ''' </summary>
        Public Property ShowNextPrevImageButtons As Boolean
    End Class

    Public Class ImageGalleryClientEvents
        Public Property OnNavigating As String
    End Class

    Public Class ImageGalleryClientSettings
        Public ReadOnly Property ClientEvents As New ImageGalleryClientEvents()
    End Class

    Public Class ImageGalleryItem
        Public Property ImageUrl As String
    End Class

    Public Class RadImageGallery
        Inherits WebControl

        Private images As List(Of ImageGalleryItem)

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        ''' <summary>
        ''' RenderMode and DisplayAreaMode are stored but never read, unlike Telerik's gallery,
        ''' which chooses its rendering and display area from them.
        ''' </summary>
        Public Property RenderMode As RenderMode
        Public Property DisplayAreaMode As ImageGalleryDisplayAreaMode
        Public Property ImagesFolderPath As String
        Public ReadOnly Property ImageAreaSettings As New ImageGalleryImageAreaSettings()
        Public ReadOnly Property ClientSettings As New ImageGalleryClientSettings()

        ' The images of ImagesFolderPath in the order of their file names.
        Public ReadOnly Property Items As List(Of ImageGalleryItem)
            Get
                If images Is Nothing Then
                    images = Directory.GetFiles(Page.Server.MapPath(ImagesFolderPath)).
                        Select(Function(file) Path.GetFileName(file)).OrderBy(Function(name) name, StringComparer.Ordinal).
                        Select(Function(name) New ImageGalleryItem With {.ImageUrl = ImagesFolderPath & "/" & name}).ToList()
                End If
                Return images
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            StandInScript.Create(Me, "RadImageGallery", New With {
                .imageUrls = Items.Select(Function(item) ResolveUrl(item.ImageUrl)),
                .navigating = ClientSettings.ClientEvents.OnNavigating})
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadImageGallery")
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, ImageAreaSettings.Height.ToString())
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rigActiveImage")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            writer.AddAttribute(HtmlTextWriterAttribute.Src, If(Items.Count > 0, ResolveUrl(Items(0).ImageUrl), ""))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
            writer.RenderEndTag()
            For index = 0 To Items.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(Items(index).ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, Path.GetFileName(Items(index).ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("$find('{0}').navigateTo({1});", ClientID, index))
                writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "60px")
                writer.AddStyleAttribute(HtmlTextWriterStyle.Cursor, "pointer")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            Next
        End Sub
    End Class
End Namespace

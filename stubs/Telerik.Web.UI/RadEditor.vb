' Stand-in for Telerik UI for ASP.NET AJAX's editor: an HTML text area. What it holds is posted URI-encoded
' in a hidden field, so that ASP.NET's request validation does not refuse the markup, and decoded into
' Content on the server.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Enum EditorToolbarMode
        Floating = 1
    End Enum

    <Flags>
    Public Enum EditModes
        Design = 1
        Preview = 4
    End Enum

    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    Public Enum EditorFilters
        None = 0
    End Enum

    Public Class EditorToolGroup
    End Class

    Public Class EditorToolGroupCollection
        Inherits Collection(Of EditorToolGroup)
    End Class

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits Collection(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Skin As String
        Public Property EnableResize As Boolean
        Public Property NewLineBr As Boolean
        ''' <summary>
        ''' ToolsFile, Tools, ToolbarMode, EditModes, CssFiles and ContentFilters are stored but not
        ''' applied: this stub renders a bare text area, unlike Telerik's editor, which builds its
        ''' toolbar, edit modes and content styles from them.
        ''' </summary>
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property Tools As New EditorToolGroupCollection()
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()
        Public Property Content As String = ""

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%")
            writer.AddAttribute("oninput", "this.nextSibling.value = encodeURIComponent(this.value);")
            writer.RenderBeginTag(HtmlTextWriterTag.Textarea)
            writer.WriteEncodedText(Content)
            writer.RenderEndTag()
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Uri.EscapeDataString(Content))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = Uri.UnescapeDataString(postCollection(postDataKey))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class
End Namespace

' Stand-in for Telerik UI for ASP.NET AJAX's combo box: a plain select. AutoPostBack posts the form when
' the choice changes, and the post raises SelectedIndexChanged.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        ''' <summary>
        ''' Skin, DropDownWidth, DropDownCssClass and MaxHeight are stored but never applied here,
        ''' unlike Telerik's combo box, which styles and sizes its drop-down with them.
        ''' </summary>
        Public Property Skin As String
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property MaxHeight As Unit
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public ReadOnly Property Items As New RadComboBoxItemCollection()

        Public Event SelectedIndexChanged As EventHandler

        ' Kept in view state: a disabled select posts nothing, and its choice must still survive the post.
        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedIndex < Items.Count, Items(SelectedIndex).Value, "")
            End Get
            Set(value As String)
                For index = 0 To Items.Count - 1
                    If Items(index).Value = value Then SelectedIndex = index
                Next
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then
                Dim options As New PostBackOptions(Me) With {.PerformValidation = CausesValidation}
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(options, False))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For index = 0 To Items.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Value, Items(index).Value)
                If index = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(Items(index).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim previous = SelectedIndex
            SelectedValue = postCollection(postDataKey)
            Return SelectedIndex <> previous
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

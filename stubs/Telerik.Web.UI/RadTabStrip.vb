' Stand-in for Telerik UI for ASP.NET AJAX's tab strip and multi-page: links that show one page view of
' the multi-page at a time; the chosen tab is posted with the form, so it stays chosen across posts.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackDataHandler

        Private multiPage As RadMultiPage

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        ''' <summary>
        ''' Orientation and Skin are stored but never read: the tabs render as plain links styled by
        ''' this stub's own rule, unlike Telerik's strip, which lays out skinned tabs by
        ''' Orientation.
        ''' </summary>
        Public Property Orientation As TabStripOrientation
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        Public ReadOnly Property Tabs As New RadTabCollection()

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            multiPage = DirectCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            multiPage.SelectedIndex = SelectedIndex
            StandInScript.Register(Me)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.Write("<style type=""text/css"">.rtsLink { margin-right: 16px; } .rtsSelected { font-weight: bold; }</style>")
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            For index = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(index = SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("return StandIn_selectTab(this, {0}, '{1}');", index, multiPage.ClientID))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedIndex = Integer.Parse(postCollection(postDataKey))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim index = 0
            For Each child As Control In Controls
                Dim view = TryCast(child, RadPageView)
                If view IsNot Nothing Then
                    view.Selected = index = SelectedIndex
                    index += 1
                End If
                child.RenderControl(writer)
            Next
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Friend Selected As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmpView")
            If Not Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class
End Namespace

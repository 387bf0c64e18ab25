' Stand-in for Telerik UI for ASP.NET AJAX's button: a plain button whose click calls the page's
' OnClientClicked function.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadButton
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Public Property Skin As String
        Public Property Text As String
        Public Property OnClientClicked As String
        Public Property CausesValidation As Boolean

        ''' <summary>
        ''' This renders a client-only button, whereas Telerik's RadButton posts back by default.
        ''' </summary>
        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("StandIn_raise('{0}', this, {{}});", OnClientClicked))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            StandInScript.Register(Me)
        End Sub
    End Class
End Namespace

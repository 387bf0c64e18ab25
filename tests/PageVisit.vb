Imports System.IO
Imports System.Net.Http
Imports AngleSharp.Dom
Imports AngleSharp.Html.Dom
Imports AngleSharp.Html.Parser

' One user's visit to the running System Settings page (site.sh test serves it at SITE_URL from SITE_ROOT):
' it keeps the session cookie and the page last returned, and posts the page's form as the browser does,
' with what the stand-in controls' client side would set.
Public Class PageVisit
    Public Shared ReadOnly Url As String = Environment.GetEnvironmentVariable("SITE_URL")
    Public Shared ReadOnly Root As String = Environment.GetEnvironmentVariable("SITE_ROOT")
    Public Shared ReadOnly SettingsFile As String = Path.Combine(Root, "App_Data", "SystemSettings.xml")

    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})

    Public Property Response As HttpResponseMessage
    Public Property Page As IHtmlDocument

    Public Shared Async Function OpenAsync() As Task(Of PageVisit)
        Dim visit As New PageVisit()
        Await visit.ReadAsync(visit.client.GetAsync(Url))
        Return visit
    End Function

    Public Function Input(id As String) As IHtmlInputElement
        Return DirectCast(Page.GetElementById(id), IHtmlInputElement)
    End Function

    Public Function Choice(id As String) As IHtmlSelectElement
        Return DirectCast(Page.GetElementById(id), IHtmlSelectElement)
    End Function

    ' A stand-in editor posts its HTML URI-encoded in its hidden field, and shows it in its text area.
    Public Property EditorHtml(id As String) As String
        Get
            Return Page.QuerySelector("#" & id & " textarea").TextContent
        End Get
        Set(value As String)
            Page.QuerySelector(Of IHtmlInputElement)("#" & id & " input").Value = Uri.EscapeDataString(value)
        End Set
    End Property

    ' What __doPostBack(eventTarget, eventArgument) posts, with a file in the upload control if one is given.
    Public Function PostAsync(eventTarget As String, Optional eventArgument As String = "", Optional fileName As String = Nothing, Optional fileContent As Byte() = Nothing) As Task
        Input("__EVENTTARGET").Value = eventTarget
        Input("__EVENTARGUMENT").Value = eventArgument
        Dim form = FormContent()
        If fileName IsNot Nothing Then form.Add(New ByteArrayContent(fileContent), "AsyncUpload1", fileName)
        Return ReadAsync(client.PostAsync(Url, form))
    End Function

    ' What clicking an image button posts: the form with the click's coordinates.
    Public Function ClickImageAsync(name As String) As Task
        Dim form = FormContent()
        form.Add(New StringContent("1"), name & ".x")
        form.Add(New StringContent("1"), name & ".y")
        Return ReadAsync(client.PostAsync(Url, form))
    End Function

    Private Function FormContent() As MultipartFormDataContent
        Dim form As New MultipartFormDataContent()
        For Each element In Page.Forms(0).Elements.Where(Function(e) e.HasAttribute("name") AndAlso Not e.HasAttribute("disabled"))
            Dim value As String = Nothing
            If TypeOf element Is IHtmlSelectElement Then value = DirectCast(element, IHtmlSelectElement).Value
            Dim input = TryCast(element, IHtmlInputElement)
            If input IsNot Nothing AndAlso ({"hidden", "text"}.Contains(input.Type) OrElse input.IsChecked) Then value = input.Value
            If value IsNot Nothing Then form.Add(New StringContent(value), element.GetAttribute("name"))
        Next
        Return form
    End Function

    Private Async Function ReadAsync(request As Task(Of HttpResponseMessage)) As Task
        Response = Await request
        If Response.IsSuccessStatusCode Then Page = New HtmlParser().ParseDocument(Await Response.Content.ReadAsStringAsync())
    End Function
End Class

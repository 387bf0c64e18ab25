' Builds this ASP.NET page's control tree and then handles requests through the base page.
' FrameworkInitialize runs the base setup, points the page at its string resource, assembles the
' child controls, registers file dependencies and turns on request validation, in that order. The
' control tree adds a leading literal, the head, another literal, the form and the closing
' literal, so the markup renders in that sequence. A separate factory exposes a shared method that
' returns a new page instance.
Option Strict Off
Option Explicit On

Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control293() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closing body and html tags, which are added to the tree last so they follow the form.
        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "</body>" & ControlChars.NewLine & "</html>" & ControlChars.NewLine)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59606, 20, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As admin_passwordresetportal_systemsettings_default_aspx)
        ' View state for this page is always encrypted.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is set before any child control is built.
        Me.InitializeCulture()
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl5 As System.Web.UI.LiteralControl

        ' Children are added through the parser accessor in render order, so changing the order of
        ' these calls changes the order of the output markup.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControlHead1()
        parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = Me.__BuildControl__control7()
        parser.AddParsedSubObject(__ctrl3)

        __ctrl4 = Me.__BuildControlform1()
        parser.AddParsedSubObject(__ctrl4)

        __ctrl5 = Me.__BuildControl__control293()
        parser.AddParsedSubObject(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation, so form, query string and cookie values are checked when
        ' they are read later in the request.
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1026223096
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_default_aspx_82b53f57
    ''' <summary>
    ''' The private constructor leaves the shared method below as the only way to use this factory.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Shared Function Create_ASP_admin_passwordresetportal_systemsettings_default_aspx() As Object
        Return New ASP.admin_passwordresetportal_systemsettings_default_aspx()
    End Function
End Class
End Namespace

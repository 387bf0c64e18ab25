' Stand-in for Telerik UI for ASP.NET AJAX (Telerik.Web.UI), which no package registry here serves.
' Each stand-in control renders plain working HTML; this module hands the page the small client side
' (StandIn.js) that they share and creates, through ASP.NET AJAX's $create, the client objects that the
' page's script finds with $find(ClientID).
Imports System.IO
Imports System.Web.Script.Serialization
Imports System.Web.UI

Namespace Telerik.Web.UI
    Friend Module StandInScript
        Private ReadOnly Definitions As String = New StreamReader(GetType(StandInScript).Assembly.GetManifestResourceStream("StandIn.js")).ReadToEnd()

        Public Sub Register(control As Control)
            ScriptManager.RegisterStartupScript(control.Page, GetType(StandInScript), "StandIn.js", Definitions, True)
        End Sub

        Public Sub Create(control As Control, clientType As String, options As Object)
            Register(control)
            Dim script = String.Format("Sys.Application.add_init(function () {{ $create(Telerik.Web.UI.{0}, null, null, null, $get('{2}'))._options = {1}; }});",
                                       clientType, New JavaScriptSerializer().Serialize(options), control.ClientID)
            ScriptManager.RegisterStartupScript(control, GetType(StandInScript), control.ClientID, script, True)
        End Sub
    End Module
End Namespace

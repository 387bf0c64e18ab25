Option Strict On
Option Explicit On

Imports System.Reflection
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object
    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <DebuggerNonUserCode>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/passwordresetportal/systemsettings/default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/passwordresetportal/systemsettings/default.aspx"
            dependencies(1) = "~/admin/passwordresetportal/systemsettings/default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode>
    Private Function __BuildControl__control2() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228, 68, True})
        Return ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
        Dim helperType As Type = Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    Private Sub __PageInspector_SetTraceData(ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_BeginRenderTracing(parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control3() As HtmlControls.HtmlLink
        Dim link As New HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-8000.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 332, 81, False})
        Return link
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control4() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-8692.min.js""></script>" & vbCrLf &
            "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
            "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 413, 313, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control5() As HtmlControls.HtmlTitle
        Dim title As New HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 726, 15, False})
        Return title
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControllitHead() As WebControls.Literal
        Dim literal As New WebControls.Literal()
        litHead = literal
        literal.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 743, 43, False})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control6() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "    <style type=""text/css"">" & vbCrLf &
            "        .tdStyle" & vbCrLf &
            "        {" & vbCrLf &
            "        " & vbTab & "height: 30px;" & vbCrLf &
            "        " & vbTab & "vertical-align: text-top;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        .style1" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 100%;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style2" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 190px;" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style3" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 10px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style7" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 10px;" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style10" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 405px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style11" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 396px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style12" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 170px;" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style13" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 177px;" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style14" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 437px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style15" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 26px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style17" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 170px;" & vbCrLf &
            "            height: 25px;" & vbCrLf &
            "            vertical-align: top;" & vbCrLf &
            "        }" & vbCrLf &
            "        .wrap {" & vbCrLf &
            "            width: 880px;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .cfgContent {" & vbCrLf &
            "            overflow: hidden;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .clearfix {" & vbCrLf &
            "            content: '';" & vbCrLf &
            "            clear: both;" & vbCrLf &
            "            display: block;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .thumbnailMode {" & vbCrLf &
            "            float: right;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .config {" & vbCrLf &
            "            margin-left: 40px;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .config," & vbCrLf &
            "        .galleries," & vbCrLf &
            "        .contentMode {" & vbCrLf &
            "            float: left;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "        .contentMode {" & vbCrLf &
            "            margin-right: 20px;" & vbCrLf &
            "        }" & vbCrLf &
            " " & vbCrLf &
            "   " & vbCrLf &
            "        .RadImageGallery .rigControlsSet {" & vbCrLf &
            "            display: none !important;" & vbCrLf &
            "        }" & vbCrLf &
            "        " & vbCrLf &
            "        div.RadImageGallery .rigActiveImage img {" & vbCrLf &
            "            padding: 0px !important;   " & vbCrLf &
            "            height: 100% !important;" & vbCrLf &
            "            width: 100% !important" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "         div.RadUpload .ruFakeInput" & vbCrLf &
            "        {" & vbCrLf &
            "            visibility: hidden;" & vbCrLf &
            "            width: 0;" & vbCrLf &
            "            padding: 0;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        div.RadUpload .ruFileInput" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 1; /* leave without the px, otherwise the upload button doesn't work*/" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        .ruBrowse" & vbCrLf &
            "       {" & vbCrLf &
            "           background-position: 0 -46px !important;" & vbCrLf &
            "           width: 120px !important;" & vbCrLf &
            "       }" & vbCrLf &
            "    </style>" & vbCrLf &
            " ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 786, 2576, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim block As New RadCodeBlock()
        RadCodeBlock1 = block
        block.ID = "RadCodeBlock1"
        block.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {block, Nothing, 3362, 2182, False})
        Return block
    End Function

    Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 3418, 268, True})
        Me.WriteUTF8ResourceString(__w, 0, 268, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 3686, 31, False})
        __w.Write(Session("BackgroundImage"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 3717, 42, True})
        __w.Write("';" & vbCrLf & "            var imageGallery = $find('")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 3759, 30, False})
        __w.Write(RadImageGallery1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 3789, 1312, True})
        Me.WriteUTF8ResourceString(__w, 268, 1312, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 5101, 34, False})
        __w.Write(BrandingImageIndex.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 5135, 386, True})
        Me.WriteUTF8ResourceString(__w, 1580, 386, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlHead1() As HtmlControls.HtmlHead
        Dim head As New HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlControls.HtmlLink = __BuildControl__control3()
        Dim scripts As LiteralControl
        Dim title As HtmlControls.HtmlTitle
        Dim headLiteral As WebControls.Literal
        Dim styles As LiteralControl
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        scripts = __BuildControl__control4()
        parser.AddParsedSubObject(scripts)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        styles = __BuildControl__control6()
        parser.AddParsedSubObject(styles)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 296, 5257, False})
        Return head
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control7() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5553, 14, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control8() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5599, 7, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim manager As New RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        manager.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 5606, 119, False})
        Return manager
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control9() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5725, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordstateLogo"
        Return updated
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control12(__ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control13()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control11() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadAjaxManager1"
        __BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control10(__ctrl As AjaxSettingsCollection)
        Dim setting As AjaxSetting = __BuildControl__control11()
        __ctrl.Add(setting)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        CType(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control10(manager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 5731, 409, False})
        Return manager
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control14() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6140, 12, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
        Dim block As New RadScriptBlock()
        RadScriptBlock1 = block
        block.ID = "RadScriptBlock1"
        block.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadScriptBlock1))
        Me.__PageInspector_SetTraceData(New Object() {block, Nothing, 6152, 2136, False})
        Return block
    End Function

    Private Sub __RenderRadScriptBlock1(__w As HtmlTextWriter, parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 6212, 1009, True})
        Me.WriteUTF8ResourceString(__w, 1966, 1009, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 7221, 31, False})
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/passwordresetportal/systemsettings/default.aspx", 7252, 1011, True})
        Me.WriteUTF8ResourceString(__w, 2975, 1011, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control15() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8288, 74, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control16() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
            "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8462, 189, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImage2() As WebControls.Image
        Dim img As New WebControls.Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/black-system-settings-16.png"
        img.ImageAlign = WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 8651, 111, False})
        Return img
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control17() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;System Settings</div>" & vbCrLf &
            "    <div class=""line"" style=""width: 170px;""></div>" & vbCrLf &
            "    To modify the system settings for the Password Reset module, please make changes within the appropriate tabs below, then click on the 'Save' button.<br /><br />" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8762, 263, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control19() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Active Directory Options"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9251, 65, False})
        Return tab
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control20() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "API"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9338, 44, False})
        Return tab
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control21() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Branding"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9404, 49, False})
        Return tab
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control22() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Error Customizations"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9475, 61, False})
        Return tab
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control23() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9558, 54, False})
        Return tab
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control24() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Expiry Reminder Template"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 9634, 74, False})
        Return tab
    End Function

End Class
End Namespace

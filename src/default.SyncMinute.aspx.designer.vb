Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default
    
    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "05"
        _item.Value = "05"
        Me.__PageInspector_SetTraceData(_item, Nothing, 20689, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "10"
        _item.Value = "10"
        Me.__PageInspector_SetTraceData(_item, Nothing, 20791, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "15"
        _item.Value = "15"
        Me.__PageInspector_SetTraceData(_item, Nothing, 20893, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "20"
        _item.Value = "20"
        Me.__PageInspector_SetTraceData(_item, Nothing, 20995, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "25"
        _item.Value = "25"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21097, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "30"
        _item.Value = "30"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21199, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "35"
        _item.Value = "35"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21301, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "40"
        _item.Value = "40"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21403, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "45"
        _item.Value = "45"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21505, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "50"
        _item.Value = "50"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21607, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "55"
        _item.Value = "55"
        Me.__PageInspector_SetTraceData(_item, Nothing, 21709, 48, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control95(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item1 = Me.__BuildControl__control96
        __ctrl.Add(item1)
        
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item2 = Me.__BuildControl__control97
        __ctrl.Add(item2)
        
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item3 = Me.__BuildControl__control98
        __ctrl.Add(item3)
        
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item4 = Me.__BuildControl__control99
        __ctrl.Add(item4)
        
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item5 = Me.__BuildControl__control100
        __ctrl.Add(item5)
        
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item6 = Me.__BuildControl__control101
        __ctrl.Add(item6)
        
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item7 = Me.__BuildControl__control102
        __ctrl.Add(item7)
        
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item8 = Me.__BuildControl__control103
        __ctrl.Add(item8)
        
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item9 = Me.__BuildControl__control104
        __ctrl.Add(item9)
        
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item10 = Me.__BuildControl__control105
        __ctrl.Add(item10)
        
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item11 = Me.__BuildControl__control106
        __ctrl.Add(item11)
        
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem
        
        item12 = Me.__BuildControl__control107
        __ctrl.Add(item12)
    End Sub
    
    '''<summary>
    '''__BuildControlAD_MinuteRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAD_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim _ctrl As Global.Telerik.Web.UI.RadComboBox
        
        _ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.AD_MinuteRadComboBox = _ctrl
        _ctrl.ApplyStyleSheetSkin(Me)
        _ctrl.ID = "AD_MinuteRadComboBox"
        _ctrl.Skin = "Metro"
        _ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        _ctrl.DropDownCssClass = "multipleRowsColumns"
        _ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control95(_ctrl.Items)
        Me.__PageInspector_SetTraceData(_ctrl, Nothing, 20327, 1556, false)
        Return _ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl
        Dim _ctrl As Global.System.Web.UI.LiteralControl
        
        _ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf & "                                                " & _ 
            "</td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                " & _ 
            "                            <tr>" & vbCrLf & "                                                <td style="""& _ 
            "vertical-align: top;"">Or on a schedule every:</td>" & vbCrLf & "                             " & _ 
            "                   <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                " & _ 
            "                                <td style=""vertical-align: top;"">" & vbCrLf & "            " & _ 
            "                                        ")
        Me.__PageInspector_SetTraceData(_ctrl, Nothing, 21883, 564, true)
        Return _ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "Once a day only"
        _item.Value = "0"
        Me.__PageInspector_SetTraceData(_item, Nothing, 22693, 60, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "5 Minutes"
        _item.Value = "5"
        Me.__PageInspector_SetTraceData(_item, Nothing, 22815, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "10 Minutes"
        _item.Value = "10"
        Me.__PageInspector_SetTraceData(_item, Nothing, 22931, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "15 Minutes"
        _item.Value = "15"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23049, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "20 Minutes"
        _item.Value = "20"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23167, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "25 Minutes"
        _item.Value = "25"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23285, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "30 Minutes"
        _item.Value = "30"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23403, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "35 Minutes"
        _item.Value = "35"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23521, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "40 Minutes"
        _item.Value = "40"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23639, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "45 Minutes"
        _item.Value = "45"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23757, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "50 Minutes"
        _item.Value = "50"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23875, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "55 Minutes"
        _item.Value = "55"
        Me.__PageInspector_SetTraceData(_item, Nothing, 23993, 56, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "1 Hour"
        _item.Value = "60"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24111, 52, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "2 Hours"
        _item.Value = "120"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24225, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "3 Hours"
        _item.Value = "180"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24341, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "4 Hours"
        _item.Value = "240"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24457, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "5 Hours"
        _item.Value = "300"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24573, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "6 Hours"
        _item.Value = "360"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24689, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "7 Hours"
        _item.Value = "420"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24805, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "8 Hours"
        _item.Value = "480"
        Me.__PageInspector_SetTraceData(_item, Nothing, 24921, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "9 Hours"
        _item.Value = "540"
        Me.__PageInspector_SetTraceData(_item, Nothing, 25037, 54, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "10 Hours"
        _item.Value = "600"
        Me.__PageInspector_SetTraceData(_item, Nothing, 25153, 55, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "11 Hours"
        _item.Value = "660"
        Me.__PageInspector_SetTraceData(_item, Nothing, 25270, 55, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "12 Hours"
        _item.Value = "720"
        Me.__PageInspector_SetTraceData(_item, Nothing, 25387, 55, false)
        Return _item
    End Function
    
    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim _item As Global.Telerik.Web.UI.RadComboBoxItem
        
        _item = New Global.Telerik.Web.UI.RadComboBoxItem
        _item.ApplyStyleSheetSkin(Me)
        _item.Text = "13 Hours"
        _item.Value = "780"
        Me.__PageInspector_SetTraceData(_item, Nothing, 25504, 55, false)
        Return _item
    End Function
    
End Class
End Namespace

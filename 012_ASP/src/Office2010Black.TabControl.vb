' Themes a tab control in one pass. __BuildControl__control268 sets stylesheet paths, the postfix
' and zero tab spacing, then fills the control's Paddings through __BuildControl__control269 and
' its ContentStyle border through __BuildControl__control270. That helper only casts to
' AppearanceStyleBase and forwards the Border object to __BuildControl__control271. Every helper
' edits the sub-object it is given in place, so none of them returns anything.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl8 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit6 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        ' Padding is written first with 2 px for all sides. PaddingLeft and PaddingRight follow
        ' with 5 px, so top and bottom keep only the 2 px value.
        __ctrl8.Padding = __unit6
        Dim __ctrl24 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit24 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl24.PaddingLeft = __unit24
        Dim __ctrl25 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit25 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl25.PaddingRight = __unit25
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        
        ' FromArgb with three bytes gives an opaque color, and equal channels of 72 make a neutral
        ' dark gray, #484848. Together with Solid style and a 1 px width, this sets a one-pixel
        ' gray border on the content style.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(72, Byte), CType(72, Byte), CType(72, Byte))
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        Dim __ctrl27 As DevExpress.Web.ASPxClasses.BorderWrapper = __ctrl
        Dim __unit27 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl27.BorderWidth = __unit27
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        
        ' The cast to AppearanceStyleBase reaches the Border property declared on that base type.
        ' The Border object passed on belongs to this content style, so the helper's writes land
        ' on it.
        __BuildControl__control271(CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyleBase).Border)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl1.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl2 As DevExpress.Web.ASPxTabControl.ASPxTabControlBase = __ctrl
        __ctrl2.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl3 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl3.CssPostfix = "Office2010Black"
        Dim __ctrl22 As DevExpress.Web.ASPxTabControl.ASPxTabControlBase = __ctrl
        Dim __unit20 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl22.TabSpacing = __unit20
        __BuildControl__control269(__ctrl.Paddings)
        __BuildControl__control270(__ctrl.ContentStyle)
        Return __ctrl
    End Function
End Class
End Namespace

' Sets the Office2010Black sprite and stylesheet paths, the CSS postfix and zero button spacing on
' a spin editor, writing each property through the base type that declares it, and returns the
' same control.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ASPxEdit = __ctrl
        ' The "{0}" in each path is a String.Format-style slot, and this code leaves it unfilled.
        __ctrl0.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl1 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl1.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl2 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl2.CssPostfix = "Office2010Black"
        Dim __ctrl3 As DevExpress.Web.ASPxEditors.ASPxButtonEditBase = __ctrl
        __ctrl3.Spacing = 0
        Return __ctrl
    End Function
End Class
End Namespace

' Holds two independent theme functions, one for a text box and one for a time editor. Both cast
' the incoming control, write the Office2010Black sprite and stylesheet paths and the CSS postfix,
' and return the same object. Only the time editor also gets zero button spacing through
' ASPxButtonEditBase; the text box function does not touch spacing.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ASPxEdit = __ctrl
        __ctrl0.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl1 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl1.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl2 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl2.CssPostfix = "Office2010Black"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        ' If ctrl is not an ASPxTimeEdit, CType throws InvalidCastException before any property is
        ' written, so a failed call leaves the control unchanged.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ASPxEdit = __ctrl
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

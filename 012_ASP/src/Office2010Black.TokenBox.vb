' Themes a token-box editor. __BuildControl__control291 sets stylesheet paths, the postfix and
' zero button spacing through the base types that declare them. It then passes the loading-panel
' style and image to __BuildControl__control292 and __BuildControl__control293, which fill them in
' place. The same control instance is returned.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        
        Dim __ctrl4 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        ' Uses 5 px image spacing, the same value the spell checker and title index use for their
        ' loading panels.
        Dim __unit14 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl4.ImageSpacing = __unit14
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control293(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        ' Loads the image from the theme's Editors folder; the leading "~" makes the path relative
        ' to the application root.
        __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl0.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl1 As DevExpress.Web.ASPxEditors.ASPxEditBase = __ctrl
        __ctrl1.CssPostfix = "Office2010Black"
        Dim __ctrl2 As DevExpress.Web.ASPxEditors.ASPxEdit = __ctrl
        __ctrl2.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl3 As DevExpress.Web.ASPxEditors.ASPxButtonEditBase = __ctrl
        __ctrl3.Spacing = 0
        __BuildControl__control292(__ctrl.LoadingPanelStyle)
        __BuildControl__control293(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
End Class
End Namespace

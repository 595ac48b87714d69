' Applies the Office2010Black appearance to a spell-checker control. __BuildControl__control262
' casts the incoming control, sets its stylesheet paths and CSS postfix, then passes its
' loading-panel style and loading-panel image to the two helper subs, which fill them in place.
' The same control object is returned once every setting is written.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        
        Dim __ctrl4 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        Dim __unit14 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl4.ImageSpacing = __unit14
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/Office2010Black/SpellChecker/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        ' CType raises InvalidCastException if ctrl is not an ASPxSpellChecker, so this function
        ' fits only that control type. The base-typed locals below all point at this same object.
        Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        Dim __ctrl10 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl10.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl11 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl11.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control263(__ctrl.LoadingPanelStyle)
        __BuildControl__control264(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
End Class
End Namespace

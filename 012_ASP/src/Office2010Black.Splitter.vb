' Themes a splitter control. __BuildControl__control266 casts it, sets its CSS postfix and
' stylesheet path, and passes its Images object to __BuildControl__control267, which sets the
' sprite stylesheet through ImagesBase. So the sprite path is stored on the images object, not on
' the splitter itself.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        
        Dim __ctrl9 As DevExpress.Web.ASPxClasses.ImagesBase = __ctrl
        __ctrl9.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __BuildControl__control267(__ctrl.Images)
        Return __ctrl
    End Function
End Class
End Namespace

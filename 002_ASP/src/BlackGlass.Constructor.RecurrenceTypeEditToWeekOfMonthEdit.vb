' Applies the BlackGlass theme's visual settings to DevExpress scheduler, report, tree view and
' chart controls as a partial part of an ASP.NET page theme. Each Function builder casts the
' control it receives to one concrete DevExpress type, sets CSS and sprite paths plus the
' "BlackGlass" postfix, then hands nested objects (validation settings, styles, images, paddings)
' to Sub helpers that set those objects in place. Helpers run only when their parent builder calls
' them, so a chain such as control314 to control315 to control316 fills an error frame from the
' outside in. A separate factory class creates the theme object itself.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Drawing

Namespace ASP
    Partial Public Class BlackGlass
        Inherits Global.System.Web.UI.PageTheme
        ''' <summary>
        ''' CType throws InvalidCastException for any control that is not a RecurrenceTypeEdit, so
        ''' this builder must only be applied to that type. The passed control is returned after its
        ''' settings are changed.
        ''' </summary>
        Private Function __BuildControl__control300(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            ' Spacing is set as a 3-pixel Unit rather than a bare number, so the unit type travels
            ' with the value.
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
            ' The validation settings object is configured by the control301 builder rather than
            ' here.
            Me.__BuildControl__control301(__ctrl.ValidationSettings)
            Return __ctrl
        End Function
        ''' <summary>
        ''' Only the sprite path is set for the document map's tree view images; the CSS path and
        ''' postfix are set on the map itself in control302.
        ''' </summary>
        Private Sub __BuildControl__control303(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        End Sub
        Private Function __BuildControl__control302(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control303(__ctrl.Images)
            Return __ctrl
        End Function
        ''' <summary>
        ''' Unlike the document map and toolbar, the parameters panel gets all three theme values
        ''' directly and has no nested helper calls.
        ''' </summary>
        Private Function __BuildControl__control304(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            Return __ctrl
        End Function
        Private Sub __BuildControl__control306(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        End Sub
        Private Sub __BuildControl__control307(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        End Sub
        ''' <summary>
        ''' The toolbar sets no paths of its own; its theme comes only through the Styles and Images
        ''' helpers, called in that order.
        ''' </summary>
        Private Function __BuildControl__control305(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
            Me.__BuildControl__control306(__ctrl.Styles)
            Me.__BuildControl__control307(__ctrl.Images)
            Return __ctrl
        End Function
        Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' The double CType keeps each value at 48, and the three-argument FromArgb makes an
            ' opaque colour with equal red, green and blue, which is a neutral grey.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer))
        End Sub
        Private Sub __BuildControl__control310(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' The report viewer uses the Editors loading image, while the chart in control312 uses
            ' a Chart folder image.
            __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
        End Sub
        Private Function __BuildControl__control308(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            Me.__BuildControl__control309(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control310(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        Private Sub __BuildControl__control312(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Chart/Loading.gif"
        End Sub
        ''' <summary>
        ''' The chart gets a CSS path and postfix but no sprite path, unlike the report viewer.
        ''' </summary>
        Private Function __BuildControl__control311(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
            __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control312(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        Private Sub __BuildControl__control316(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' Both spacings are 4 pixels: ImageSpacing here and the left error text padding via
        ''' control316.
        ''' </summary>
        Private Sub __BuildControl__control315(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control316(__ctrl.ErrorTextPaddings)
        End Sub
        Private Sub __BuildControl__control314(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            ' The error text is a fixed English string, so it is not localised per request by this
            ' theme.
            __ctrl.ErrorText = "Error has occurred"
            Me.__BuildControl__control315(__ctrl.ErrorFrameStyle)
        End Sub
        Private Sub __BuildControl__control317(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
        End Sub
        ''' <summary>
        ''' The WeekDaysEdit chain control314, control315 and control316 mirrors control319,
        ''' control320 and control321 for WeekOfMonthEdit with identical values. They are separate
        ''' methods, so changing one leaves the other untouched.
        ''' </summary>
        Private Function __BuildControl__control313(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            ' Validation settings are configured before the loading image.
            Me.__BuildControl__control314(__ctrl.ValidationSettings)
            Me.__BuildControl__control317(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        Private Sub __BuildControl__control321(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control320(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control321(__ctrl.ErrorTextPaddings)
        End Sub
        Private Sub __BuildControl__control319(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            __ctrl.ErrorText = "Error has occurred"
            Me.__BuildControl__control320(__ctrl.ErrorFrameStyle)
        End Sub
        Private Sub __BuildControl__control322(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
        End Sub
        Private Function __BuildControl__control318(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' The cast requires a WeekOfMonthEdit. The settings match the WeekDaysEdit builder
            ' line for line but use their own helper methods.
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control319(__ctrl.ValidationSettings)
            Me.__BuildControl__control322(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
    End Class
End Namespace

Namespace __ASP
''' <summary>
''' The private constructor means no instance of this class is ever created, so it serves only as a
''' holder for the shared Create method.
''' </summary>
Friend Class FastObjectFactory_app_theme_blackglass
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Returns a new BlackGlass theme typed as Object, so callers must cast the result before using
    ''' theme members.
    ''' </summary>
    Public Shared Function Create_ASP_BlackGlass() As System.Object
        Return New ASP.BlackGlass()
    End Function
End Class
End Namespace

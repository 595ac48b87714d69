' Applies the Moderno look to a set of DevExpress controls: a tree view, an upload control, a
' validation summary, scheduler recurrence editors, report viewer parts and a web chart. All CSS,
' sprite and image paths point at files under ~/App_Themes/Moderno. Each Function takes a plain
' Control, casts it with CType to one concrete control type, sets paths and a few pixel sizes, and
' returns the same instance. Nested property objects such as Images, Styles, ValidationSettings
' and loading-panel styles are passed to small Subs that fill them in, so one control function and
' its helpers run as a single top-down chain. No state is kept between calls.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxTreeView
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraReports.Web.Design
Imports DevExpress.XtraCharts.Web

Namespace ASP
Partial Public Class Moderno
    Inherits System.Web.UI.PageTheme
''' <summary>
''' Sets the image shown while a single tree node loads its children; it is called only from the
''' TreeViewImages helper below.
''' </summary>
Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Moderno/Web/tvNodeLoading.gif"
End Sub
Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
End Sub
''' <summary>
''' The sprite path keeps its {0} placeholder unformatted. The node-level and whole-control loading
''' images are then set through the two helpers above, each taking its own ImageProperties object.
''' </summary>
Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
Me.__BuildControl__control297(__ctrl.NodeLoadingPanel)
Me.__BuildControl__control298(__ctrl.LoadingPanel)
End Sub
''' <summary>
''' Unit(9.0, Pixel) gives a 9px gap between the loading panel's image and its text in the tree
''' view.
''' </summary>
Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
Dim var_Unit As New System.Web.UI.WebControls.Unit(9.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.ImageSpacing = var_Unit
End Sub
''' <summary>
''' Style files for the tree view. CssPostfix "Moderno" is set next to the styles.css path, and the
''' loading panel spacing is delegated to the helper above.
''' </summary>
Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
__ctrl.CssPostfix = "Moderno"
__ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
Me.__BuildControl__control300(__ctrl.LoadingPanel)
End Sub
''' <summary>
''' CType throws InvalidCastException if the control passed in is not an ASPxTreeView, so this
''' function must only receive that type. Tree lines are switched off, then images and styles are
''' filled in through their helper chains.
''' </summary>
Private Function __BuildControl__control295(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control1 As DevExpress.Web.ASPxTreeView.ASPxTreeView
    control1 = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
control1.ShowTreeLines = false
Me.__BuildControl__control296(control1.Images)
Me.__BuildControl__control299(control1.Styles)
return control1
End Function
''' <summary>
''' The upload control has no nested helpers; every setting is assigned directly, including a 10px
''' spacing for the remove button.
''' </summary>
Private Function __BuildControl__control301(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control2 As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
    control2 = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
Dim var_Unit As New System.Web.UI.WebControls.Unit(10.0, System.Web.UI.WebControls.UnitType.Pixel)
control2.RemoveButtonSpacing = var_Unit
control2.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control2.CssPostfix = "Moderno"
control2.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
return control2
End Function
''' <summary>
''' The validation summary only gets its stylesheet path and postfix; no sprite or image settings
''' are applied to it.
''' </summary>
Private Function __BuildControl__control302(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control3 As DevExpress.Web.ASPxEditors.ASPxValidationSummary
    control3 = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
control3.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control3.CssPostfix = "Moderno"
return control3
End Function
''' <summary>
''' Gives the error text 4px of left padding. WeekDaysEdit and WeekOfMonthEdit have helpers with the
''' same value, but each helper sets a separate object, so changing one leaves the others as they
''' are.
''' </summary>
Private Sub __BuildControl__control306(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingLeft = var_Unit
End Sub
''' <summary>
''' Sets a 4px gap beside the error image, then pads the error text through the helper above.
''' </summary>
Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.ImageSpacing = var_Unit
Me.__BuildControl__control306(__ctrl.ErrorTextPaddings)
End Sub
Private Sub __BuildControl__control304(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
Me.__BuildControl__control305(__ctrl.ErrorFrameStyle)
End Sub
''' <summary>
''' MonthEdit chain: this function calls the ValidationSettings helper, which sets ErrorFrameStyle,
''' which in turn sets ErrorTextPaddings. That yields 4px image spacing and 4px left text padding on
''' validation errors.
''' </summary>
Private Function __BuildControl__control303(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control4 As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
    control4 = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
control4.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control4.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control4.CssPostfix = "Moderno"
control4.LoadingPanelText = ""
Me.__BuildControl__control304(control4.ValidationSettings)
return control4
End Function
''' <summary>
''' The recurrence type editor has no validation settings here. Besides the theme paths, it only
''' gets a 2px text spacing.
''' </summary>
Private Function __BuildControl__control307(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control5 As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
    control5 = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
control5.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control5.CssPostfix = "Moderno"
control5.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
Dim var_Unit As New System.Web.UI.WebControls.Unit(2.0, System.Web.UI.WebControls.UnitType.Pixel)
control5.TextSpacing = var_Unit
return control5
End Function
''' <summary>
''' Used only by the report document map. It sets the sprite path and nothing else on that control's
''' Images.
''' </summary>
Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
End Sub
''' <summary>
''' The document map's CSS path and postfix are set on the control itself, while the sprite path
''' goes through its Images object.
''' </summary>
Private Function __BuildControl__control308(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control6 As DevExpress.XtraReports.Web.ReportDocumentMap
    control6 = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
control6.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control6.CssPostfix = "Moderno"
Me.__BuildControl__control309(control6.Images)
return control6
End Function
''' <summary>
''' The parameters panel takes all three theme settings directly on the control.
''' </summary>
Private Function __BuildControl__control310(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control7 As DevExpress.XtraReports.Web.ReportParametersPanel
    control7 = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
control7.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control7.CssPostfix = "Moderno"
control7.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
return control7
End Function
Private Sub __BuildControl__control312(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
__ctrl.CssPostfix = "Moderno"
__ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
End Sub
Private Sub __BuildControl__control313(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
End Sub
''' <summary>
''' The toolbar gets no paths on the control itself. Its styles and images are set only through the
''' Styles and Images objects, via the two helpers above.
''' </summary>
Private Function __BuildControl__control311(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control8 As DevExpress.XtraReports.Web.ReportToolbar
    control8 = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
Me.__BuildControl__control312(control8.Styles)
Me.__BuildControl__control313(control8.Images)
return control8
End Function
''' <summary>
''' The three-argument FromArgb overload sets alpha to 255, so the loading text is an opaque dark
''' gray with RGB 48,48,48.
''' </summary>
Private Sub __BuildControl__control315(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ForeColor = System.Drawing.Color.FromArgb(48, 48, 48)
End Sub
Private Sub __BuildControl__control316(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
' The report viewer's loading image comes from the Editors folder, unlike the tree view's loading
' images in the Web folder.
__ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
End Sub
''' <summary>
''' After the theme paths, the loading panel text is assigned. Its text color and image are then set
''' through the two helpers above.
''' </summary>
Private Function __BuildControl__control314(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control9 As DevExpress.XtraReports.Web.ReportViewer
    control9 = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
control9.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control9.CssPostfix = "Moderno"
control9.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control9.LoadingPanelText = ""
Me.__BuildControl__control315(control9.LoadingPanelStyle)
Me.__BuildControl__control316(control9.LoadingPanelImage)
return control9
End Function
''' <summary>
''' The chart's loading image URL is assigned inline through LoadingPanelImage, not through a
''' helper, and points at the Chart folder.
''' </summary>
Private Function __BuildControl__control317(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control10 As DevExpress.XtraCharts.Web.WebChartControl
    control10 = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
control10.LoadingPanelImage.Url = "~/App_Themes/Moderno/Chart/Loading.gif"
control10.CssPostfix = "Moderno"
control10.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
return control10
End Function
Private Sub __BuildControl__control321(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingLeft = var_Unit
End Sub
Private Sub __BuildControl__control320(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.ImageSpacing = var_Unit
Me.__BuildControl__control321(__ctrl.ErrorTextPaddings)
End Sub
Private Sub __BuildControl__control319(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
Me.__BuildControl__control320(__ctrl.ErrorFrameStyle)
End Sub
''' <summary>
''' WeekDaysEdit follows the same validation chain as MonthEdit, using its own copies of the helpers
''' (319, 320, 321). Errors get 4px image spacing and 4px left text padding.
''' </summary>
Private Function __BuildControl__control318(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control11 As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
    control11 = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
control11.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control11.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control11.CssPostfix = "Moderno"
Me.__BuildControl__control319(control11.ValidationSettings)
return control11
End Function
Private Sub __BuildControl__control325(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingLeft = var_Unit
End Sub
Private Sub __BuildControl__control324(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
Dim var_Unit As New System.Web.UI.WebControls.Unit(4.0, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.ImageSpacing = var_Unit
Me.__BuildControl__control325(__ctrl.ErrorTextPaddings)
End Sub
Private Sub __BuildControl__control323(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
Me.__BuildControl__control324(__ctrl.ErrorFrameStyle)
End Sub
''' <summary>
''' WeekOfMonthEdit repeats the WeekDaysEdit setup through helpers 323, 324 and 325. The same theme
''' paths and 4px error spacing and padding are applied to its own ValidationSettings.
''' </summary>
Private Function __BuildControl__control322(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
    Dim control12 As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
    control12 = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
control12.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
control12.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
control12.CssPostfix = "Moderno"
Me.__BuildControl__control323(control12.ValidationSettings)
return control12
End Function
End Class
End Namespace

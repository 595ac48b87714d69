Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class Aqua
    Inherits Global.System.Web.UI.PageTheme

    ''' <summary>
    ''' Skins DevExpress controls for the Aqua page theme, and each Function here handles one
    ''' control type. It casts the incoming Control to that type, points its CSS, sprite CSS and
    ''' CssPostfix at the Aqua theme folder, hands nested style, image and validation objects to Sub
    ''' helpers, and returns the same instance. The Subs only change the object passed in and return
    ''' nothing, so settings flow from the outer control down through its properties. Every method
    ''' is marked DebuggerNonUserCode, so the debugger steps over them by default. There is no
    ''' shared state, and the order of calls only matters inside each chain.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control293(ByVal __ctrl As Global.DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' The path keeps a literal {0} placeholder instead of a fixed folder, and the same string
        ' is reused by every control type below. Edit each copy when the theme folder moves.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' The two loading panels are configured by separate helpers, so the tree's loading panel
        ' and its per-node loading panel can differ.
        Me.__BuildControl__control294(__ctrl.LoadingPanel)
        Me.__BuildControl__control295(__ctrl.NodeLoadingPanel)
    End Sub

    ''' <summary>
    ''' Nothing is set on the tree view itself; all of its Aqua look comes through its Styles and
    ''' Images objects. The method returns the same instance it received.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl291 As Global.DevExpress.Web.ASPxTreeView.ASPxTreeView
        ' CType throws an InvalidCastException if the control is not an ASPxTreeView. Each builder
        ' must therefore be paired with the matching control type.
        __ctrl291 = CType(ctrl,Global.DevExpress.Web.ASPxTreeView.ASPxTreeView)
        ' Styles are applied before Images. The two helpers touch different property objects, so
        ' swapping them would not change the result.
        Me.__BuildControl__control292(__ctrl291.Styles)
        Me.__BuildControl__control293(__ctrl291.Images)
        Return __ctrl291
    End Function

    ''' <summary>
    ''' The upload control only gets the three theme paths and the postfix, with no nested helpers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control296(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl296 As Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl296 = CType(ctrl,Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl296.CssPostfix = "Aqua"
        __ctrl296.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl296.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        Return __ctrl296
    End Function

    ''' <summary>
    ''' The validation summary gets the same styles.css path and Aqua postfix as the editors, so its
    ''' messages match the editors' error frames.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control297(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl297 As Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl297 = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl297.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl297.CssPostfix = "Aqua"
        Return __ctrl297
    End Function

    ''' <summary>
    ''' Gives 4 pixels of left padding to the error text. That gap sits between the text and the
    ''' error image, whose own spacing is also 4 pixels in the caller.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control301(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets ImageSpacing first, then forwards the ErrorTextPaddings sub-object. Both sides of the
    ''' error image end up with 4 px.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control300(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control301(__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Only forwards the ErrorFrameStyle; no other validation setting is changed here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control299(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control300(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' The month editor follows the MonthEdit → ValidationSettings → ErrorFrameStyle →
    ''' ErrorTextPaddings chain through helpers 299, 300 and 301.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control298(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl298 As Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        __ctrl298 = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl298.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl298.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl298.CssPostfix = "Aqua"
        __ctrl298.LoadingPanelText = ""
        ' The validation chain runs after the top-level paths are set. It only reaches nested
        ' objects, so the paths above are not overwritten.
        Me.__BuildControl__control299(__ctrl298.ValidationSettings)
        Return __ctrl298
    End Function

    ''' <summary>
    ''' The recurrence type editor has no validation chain. It adds only a TextSpacing value on top
    ''' of the theme paths.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control302(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl302 As Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
        __ctrl302 = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        __ctrl302.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl302.CssPostfix = "Aqua"
        __ctrl302.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' A 2-pixel text spacing, half the 4 px used in the validation error frames elsewhere
        ' here.
        __ctrl302.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl302
    End Function

    ''' <summary>
    ''' The same sprite path as helper 293, but with no loading panel calls. The report document
    ''' map's images therefore keep their default loading panels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control304(ByVal __ctrl As Global.DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control303(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl303 As Global.DevExpress.XtraReports.Web.ReportDocumentMap
        __ctrl303 = CType(ctrl,Global.DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl303.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl303.CssPostfix = "Aqua"
        ' Only Images is forwarded; the document map's styles come from the CssFilePath and
        ' CssPostfix set directly above.
        Me.__BuildControl__control304(__ctrl303.Images)
        Return __ctrl303
    End Function

    ''' <summary>
    ''' The parameters panel is skinned with top-level paths only, like the upload control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control305(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl305 As Global.DevExpress.XtraReports.Web.ReportParametersPanel
        __ctrl305 = CType(ctrl,Global.DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl305.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl305.CssPostfix = "Aqua"
        __ctrl305.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Return __ctrl305
    End Function

    ''' <summary>
    ''' The toolbar takes its CSS path and postfix on its Styles object rather than on the toolbar
    ''' itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control307(ByVal __ctrl As Global.DevExpress.XtraReports.Web.ReportToolbarStyles)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control308(ByVal __ctrl As Global.DevExpress.XtraReports.Web.ReportToolbarImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' The toolbar is configured entirely through its Styles and Images objects, via helpers 307
    ''' and 308 in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control306(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl306 As Global.DevExpress.XtraReports.Web.ReportToolbar
        __ctrl306 = CType(ctrl,Global.DevExpress.XtraReports.Web.ReportToolbar)
        Me.__BuildControl__control307(__ctrl306.Styles)
        Me.__BuildControl__control308(__ctrl306.Images)
        Return __ctrl306
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control310(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' Each component is cast to Byte and then to Integer, so a value above 255 would fail at
        ' the Byte conversion. Equal components of 48 give a neutral gray text colour.
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer))
    End Sub

    ''' <summary>
    ''' The report viewer's loading image lives in the Editors subfolder, while the chart's helper
    ''' 313 uses the Chart subfolder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control311(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control309(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl309 As Global.DevExpress.XtraReports.Web.ReportViewer
        __ctrl309 = CType(ctrl,Global.DevExpress.XtraReports.Web.ReportViewer)
        __ctrl309.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl309.CssPostfix = "Aqua"
        __ctrl309.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl309.LoadingPanelText = ""
        ' The style and image helpers run after the top-level paths. They change separate
        ' sub-objects, so either order gives the same viewer.
        Me.__BuildControl__control310(__ctrl309.LoadingPanelStyle)
        Me.__BuildControl__control311(__ctrl309.LoadingPanelImage)
        Return __ctrl309
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control313(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Chart/Loading.gif"
    End Sub

    ''' <summary>
    ''' The chart is the only control here that sets an image position for its loading panel, and it
    ''' sets no sprite CSS path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control312(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl312 As Global.DevExpress.XtraCharts.Web.WebChartControl
        __ctrl312 = CType(ctrl,Global.DevExpress.XtraCharts.Web.WebChartControl)
        __ctrl312.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl312.CssPostfix = "Aqua"
        ' Top places the loading image above the panel's text rather than beside it.
        __ctrl312.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        Me.__BuildControl__control313(__ctrl312.LoadingPanelImage)
        Return __ctrl312
    End Function

    ''' <summary>
    ''' Same 4 px left padding as helper 301, but owned by the WeekDaysEdit chain, so changing one
    ''' does not affect the other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control317(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control316(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control317(__ctrl.ErrorTextPaddings)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control315(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control316(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' The week days editor repeats the month editor's setup, with a separate validation chain
    ''' through helpers 315, 316 and 317.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control314(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl314 As Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
        __ctrl314 = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        __ctrl314.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl314.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl314.CssPostfix = "Aqua"
        __ctrl314.LoadingPanelText = ""
        ' Because each editor has its own copy of the error frame helpers, a change to the error
        ' look must be made in 300/301, 316/317 and 320/321 alike.
        Me.__BuildControl__control315(__ctrl314.ValidationSettings)
        Return __ctrl314
    End Function

    ''' <summary>
    ''' The third copy of the 4 px error text padding, used only by the week of month editor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control321(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control320(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control321(__ctrl.ErrorTextPaddings)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control319(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control320(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' The week of month editor uses the same paths, postfix and loading text as the month and week
    ''' days editors, through helpers 319, 320 and 321.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control318(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl318 As Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
        __ctrl318 = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        __ctrl318.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl318.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl318.CssPostfix = "Aqua"
        __ctrl318.LoadingPanelText = ""
        ' This is the last validation chain. It runs after the paths and loading text, then the
        ' same control instance is returned.
        Me.__BuildControl__control319(__ctrl318.ValidationSettings)
        Return __ctrl318
    End Function
End Class
End Namespace

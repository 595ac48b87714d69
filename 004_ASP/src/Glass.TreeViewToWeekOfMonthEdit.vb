' Applies the Glass look to a set of DevExpress web controls (tree view, upload control,
' validation summary, scheduler editors, report viewer parts and a chart). It sets each control's
' CSS file path, CSS postfix, sprite CSS path, loading images and validation error spacing. Each
' Function takes a plain Control, casts it to one concrete DevExpress type, sets its top-level
' properties, then hands nested objects such as Styles, Images, ValidationSettings or image
' properties to small Subs, and returns the same instance. The Subs only change the object passed
' to them, so no state is shared between methods beyond the repeated literal paths and values.
' MonthEdit, WeekDaysEdit and WeekOfMonthEdit each get their own identical chain of helper Subs.
Namespace ASP
Partial Public Class Glass
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Styles the tree view's Styles object with the "Glass" postfix and a styles.css path; the {0}
    ''' segment stays a literal placeholder here and is not formatted by this code.
    ''' </summary>
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Glass"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
    End Sub
    ''' <summary>
    ''' Points the tree view's general loading panel at the Web folder's Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Points the per-node loading indicator at a separate image, tvNodeLoading.gif, so node
    ''' expansion and whole-control loading can look different.
    ''' </summary>
    Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Web/tvNodeLoading.gif"
    End Sub
    ''' <summary>
    ''' LoadingPanel is reached through the ImagesBase cast, while NodeLoadingPanel is read straight
    ''' from TreeViewImages because only that type exposes it.
    ''' </summary>
    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control287(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
        Me.__BuildControl__control288(__ctrl.NodeLoadingPanel)
    End Sub
    ''' <summary>
    ''' Throws InvalidCastException if ctrl is not an ASPxTreeView. Because Styles and Images are
    ''' objects held by the control, changing them in place changes the control itself, and the same
    ''' reference is returned.
    ''' </summary>
    Private Function __BuildControl__control284(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTreeView.ASPxTreeView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        Me.__BuildControl__control285(__ctrl.Styles)
        Me.__BuildControl__control286(__ctrl.Images)
        __BuildControl__control284 = __ctrl
    End Function
    ''' <summary>
    ''' The upload control takes all three settings directly, with no nested style or image objects
    ''' to visit.
    ''' </summary>
    Private Function __BuildControl__control289(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __BuildControl__control289 = __ctrl
    End Function
    ''' <summary>
    ''' The validation summary gets only the CSS path and postfix; no sprite path is set for it.
    ''' </summary>
    Private Function __BuildControl__control290(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        __BuildControl__control290 = __ctrl
    End Function
    ''' <summary>
    ''' Unit(4, Pixel) gives a 4px left padding on the error text.
    ''' </summary>
    Private Sub __BuildControl__control294(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = __styleObj
        End With
    End Sub
    ''' <summary>
    ''' A 4px ImageSpacing separates the error image from the text; the text's own 4px left padding
    ''' is then added by the next call, so both gaps are set.
    ''' </summary>
    Private Sub __BuildControl__control293(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .ImageSpacing = __styleObj
        End With
        Me.__BuildControl__control294(__ctrl.ErrorTextPaddings)
    End Sub
    ''' <summary>
    ''' ValidationSettings itself is left unchanged; only its ErrorFrameStyle is passed on.
    ''' </summary>
    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control293(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' Editor loading image comes from the Editors folder, not the Web folder used by the tree
    ''' view.
    ''' </summary>
    Private Sub __BuildControl__control295(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Each property is set through the base class that declares it (ASPxEdit, ASPxEditBase,
    ''' ASPxAutoCompleteBoxBase). Any of these casts fails at run time if MonthEdit does not derive
    ''' from that type.
    ''' </summary>
    Private Function __BuildControl__control291(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Glass"
        ' Chain 292 to 293 to 294 applies the 4px image spacing and 4px error-text padding
        ' described above.
        Me.__BuildControl__control292(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        Me.__BuildControl__control295(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
        __BuildControl__control291 = __ctrl
    End Function
    Private Function __BuildControl__control296(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' Unlike the other scheduler editors, this one also gets CssClass "Glass" on the
        ' WebControl base. Its validation settings and loading image are not touched.
        CType(__ctrl,System.Web.UI.WebControls.WebControl).CssClass = "Glass"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Glass"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __BuildControl__control296 = __ctrl
    End Function
    ''' <summary>
    ''' Only the sprite path is set on the document map's tree images; no loading images are
    ''' assigned.
    ''' </summary>
    Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub
    ''' <summary>
    ''' The CSS path and postfix go on the control, and the sprite path goes on its Images via the
    ''' helper above.
    ''' </summary>
    Private Function __BuildControl__control297(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportDocumentMap
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        Me.__BuildControl__control298(__ctrl.Images)
        __BuildControl__control297 = __ctrl
    End Function
    ''' <summary>
    ''' The parameters panel takes its sprite path directly rather than through an Images object.
    ''' </summary>
    Private Function __BuildControl__control299(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportParametersPanel
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __BuildControl__control299 = __ctrl
    End Function
    ''' <summary>
    ''' Toolbar styles receive the same postfix and styles.css path as every other control here.
    ''' </summary>
    Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Glass"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
    End Sub
    Private Sub __BuildControl__control302(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub
    ''' <summary>
    ''' No property is set on the toolbar itself; only its Styles and Images objects are changed.
    ''' </summary>
    Private Function __BuildControl__control300(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportToolbar
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        Me.__BuildControl__control301(__ctrl.Styles)
        Me.__BuildControl__control302(__ctrl.Images)
        __BuildControl__control300 = __ctrl
    End Function
    Private Sub __BuildControl__control304(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' FromArgb with three bytes (48, 48, 48) gives an opaque dark gray, since equal red, green
        ' and blue values with no alpha argument mean full opacity.
        CType(__ctrl,System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb(CType(48,Byte),CType(48,Byte),CType(48,Byte))
    End Sub
    Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' The report viewer gets CSS, sprite, loading-panel text color and loading image, making it
    ''' the most fully styled report control here.
    ''' </summary>
    Private Function __BuildControl__control303(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportViewer
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control304(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control305(__ctrl.LoadingPanelImage)
        __BuildControl__control303 = __ctrl
    End Function
    ''' <summary>
    ''' The chart uses its own Chart folder Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control307(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Chart/Loading.gif"
    End Sub
    ''' <summary>
    ''' The chart gets no sprite path, only CSS settings and the loading image.
    ''' </summary>
    Private Function __BuildControl__control306(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraCharts.Web.WebChartControl
        __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Glass"
        Me.__BuildControl__control307(__ctrl.LoadingPanelImage)
        __BuildControl__control306 = __ctrl
    End Function
    ''' <summary>
    ''' Same 4px error-text padding as the MonthEdit chain, but a separate copy for WeekDaysEdit;
    ''' editing one copy does not affect the other editors.
    ''' </summary>
    Private Sub __BuildControl__control311(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = __styleObj
        End With
    End Sub
    ''' <summary>
    ''' Same 4px image spacing, then the padding helper above.
    ''' </summary>
    Private Sub __BuildControl__control310(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .ImageSpacing = __styleObj
        End With
        Me.__BuildControl__control311(__ctrl.ErrorTextPaddings)
    End Sub
    ''' <summary>
    ''' Forwards only ErrorFrameStyle, as in the MonthEdit chain.
    ''' </summary>
    Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control310(__ctrl.ErrorFrameStyle)
    End Sub
    Private Sub __BuildControl__control312(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Same sequence as the MonthEdit function: sprite, CSS path, postfix, validation chain 309 to
    ''' 311, then loading image 312.
    ''' </summary>
    Private Function __BuildControl__control308(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Glass"
        Me.__BuildControl__control309(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        Me.__BuildControl__control312(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
        __BuildControl__control308 = __ctrl
    End Function
    ''' <summary>
    ''' Third copy of the 4px error-text padding, used only by WeekOfMonthEdit.
    ''' </summary>
    Private Sub __BuildControl__control316(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = __styleObj
        End With
    End Sub
    ''' <summary>
    ''' 4px image spacing, then the padding helper above.
    ''' </summary>
    Private Sub __BuildControl__control315(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        With __ctrl
            Dim __styleObj as new System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            .ImageSpacing = __styleObj
        End With
        Me.__BuildControl__control316(__ctrl.ErrorTextPaddings)
    End Sub
    Private Sub __BuildControl__control314(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control315(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' WeekOfMonthEdit's loading image, again from the Editors folder.
    ''' </summary>
    Private Sub __BuildControl__control317(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Mirrors the MonthEdit and WeekDaysEdit functions. Keep all three in step when changing
    ''' editor styling, since each has its own helper chain (314 to 317 here).
    ''' </summary>
    Private Function __BuildControl__control313(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Glass"
        Me.__BuildControl__control314(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        Me.__BuildControl__control317(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
        __BuildControl__control313 = __ctrl
    End Function
End Class
End Namespace

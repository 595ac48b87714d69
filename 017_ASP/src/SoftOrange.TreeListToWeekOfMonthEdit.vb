' Applies the SoftOrange look to a set of DevExpress web controls: tree list, tree view, upload
' control, validation summary, scheduler recurrence editors, report viewer parts and web chart.
' Each Function that takes a Control casts it to one concrete control type, sets its CSS file, CSS
' postfix and sprite sheet paths, then hands child objects to Sub helpers. Those child objects are
' reached through the control's properties (Styles, Images, ValidationSettings, ButtonStyle,
' LoadingPanelImage), and the helpers set the nested values on them. No state is shared between
' the helpers; each call only writes to the object it is given. The paths keep a literal "{0}"
' placeholder that nothing in this class fills in.
Imports System.Web.UI
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.XtraReports.Web
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxTreeView
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.XtraCharts.Web
Imports DevExpress.Web.ASPxFileManager

Namespace ASP
    
    Partial Public Class SoftOrange
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' The parameter is cast up to SettingsLoadingPanel because ImagePosition is declared on
        ''' that base type. The cast reaches the member; it does not change the object. Right places
        ''' the loading image after the panel text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsLoadingPanel)
            CType(__ctrl, DevExpress.Web.ASPxClasses.SettingsLoadingPanel).ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        End Sub
        
        ''' <summary>
        ''' The format string is nothing but the placeholder, so the pager shows the bare current
        ''' page number with no text around it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
            CType(__ctrl, DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
        End Sub
        
        ''' <summary>
        ''' Receives the control as a plain Control and casts it to ASPxTreeList; a control of
        ''' another type would make the CType throw InvalidCastException. Each helper gets one child
        ''' object read from a tree list property: Styles, Images, Settings, SettingsLoadingPanel
        ''' and SettingsPager, in that order. The same instance that came in is returned, so a
        ''' caller can chain on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
            __ctrl = CType(ctrl, DevExpress.Web.ASPxTreeList.ASPxTreeList)
            Me.__BuildControl__control275(__ctrl.Styles)
            Me.__BuildControl__control276(__ctrl.Images)
            Me.__BuildControl__control278(__ctrl.Settings)
            Me.__BuildControl__control279(__ctrl.SettingsLoadingPanel)
            Me.__BuildControl__control280(__ctrl.SettingsPager)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Gives tree view styles the same postfix and stylesheet path used by the other controls
        ''' here, so every themed control resolves its CSS under one App_Themes/SoftOrange folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
            CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "SoftOrange"
            CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Image for the loading panel of the whole tree view, taken from the Web image folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Separate image for the indicator shown on a single node while it loads, as opposed to
        ''' the panel image set just above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Web/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Sets the sprite sheet first and then both loading images. LoadingPanel is read through
        ''' the ImagesBase cast because it is declared there, while NodeLoadingPanel comes straight
        ''' from TreeViewImages.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            Me.__BuildControl__control284(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
            Me.__BuildControl__control285(__ctrl.NodeLoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Tree view builder. Unlike the upload control below, it sets no CSS on the control object
        ''' itself; the postfix and paths go onto its Styles and Images objects instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control281(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
            __ctrl = CType(ctrl, DevExpress.Web.ASPxTreeView.ASPxTreeView)
            Me.__BuildControl__control282(__ctrl.Styles)
            Me.__BuildControl__control283(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The upload control takes the postfix and CSS path on the ASPxWebControl base and the
        ''' sprite path on its own type, all in one method with no helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control286(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
            __ctrl = CType(ctrl, DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Only the stylesheet path and postfix are set here; no sprite sheet or child objects are
        ''' configured for the validation summary.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control287(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxValidationSummary)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds 4 px on the left of the error text, which matches the 4 px image spacing set by the
        ''' caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Spacing for the error frame shown next to an invalid editor: 4 px between the error
        ''' image and its neighbour, then 4 px left padding on the text through the helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control291(__ctrl.ErrorTextPaddings)
        End Sub
        
        ''' <summary>
        ''' Pass-through step: the ErrorFrameStyle of the editor's validation settings is handed on
        ''' to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control290(__ctrl.ErrorFrameStyle)
        End Sub
        
        ''' <summary>
        ''' Drop-down button of the month editor: pointer cursor on hover and a fixed width of 11
        ''' px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyleBase).Cursor = "pointer"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Loading image for editors, from the Editors folder rather than the Web or Chart folders.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control293(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Each cast targets the base type that declares the member being set: ASPxEdit for the
        ''' sprite path and validation settings, ASPxEditBase for the CSS, ASPxButtonEditBase for
        ''' the button style, and ASPxAutoCompleteBoxBase for the loading panel. Validation settings
        ''' go down a three-step chain (289, 290, 291) that ends at the 4 px error text padding.
        ''' WeekDaysEdit and WeekOfMonthEdit below repeat this exact sequence with their own
        ''' helpers, so a change to the editor look has to be made in all three chains.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control288(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
            __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "SoftOrange"
            ' Clears the loading panel caption text; the loading image is still set separately
            ' below.
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelText = ""
            Me.__BuildControl__control289(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
            Me.__BuildControl__control292(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).ButtonStyle)
            Me.__BuildControl__control293(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Recurrence type editor gets only the sprite sheet, postfix and stylesheet. No
        ''' validation, button or loading panel settings are applied, unlike the month and week
        ''' editors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control294(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
            __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "SoftOrange"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sprite sheet for the document map images, which are typed as TreeViewImages.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' The report document map is styled like a tree view: CSS on the control, then its
        ''' TreeViewImages object gets the shared sprite sheet through the helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control295(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
            __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportDocumentMap)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            Me.__BuildControl__control296(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Report parameters panel: postfix, stylesheet and sprite sheet are set directly on the
        ''' control with no helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control297(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
            __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportParametersPanel)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Toolbar styles take the postfix and stylesheet; the toolbar control itself gets none of
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
            CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "SoftOrange"
            CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Sprite sheet for the report toolbar's buttons and images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Configures the report toolbar only through its Styles and Images child objects, in that
        ''' order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control298(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
            __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportToolbar)
            Me.__BuildControl__control299(__ctrl.Styles)
            Me.__BuildControl__control300(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Text colour of the report viewer loading panel: equal red, green and blue of 48 give a
        ''' dark grey.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control302(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            CType(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb((CType(48,Byte)), (CType(48,Byte)), (CType(48,Byte)))
        End Sub
        
        ''' <summary>
        ''' Report viewer loading image, the same Editors/Loading.gif used by the scheduler editors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control303(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Report viewer: CSS, postfix and sprite are set on the control, the loading panel caption
        ''' is cleared, then its loading panel style and image are set through helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control301(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
            __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportViewer)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.LoadingPanelText = ""
            Me.__BuildControl__control302(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control303(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The chart uses its own loading image from the Chart folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Chart/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Web chart: only CSS, postfix and the loading panel image settings. The image goes to the
        ''' right of the panel text, as for the tree list loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control304(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
            __ctrl = CType(ctrl, DevExpress.XtraCharts.Web.WebChartControl)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "SoftOrange"
            __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
            Me.__BuildControl__control305(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' 4 px left padding on error text, mirroring the month editor chain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Error frame spacing for the week days editor; the values match the month editor's 290.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control308(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control309(__ctrl.ErrorTextPaddings)
        End Sub
        
        ''' <summary>
        ''' Hands the week days editor's error frame style to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control307(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control308(__ctrl.ErrorFrameStyle)
        End Sub
        
        ''' <summary>
        ''' Pointer cursor and an 11 px button width, the same as the month editor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control310(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyleBase).Cursor = "pointer"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Editors loading image for the week days editor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control311(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Week days editor builder. It follows the month editor step for step: sprite, CSS,
        ''' postfix, cleared caption, then validation, button style and loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control306(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
            __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "SoftOrange"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelText = ""
            Me.__BuildControl__control307(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
            Me.__BuildControl__control310(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).ButtonStyle)
            Me.__BuildControl__control311(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' 4 px left padding on error text for the week of month editor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control315(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Error frame spacing for the week of month editor, matching the other two editor chains.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control314(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control315(__ctrl.ErrorTextPaddings)
        End Sub
        
        ''' <summary>
        ''' Passes the week of month editor's error frame style to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control313(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control314(__ctrl.ErrorFrameStyle)
        End Sub
        
        ''' <summary>
        ''' Pointer cursor and 11 px width for the week of month editor's button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control316(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
            CType(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyleBase).Cursor = "pointer"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Editors loading image for the week of month editor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control317(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Week of month editor builder. It applies the same editor settings as MonthEdit and
        ''' WeekDaysEdit, in the same order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control312(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
            __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "SoftOrange"
            CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelText = ""
            Me.__BuildControl__control313(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
            Me.__BuildControl__control316(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).ButtonStyle)
            Me.__BuildControl__control317(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
            Return __ctrl
        End Function
        
    End Class
End Namespace
Namespace __ASP
    
    ''' <summary>
    ''' Holds a factory method that creates the theme object without going through reflection on its
    ''' type.
    ''' </summary>
    Friend Class FastObjectFactory_app_theme_softorange
        
        ''' <summary>
        ''' With a private constructor, no code outside the class can create an instance, so the
        ''' class is used only through its shared method.
        ''' </summary>
        Private Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each call builds a new SoftOrange theme object and returns it typed as Object; no
        ''' instance is cached between calls.
        ''' </summary>
        Public Shared Function Create_ASP_SoftOrange() As Object
            Dim result As Object
            
            result = New ASP.SoftOrange()
            Return result
        End Function
    End Class
End Namespace

' Applies the iOS look to DevExpress web controls within the iOS page theme class. Each Function
' takes a Control, casts it to one DevExpress type, sets its stylesheet, sprite and CSS-postfix
' properties, and returns the same instance. Nested settings such as styles, paddings, images and
' loading panels are set by small Subs. The owning Function calls each Sub with the matching
' property of the cast control, so one Function and its helpers form a small tree per control
' type. No builder keeps state or calls a builder of another tree; they share only the theme
' folder paths and the "iOS" postfix, repeated as string literals.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class iOS
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' DebuggerNonUserCodeAttribute marks the method as non-user code, so a debugger with Just My
    ''' Code enabled steps over it. Every builder and helper below carries the same mark.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The Control argument and the returned value are the same object; the local only gives
        ' typed access to the text box properties.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox
        ' Under Option Strict, CType is a checked conversion: a control of any other type raises
        ' InvalidCastException rather than yielding Nothing. A Nothing argument passes the cast
        ' and then fails with NullReferenceException on the next assignment.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        ' The {0} in the path is a literal placeholder that nothing here formats, so it reaches
        ' the control unchanged. The same sprite path, CSS path and postfix recur in most
        ' builders, so moving the theme folder means editing every literal.
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        ' The postfix matches the theme folder name in the paths above, but the two are
        ' independent literals with no shared constant.
        __ctrl.CssPostfix = "iOS"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        ' Beyond the three settings the text box gets, the time edit also has its Spacing set to
        ' 0.
        __ctrl.Spacing = 0
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
        ' Index panel items are fixed at 16 pixels. Font.Size takes a FontUnit, so the pixel Unit
        ' is wrapped in one rather than assigned directly.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(16,System.Web.UI.WebControls.UnitType.Pixel))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        ' A zero-pixel height gives the index panel separator no vertical extent.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanel)
        __ctrl.Separator = ""
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        __ctrl.Caption = " "
        ' Together with the caption set above, this places the filter box at the left of the title
        ' index.
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Item paddings are uneven: 6 px top, 2 px bottom, 2 px left and 0 px right. That adds 8
        ' px of vertical and 2 px of horizontal padding in total.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(6,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        ' The item style gets no direct settings; only its Paddings object is handed on to
        ' control269.
        Me.__BuildControl__control269(__ctrl.Paddings)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Columns get 25 px on each side, 50 px of horizontal padding per column. Top and bottom
        ' padding are left unset here.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        ' Like control268, this only forwards the Paddings of the column style to its own helper.
        Me.__BuildControl__control271(__ctrl.Paddings)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' 5 px separates the loading panel image from its text.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The title index takes its loading image from the Web subfolder, while the token box and
        ' report viewer use the Editors subfolder.
        __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' Unlike the other builders, the title index also gets an image folder, with the same {0}
        ' placeholder and a trailing slash.
        __ctrl.ImageFolder = "~/App_Themes/iOS/{0}/"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        ' The filter box spacing is zero pixels, set directly on the control rather than through a
        ' helper.
        __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        ' The sub-object settings follow the top-level ones. Each helper receives one property
        ' value of the title index and only assigns properties on it, so none returns anything.
        Me.__BuildControl__control264(__ctrl.IndexPanelItemStyle)
        Me.__BuildControl__control265(__ctrl.IndexPanelSeparatorStyle)
        Me.__BuildControl__control266(__ctrl.IndexPanel)
        Me.__BuildControl__control267(__ctrl.FilterBox)
        Me.__BuildControl__control268(__ctrl.ItemStyle)
        Me.__BuildControl__control270(__ctrl.ColumnStyle)
        Me.__BuildControl__control272(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control273(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' This repeats the 5 px spacing of control272 in a helper of its own, so the token box and
        ' title index spacing can be changed independently.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the same Editors loading image that control303 sets for the report viewer, again
        ' in a separate helper.
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' Like the time edit, the token box has its Spacing set to 0 alongside its stylesheet
        ' settings.
        __ctrl.Spacing = 0
        Me.__BuildControl__control275(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control276(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control277(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        ' The track bar is configured entirely on the control itself. No helper is called, and
        ' only the value tooltip position is set beyond the shared stylesheet settings.
        __ctrl.ValueToolTipPosition = DevExpress.Web.ASPxClasses.ValueToolTipPosition.None
        __ctrl.CssPostfix = "iOS"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        ' Content in the tree list customization window is aligned to the top of its cell.
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        ' The tree list takes its CSS path and postfix on its Styles object rather than on the
        ' control. Its sprite path goes on the Images object in control281.
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Me.__BuildControl__control280(__ctrl.CustomizationWindowContent)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/TreeList/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' The sprite path and the TreeList loading image both live on the same TreeListImages
        ' object, so this helper fills both.
        Me.__BuildControl__control282(__ctrl.LoadingPanel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
        ' Only horizontal grid lines are drawn between tree list rows.
        __ctrl.GridLines = System.Web.UI.WebControls.GridLines.Horizontal
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsLoadingPanel)
        ' The loading panel image sits above its text, as the chart also sets in control304.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        ' With the format "{0}", the current page number is shown bare, for example 3 for the
        ' third page, with no surrounding words.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control278(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
        ' The tree list gets no direct property assignments. All five of its settings go through
        ' helpers on Styles, Images, Settings, SettingsLoadingPanel and SettingsPager.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control279(__ctrl.Styles)
        Me.__BuildControl__control281(__ctrl.Images)
        Me.__BuildControl__control283(__ctrl.Settings)
        Me.__BuildControl__control284(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control285(__ctrl.SettingsPager)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "iOS"
        ' As with the tree list, the tree view CSS path and postfix go on its Styles object, not
        ' on the control.
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Nodes that load on demand use their own tvNodeLoading image, separate from the
        ' whole-control loading image set in control289.
        __ctrl.Url = "~/App_Themes/iOS/Web/tvNodeLoading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' Two distinct loading images are set: one for the panel covering the whole tree view and
        ' one for a single node.
        Me.__BuildControl__control289(__ctrl.LoadingPanel)
        Me.__BuildControl__control290(__ctrl.NodeLoadingPanel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        Me.__BuildControl__control287(__ctrl.Styles)
        Me.__BuildControl__control288(__ctrl.Images)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxUploadControl.ProgressStyle)
        ' The upload progress bar is fixed at 39 pixels high.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(39,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        ' NullText supplies the prompt shown while no file is chosen.
        __ctrl.NullText = "Browse.."
        Me.__BuildControl__control292(__ctrl.ProgressBarStyle)
        ' The progress bar style is the only nested setting the upload control receives.
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control293(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The validation summary receives only a CSS path and postfix, with no sprite path.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control294(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        ' The month edit is one of four scheduler editors, with control295, control306 and
        ' control307, that receive the same three settings and nothing more.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control295(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' Unlike control288, this helper sets only the sprite path on a TreeViewImages object; no
        ' loading images are assigned.
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control296(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
        ' The document map exposes its images as TreeViewImages, which is why it reuses that type
        ' with a helper of its own.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        ' The document map takes its CSS settings on the control itself, while the sprite path
        ' goes on its Images object through control297.
        Me.__BuildControl__control297(__ctrl.Images)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control298(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        ' The parameters panel takes all three stylesheet settings directly, with no nested
        ' helpers.
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control299(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        ' The report toolbar, like the tree list and tree view, receives its CSS settings through
        ' Styles and its sprite path through Images.
        Me.__BuildControl__control300(__ctrl.Styles)
        Me.__BuildControl__control301(__ctrl.Images)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control303(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control302(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.LoadingPanelText = ""
        ' Besides its loading image, the report viewer has its LoadingPanelText property assigned
        ' here.
        Me.__BuildControl__control303(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Chart/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control304(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
        __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        ' The chart has no sprite path set. Its loading image is placed above the text and taken
        ' from the Chart subfolder.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
        Me.__BuildControl__control305(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control306(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control307(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
        ' This follows the same cast-then-assign shape as the other scheduler editors: a
        ' mismatched control throws here, and a matching one is returned after three assignments.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function

End Class
End Namespace

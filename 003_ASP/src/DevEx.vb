' Applies one fixed set of DevEx theme settings to DevExpress web controls that arrive typed only
' as Control, with one builder function per control type. Each builder casts its argument to the
' concrete control, sets CSS and sprite paths and a CssPostfix where it uses them, and then passes
' nested style, image and pager objects to small Sub helpers that set spacing, colors, visibility
' and loading image URLs. The helpers change only the object they are given, and the class holds
' no fields here, so the builders do not depend on one another's call order. Every builder returns
' the same instance it received.
Option Infer On

Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports System.Web.UI

Namespace ASP
Partial Public Class DevEx
    Inherits PageTheme
    ''' <summary>
    ''' Themes a captcha. It sets the three theme paths, then passes the challenge image, the
    ''' refresh button style and the loading panel image to their own builder helpers.
    ''' </summary>
    Private Function __BuildControl__control11(ByVal ctrl As Control) As Control
        ' CType raises InvalidCastException if ctrl is any other control type. A Nothing argument
        ' passes the cast and then fails at the first property assignment. Every builder below
        ' casts the same way.
        Dim target As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
            ' The path keeps the literal {0} segment instead of a fixed folder name. The same
            ' string is assigned by every builder that sets a sprite or styles path.
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            ' Each builder that sets a postfix uses the same value, DevEx, so all themed controls
            ' share one set of class name suffixes.
            target.CssPostfix = "DevEx"
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            __BuildControl__control12(target.ChallengeImage)
            __BuildControl__control14(target.RefreshButtonStyle)
            __BuildControl__control15(target.LoadingPanelImage)
    ' Returns the argument itself, now configured, not a new control.
    Return target
    End Function

    ''' <summary>
    ''' A check box needs only the shared sprite path, postfix and styles path. It has no nested
    ''' objects to configure.
    ''' </summary>
    Private Function __BuildControl__control16(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.CssPostfix = "DevEx"
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    Return target
    End Function

    ''' <summary>
    ''' Uses the same three settings as the check box, assigned in a different order. The three
    ''' assignments are independent of each other, so the order has no effect.
    ''' </summary>
    Private Function __BuildControl__control17(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
    Return target
    End Function

    ''' <summary>
    ''' With three arguments, FromArgb gives an opaque color (alpha 255) with red 177, green 177 and
    ''' blue 184. The data view's disabled style gets the same value further down.
    ''' </summary>
    Private Sub __BuildControl__control19(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = Color.FromArgb(177, 177, 184)
    End Sub

    ''' <summary>
    ''' Themes a cloud control: the styles path, the postfix, three colors and the disabled text
    ''' color. No sprite path is set here.
    ''' </summary>
    Private Function __BuildControl__control18(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            ' ValueColor is the same RGB value as MaxColor (27, 63, 145). MinColor is the lighter
            ' 169, 185, 221.
            target.ValueColor = Color.FromArgb(27, 63, 145)
            target.MinColor = Color.FromArgb(169, 185, 221)
            target.MaxColor = Color.FromArgb(27, 63, 145)
            __BuildControl__control19(target.DisabledStyle)
    Return target
    End Function

    ''' <summary>
    ''' Color edit, date edit, drop-down edit, combo box and grid lookup all get Spacing 0 along
    ''' with the shared theme paths.
    ''' </summary>
    Private Function __BuildControl__control20(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.Spacing = 0
    Return target
    End Function

    ''' <summary>
    ''' The alias points to the same style object that was passed in, so setting ImageSpacing
    ''' through it changes the control's own loading panel style. Five other helpers repeat this
    ''' 5-pixel setting for other controls' loading panels.
    ''' </summary>
    Private Sub __BuildControl__control22(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __dxcontrol0 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            Dim __dxcontrol1 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol0.ImageSpacing = __dxcontrol1
    End Sub

    Private Sub __BuildControl__control23(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' The combo box loading image comes from the Editors folder. The data view, dock panel
            ' and document viewer use Web/Loading.gif, and the grid lookup uses
            ' GridView/Loading.gif.
            __ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Besides the shared paths and zero spacing, the combo box gets its loading panel style and
    ''' image set through two helpers.
    ''' </summary>
    Private Function __BuildControl__control21(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.Spacing = 0
            __BuildControl__control22(target.LoadingPanelStyle)
            __BuildControl__control23(target.LoadingPanelImage)
    Return target
    End Function

    ''' <summary>
    ''' Makes the first page button visible. The last page button and the All button get the same
    ''' setting below.
    ''' </summary>
    Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            __ctrl.Visible = True
    End Sub

    Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the pager summary and also sets its Position to Inside.
    ''' </summary>
    Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            __ctrl.Visible = False
            __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Inside
    End Sub

    Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Visible = True
    End Sub

    ''' <summary>
    ''' Turns on numeric page buttons and sets the page number format to just {0}. If the page
    ''' number is substituted into {0}, page 3 shows as 3 with no other text. It then configures the
    ''' first, last, summary and All buttons.
    ''' </summary>
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)
            __ctrl.ShowNumericButtons = True
            __ctrl.CurrentPageNumberFormat = "{0}"
            __BuildControl__control26(__ctrl.FirstPageButton)
            __BuildControl__control27(__ctrl.LastPageButton)
            __BuildControl__control28(__ctrl.Summary)
            __BuildControl__control29(__ctrl.AllButton)
    End Sub

    Private Sub __BuildControl__control30(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub

    Private Sub __BuildControl__control31(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __dxcontrol2 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            Dim __dxcontrol3 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol2.ImageSpacing = __dxcontrol3
    End Sub

    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = Color.FromArgb(177, 177, 184)
    End Sub

    ''' <summary>
    ''' Themes a data view. It sets 4-pixel spacing between items and 2-pixel spacing around the
    ''' pager panel, and justifies the pager. It then configures the pager, the loading image and
    ''' style, and the disabled style.
    ''' </summary>
    Private Function __BuildControl__control24(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            ' This alias and the later one refer to target itself, so ItemSpacing and
            ' PagerPanelSpacing are set on the data view.
            Dim __dxcontrol4 As DevExpress.Web.ASPxDataView.ASPxDataView = target
            Dim __dxcontrol5 As Unit = New Unit(4, UnitType.Pixel)
            __dxcontrol4.ItemSpacing = __dxcontrol5
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            Dim __dxcontrol6 As DevExpress.Web.ASPxDataView.ASPxDataView = target
            Dim __dxcontrol7 As Unit = New Unit(2, UnitType.Pixel)
            __dxcontrol6.PagerPanelSpacing = __dxcontrol7
            target.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
            __BuildControl__control25(target.PagerSettings)
            __BuildControl__control30(target.LoadingPanelImage)
            __BuildControl__control31(target.LoadingPanelStyle)
            __BuildControl__control32(target.DisabledStyle)
    Return target
    End Function

    ''' <summary>
    ''' Sets 1 pixel of spacing on a calendar header. The date navigator's header helper below does
    ''' the same thing.
    ''' </summary>
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            Dim __dxcontrol8 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
            Dim __dxcontrol9 As Unit = New Unit(1, UnitType.Pixel)
            __dxcontrol8.Spacing = __dxcontrol9
    End Sub

    ''' <summary>
    ''' The only calendar setting changed on a date edit is its header style. All other calendar
    ''' properties keep their defaults.
    ''' </summary>
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
            __BuildControl__control35(__ctrl.HeaderStyle)
    End Sub

    ''' <summary>
    ''' Themes a date edit with the shared paths and zero spacing, then reaches its calendar header
    ''' through the CalendarProperties helper.
    ''' </summary>
    Private Function __BuildControl__control33(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.Spacing = 0
            __BuildControl__control34(target.CalendarProperties)
    Return target
    End Function

    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            Dim __dxcontrol10 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
            Dim __dxcontrol11 As Unit = New Unit(1, UnitType.Pixel)
            __dxcontrol10.Spacing = __dxcontrol11
    End Sub

    ''' <summary>
    ''' Passes the date navigator's header style to the 1-pixel spacing helper. This matches the
    ''' date edit's calendar header.
    ''' </summary>
    Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
            __BuildControl__control38(__ctrl.HeaderStyle)
    End Sub

    ''' <summary>
    ''' Themes a date navigator with the shared paths. Its header spacing is set through Properties,
    ''' not on the control itself.
    ''' </summary>
    Private Function __BuildControl__control36(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __BuildControl__control37(target.Properties)
    Return target
    End Function

    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' For the dock panel, the sprite path goes on the Images object, and the styles path and
    ''' postfix go on the Styles object.
    ''' </summary>
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __BuildControl__control41(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __dxcontrol12 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            Dim __dxcontrol13 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol12.ImageSpacing = __dxcontrol13
    End Sub

    Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
            __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            __ctrl.CssPostfix = "DevEx"
            __BuildControl__control43(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' The dock panel gets no theme paths directly. They reach it only through its Images and
    ''' Styles helpers, and hot tracking is turned off.
    ''' </summary>
    Private Function __BuildControl__control39(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)
            target.EnableHotTrack = False
            __BuildControl__control40(target.Images)
            __BuildControl__control42(target.Styles)
    Return target
    End Function

    ''' <summary>
    ''' Sets the document viewer's toolbar pane height to 28 pixels.
    ''' </summary>
    Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
            Dim __dxcontrol14 As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles = __ctrl
            Dim __dxcontrol15 As Unit = New Unit(28, UnitType.Pixel)
            __dxcontrol14.ToolbarPaneHeight = __dxcontrol15
    End Sub

    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes a document viewer with the shared paths, its splitter toolbar height and its loading
    ''' image.
    ''' </summary>
    Private Function __BuildControl__control44(ByVal ctrl As Control) As Control
        Dim target As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __BuildControl__control45(target.StylesSplitter)
            __BuildControl__control46(target.LoadingPanelImage)
    Return target
    End Function

    Private Function __BuildControl__control47(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.Spacing = 0
    Return target
    End Function

    ''' <summary>
    ''' For a file manager, the styles path and postfix are set on the Styles object, not on the
    ''' control.
    ''' </summary>
    Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
            __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            __ctrl.CssPostfix = "DevEx"
    End Sub

    ''' <summary>
    ''' Sets the sprite path and two different loading images: Loading.gif for the main loading
    ''' panel and tvNodeLoading.gif for loading folder nodes.
    ''' </summary>
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __ctrl.LoadingPanel.Url = "~/App_Themes/DevEx/Web/Loading.gif"
            __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/DevEx/Web/tvNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' The file manager is configured only through its Styles and Images helpers.
    ''' </summary>
    Private Function __BuildControl__control48(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
            __BuildControl__control49(target.Styles)
            __BuildControl__control50(target.Images)
    Return target
    End Function

    Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' The filter control's sprite path is set on its Images object, and its loading image comes
    ''' from the Editors folder.
    ''' </summary>
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __BuildControl__control53(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __dxcontrol16 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            Dim __dxcontrol17 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol16.ImageSpacing = __dxcontrol17
    End Sub

    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
            __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            __ctrl.CssPostfix = "DevEx"
    End Sub

    ''' <summary>
    ''' Sets zero cell spacing for button editors inside the filter control.
    ''' </summary>
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
    End Sub

    ''' <summary>
    ''' Themes a filter control through four nested objects: images, loading panel style, styles,
    ''' and the styles of its embedded editors.
    ''' </summary>
    Private Function __BuildControl__control51(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
            __BuildControl__control52(target.Images)
            __BuildControl__control54(target.LoadingPanelStyle)
            __BuildControl__control55(target.Styles)
            __BuildControl__control56(target.StylesEditors)
    Return target
    End Function

    ''' <summary>
    ''' Sets the group box caption text to an opaque color with red 161, green 163 and blue 170.
    ''' </summary>
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
            __ctrl.ForeColor = Color.FromArgb(161, 163, 170)
    End Sub

    Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
            __BuildControl__control60(__ctrl.Caption)
    End Sub

    ''' <summary>
    ''' Form layout styles go down two more levels, through LayoutGroupBox to Caption, to reach the
    ''' caption color.
    ''' </summary>
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
            __BuildControl__control59(__ctrl.LayoutGroupBox)
    End Sub

    ''' <summary>
    ''' Themes a form layout with the shared styles path and postfix, then sets its group box
    ''' caption color.
    ''' </summary>
    Private Function __BuildControl__control57(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            __BuildControl__control58(target.Styles)
    Return target
    End Function

    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/GridView/Loading.gif"
    End Sub

    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/GridView/StatusBarLoading.gif"
    End Sub

    ''' <summary>
    ''' Sets the grid lookup's grid sprite path and two loading images: GridView/Loading.gif for the
    ''' loading panel and StatusBarLoading.gif for loading on the status bar.
    ''' </summary>
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            __BuildControl__control63(__ctrl.LoadingPanel)
            __BuildControl__control64(__ctrl.LoadingPanelOnStatusBar)
    End Sub

    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' The filter control inside the grid lookup gets only a loading image URL. Unlike the
    ''' standalone filter control, it gets no sprite path.
    ''' </summary>
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            __BuildControl__control66(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    ''' <summary>
    ''' Only the embedded grid's pager is changed, and only its page number format, which is the
    ''' same {0} format the data view uses.
    ''' </summary>
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
            __BuildControl__control68(__ctrl.SettingsPager)
    End Sub

    ''' <summary>
    ''' Puts 5 pixels between a grid header's text and its sorting image.
    ''' </summary>
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            Dim __dxcontrol18 As DevExpress.Web.ASPxGridView.GridViewHeaderStyle = __ctrl
            Dim __dxcontrol19 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol18.SortingImageSpacing = __dxcontrol19
    End Sub

    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __dxcontrol20 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            Dim __dxcontrol21 As Unit = New Unit(5, UnitType.Pixel)
            __dxcontrol20.ImageSpacing = __dxcontrol21
    End Sub

    ''' <summary>
    ''' Sets the embedded grid's header sort image spacing and its loading panel spacing.
    ''' </summary>
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            __BuildControl__control70(__ctrl.Header)
            __BuildControl__control71(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Sets progress bars inside the grid lookup's embedded grid to 21 pixels high.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            Dim __dxcontrol22 As DevExpress.Web.ASPxEditors.ProgressBarStyle = __ctrl
            Dim __dxcontrol23 As Unit = New Unit(21, UnitType.Pixel)
            __dxcontrol22.Height = __dxcontrol23
    End Sub

    ''' <summary>
    ''' Sets button editor cell spacing and horizontal spin button spacing to zero, then sets the
    ''' progress bar height.
    ''' </summary>
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
            __ctrl.SpinButtonsHorizontalSpacing = 0
            __BuildControl__control73(__ctrl.ProgressBar)
    End Sub

    ''' <summary>
    ''' Themes a grid lookup. It sets the shared paths and zero spacing, then configures five parts
    ''' of its embedded grid: images, filter control images, pager, styles and editor styles.
    ''' </summary>
    Private Function __BuildControl__control61(ByVal ctrl As Control) As Control
        Dim target As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            target.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            target.CssPostfix = "DevEx"
            target.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            target.Spacing = 0
            __BuildControl__control62(target.GridViewImages)
            __BuildControl__control65(target.GridViewImagesFilterControl)
            __BuildControl__control67(target.GridViewProperties)
            __BuildControl__control69(target.GridViewStyles)
            __BuildControl__control72(target.GridViewStylesEditors)
    Return target
    End Function

End Class
End Namespace

' Applies a fixed look to DevExpress web controls: each Function taking a Control casts it to one
' control type, sets CSS file paths, a CSS postfix and sizes, and returns that same instance.
' Before returning, it passes nested objects such as styles, images, paddings and pager options to
' small Subs, which change them in place. Those Subs touch only the object they receive and hold
' no state, so they can run in any order. The parameterless Functions at the end each build and
' return a new SchedulerColorSchema of six colours.
Namespace ASP
Partial Public Class iOS
	Inherits System.Web.UI.PageTheme

	''' <summary>
	''' The CType cast fails with InvalidCastException unless the control is an ASPxPageControl. The
	''' width is 100 percent of its container, with tabs centred along the bottom edge. The three
	''' helpers then style the tabs and the loading panel, and the same pageControl object is
	''' returned.
	''' </summary>
	Private Function __BuildControl__control172(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim pageControl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
		pageControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		pageControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		' This control gets the postfix "TabBar", while every other builder in this class that
		' sets a postfix uses "iOS". This postfix is the only one that differs here.
		pageControl.CssPostfix = "TabBar"
		pageControl.Width = System.Web.UI.WebControls.Unit.Percentage(100)
		pageControl.TabAlign = DevExpress.Web.ASPxTabControl.TabAlign.Center
		pageControl.TabPosition = DevExpress.Web.ASPxTabControl.TabPosition.Bottom
		Me.__BuildControl__control173(pageControl.TabStyle)
		Me.__BuildControl__control174(pageControl.LoadingPanelImage)
		Me.__BuildControl__control175(pageControl.LoadingPanelStyle)
		Return pageControl
	End Function

	''' <summary>
	''' Hides the pager's summary text, so the pager shows only page items.
	''' </summary>
	Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
		__ctrl.Visible = False
	End Sub

	''' <summary>
	''' Casts to ASPxPager and shares the same styles.css and sprite.css path templates used
	''' elsewhere in this class. Items sit 2 pixels apart with no separators drawn. The summary is
	''' switched off through helper 177.
	''' </summary>
	Private Function __BuildControl__control176(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim pager As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)
		' The format is just "{0}", so the current page shows as the bare number, for example "3"
		' for page 3, with no other text.
		pager.CurrentPageNumberFormat = "{0}"
		pager.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		pager.CssPostfix = "iOS"
		pager.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		pager.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
		pager.ShowSeparators = False
		Me.__BuildControl__control177(pager.Summary)
		Return pager
	End Function

	Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/PivotGrid/Loading.gif"
	End Sub

	Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/PivotGrid/pcHeaderBack.png"
	End Sub

	Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/PivotGrid/tvNodeLoading.gif"
	End Sub

	''' <summary>
	''' Points the pivot grid images at the shared sprite template. It then sets three separate
	''' image URLs: the loading panel, the customization fields background and the tree view node
	''' loading image. All three are PivotGrid assets rather than the Web assets used by the popup
	''' and menu builders.
	''' </summary>
	Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		Me.__BuildControl__control180(__ctrl.LoadingPanel)
		Me.__BuildControl__control181(__ctrl.CustomizationFieldsBackground)
		Me.__BuildControl__control182(__ctrl.TreeViewNodeLoadingPanel)
	End Sub

	''' <summary>
	''' Uses the same bare "{0}" page number format as the standalone pager in builder 176, so both
	''' pagers display page numbers the same way.
	''' </summary>
	Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
		__ctrl.CurrentPageNumberFormat = "{0}"
	End Sub

	''' <summary>
	''' Leaves 5 pixels between the loading image and its text, the same spacing used for the popup
	''' loading panels in helpers 190 and 193.
	''' </summary>
	Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridLoadingPanelStyle)
		__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
	End Sub

	Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
		__ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		__ctrl.CssPostfix = "iOS"
		Me.__BuildControl__control185(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' The customization window size is set with plain integers (250 by 400), while the filter
	''' popup uses Unit.Pixel values because those properties have a different type. The filter
	''' popup opens at 350 by 300 but can shrink to 250 by 250. Any new minimum must stay at or
	''' below the opening size, or the popup would open smaller than its minimum.
	''' </summary>
	Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
		__ctrl.CustomizationWindowWidth = 250
		__ctrl.CustomizationWindowHeight = 400
		__ctrl.FilterPopupWindowWidth = System.Web.UI.WebControls.Unit.Pixel(350)
		__ctrl.FilterPopupWindowHeight = System.Web.UI.WebControls.Unit.Pixel(300)
		__ctrl.FilterPopupWindowMinHeight = System.Web.UI.WebControls.Unit.Pixel(250)
		__ctrl.FilterPopupWindowMinWidth = System.Web.UI.WebControls.Unit.Pixel(250)
	End Sub

	''' <summary>
	''' Sets a cell spacing of 0 for button editors inside the pivot grid, so their buttons sit
	''' flush against the edit area.
	''' </summary>
	Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
		__ctrl.ButtonEditCellSpacing = 0
	End Sub

	''' <summary>
	''' Casts to ASPxPivotGrid. Unlike the other control builders, it sets nothing on the grid
	''' itself. All styling goes through five helpers, covering images, pager options, styles,
	''' customization windows and editor styles, and the same grid object is returned.
	''' </summary>
	Private Function __BuildControl__control178(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim pivotGrid As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl, DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
		Me.__BuildControl__control179(pivotGrid.Images)
		Me.__BuildControl__control183(pivotGrid.OptionsPager)
		Me.__BuildControl__control184(pivotGrid.Styles)
		Me.__BuildControl__control186(pivotGrid.OptionsCustomization)
		Me.__BuildControl__control187(pivotGrid.StylesEditors)
		Return pivotGrid
	End Function

	Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
	End Sub

	Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
	End Sub

	''' <summary>
	''' Sets up a plain ASPxPopupControl with only theme paths and a loading panel. Builder 191 adds
	''' modal alert behaviour on top of the same base settings.
	''' </summary>
	Private Function __BuildControl__control188(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim popupControl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl, DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
		popupControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		popupControl.CssPostfix = "iOS"
		popupControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		Me.__BuildControl__control189(popupControl.LoadingPanelImage)
		Me.__BuildControl__control190(popupControl.LoadingPanelStyle)
		Return popupControl
	End Function

	''' <summary>
	''' Uses the same image URL as helper 189. It is a separate helper, so the alert popup's loading
	''' image can change without affecting the plain popup's.
	''' </summary>
	Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
	End Sub

	Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
	End Sub

	''' <summary>
	''' Builds the alert style popup. It starts with the same paths and postfix as builder 188, then
	''' makes the popup modal and draggable but not resizable, with a visible header and close
	''' button. It also adds the "dxpcAlert" CSS class.
	''' </summary>
	Private Function __BuildControl__control191(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim popupControl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl, DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
		popupControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		popupControl.CssPostfix = "iOS"
		popupControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		popupControl.AllowDragging = True
		' Closing is tied to the close button only, and ShowCloseButton below makes sure that
		' button is actually rendered. Turning ShowCloseButton off would leave this setting
		' without a visible button to act on.
		popupControl.CloseAction = DevExpress.Web.ASPxClasses.CloseAction.CloseButton
		popupControl.ShowCloseButton = True
		popupControl.ShowHeader = True
		popupControl.AllowResize = False
		popupControl.CssClass = "dxpcAlert"
		popupControl.Modal = True
		Me.__BuildControl__control192(popupControl.LoadingPanelImage)
		Me.__BuildControl__control193(popupControl.LoadingPanelStyle)
		Return popupControl
	End Function

	''' <summary>
	''' Moves root level submenus up by 11 units for the first item, the last item and the general Y
	''' offset alike, so every root submenu shifts by the same amount.
	''' </summary>
	Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemY = -11
		__ctrl.LastItemY = -11
		__ctrl.Y = -11
	End Sub

	''' <summary>
	''' Holds values identical to helper 195 but is applied to nested submenus, so root and nested
	''' submenus line up the same way. Each can be changed on its own.
	''' </summary>
	Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemY = -11
		__ctrl.LastItemY = -11
		__ctrl.Y = -11
	End Sub

	''' <summary>
	''' For top level items, pop out images get no spacing and drop down buttons get 6 pixels. The
	''' same pair of values is used in both normal and toolbar modes.
	''' </summary>
	Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
		__ctrl.PopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
		__ctrl.DropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(6)
		__ctrl.ToolbarPopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
		__ctrl.ToolbarDropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(6)
	End Sub

	''' <summary>
	''' Submenu items get 0 pixels for all four spacings. They differ from top level items (helper
	''' 197) only in the drop down button spacing, which is 6 there.
	''' </summary>
	Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
		__ctrl.PopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
		__ctrl.DropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
		__ctrl.ToolbarPopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
		__ctrl.ToolbarDropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
	End Sub

	Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Casts to ASPxPopupMenu and turns off submenu shadows. Helpers 195 and 196 set the submenu
	''' offsets, 197 and 198 give separate item styles to root and submenu items, and 199 sets the
	''' loading image.
	''' </summary>
	Private Function __BuildControl__control194(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim popupMenu As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxPopupMenu)
		popupMenu.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		popupMenu.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		popupMenu.CssPostfix = "iOS"
		popupMenu.ShowSubMenuShadow = False
		Me.__BuildControl__control195(popupMenu.RootItemSubMenuOffset)
		Me.__BuildControl__control196(popupMenu.ItemSubMenuOffset)
		Me.__BuildControl__control197(popupMenu.ItemStyle)
		Me.__BuildControl__control198(popupMenu.SubMenuItemStyle)
		Me.__BuildControl__control199(popupMenu.LoadingPanelImage)
		Return popupMenu
	End Function

	''' <summary>
	''' Sets a fixed 39 pixel height and theme CSS on the progress bar. It has no sprite path and no
	''' nested helpers, unlike most builders here.
	''' </summary>
	Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim progressBar As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxProgressBar)
		progressBar.Height = System.Web.UI.WebControls.Unit.Pixel(39)
		progressBar.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		progressBar.CssPostfix = "iOS"
		Return progressBar
	End Function

	Private Function __BuildControl__control201(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim radioButton As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButton)
		radioButton.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		radioButton.CssPostfix = "iOS"
		radioButton.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		Return radioButton
	End Function

	''' <summary>
	''' Sets the sprite classes for checked radio list items, with a separate class for the disabled
	''' state. Helper 204 does the same for unchecked items, so all four combinations of checked and
	''' enabled have their own class.
	''' </summary>
	Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
		__ctrl.SpriteProperties.CssClass = "dxEditors_edtRadioButtonListOn_iOS"
		__ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtRadioButtonListOnDisabled_iOS"
	End Sub

	Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
		__ctrl.SpriteProperties.CssClass = "dxEditors_edtRadioButtonListOff_iOS"
		__ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtRadioButtonListOffDisabled_iOS"
	End Sub

	''' <summary>
	''' Casts to ASPxRadioButtonList and places item text to the left of the buttons. Its checked
	''' and unchecked images come from the sprite classes set in helpers 203 and 204, not from image
	''' URLs.
	''' </summary>
	Private Function __BuildControl__control202(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim radioButtonList As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
		radioButtonList.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		radioButtonList.CssPostfix = "iOS"
		radioButtonList.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		radioButtonList.TextAlign = System.Web.UI.WebControls.TextAlign.Left
		Me.__BuildControl__control203(radioButtonList.CheckedImage)
		Me.__BuildControl__control204(radioButtonList.UncheckedImage)
		Return radioButtonList
	End Function

	''' <summary>
	''' Uses one image map for the rating items, with each item sized 26 by 25.
	''' </summary>
	Private Function __BuildControl__control205(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim ratingControl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl, DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
		ratingControl.ImageMapUrl = "~/App_Themes/iOS/Web/rcMapImage.png"
		ratingControl.ItemWidth = 26
		ratingControl.ItemHeight = 25
		Return ratingControl
	End Function

	Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
	End Sub

	Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
		__ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		__ctrl.CssPostfix = "iOS"
	End Sub

	''' <summary>
	''' Casts to ASPxRibbon and sets nothing on the control itself. The sprite path goes on the
	''' ribbon's Images object and the CSS path and postfix on its Styles object.
	''' </summary>
	Private Function __BuildControl__control206(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim ribbon As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl, DevExpress.Web.ASPxRibbon.ASPxRibbon)
		Me.__BuildControl__control207(ribbon.Images)
		Me.__BuildControl__control208(ribbon.Styles)
		Return ribbon
	End Function

	''' <summary>
	''' Sets a single Padding of 13 pixels, applied to the round panel content.
	''' </summary>
	Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.Padding = System.Web.UI.WebControls.Unit.Pixel(13)
	End Sub

	''' <summary>
	''' Sets Padding to 12 pixels and then gives PaddingTop 14. The header ends up with 14 pixels on
	''' top and 12 on the right, bottom and left.
	''' </summary>
	Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.Padding = System.Web.UI.WebControls.Unit.Pixel(12)
		__ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(14)
	End Sub

	Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
		Me.__BuildControl__control212(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Casts to ASPxRoundPanel and sets its theme paths. Content padding goes through helper 210
	''' and header padding through 211, which passes the header's Paddings object on to 212.
	''' </summary>
	Private Function __BuildControl__control209(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim roundPanel As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl, DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
		roundPanel.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		roundPanel.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		roundPanel.CssPostfix = "iOS"
		Me.__BuildControl__control210(roundPanel.ContentPaddings)
		Me.__BuildControl__control211(roundPanel.HeaderStyle)
		Return roundPanel
	End Function

	Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
		__ctrl.ButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(28)
	End Sub

	''' <summary>
	''' Sets the scheduler's CSS template and postfix. It then leaves 28 pixels between resource
	''' navigator buttons through helper 215.
	''' </summary>
	Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
		__ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
		__ctrl.CssPostfix = "iOS"
		Me.__BuildControl__control215(__ctrl.ResourceNavigator)
	End Sub

	Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/iOS/Scheduler/Loading.gif"
	End Sub

	''' <summary>
	''' Gives the scheduler images the shared sprite template and a Scheduler specific loading
	''' image, separate from the Web and PivotGrid loading images used elsewhere.
	''' </summary>
	Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
		Me.__BuildControl__control217(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Creates a new schema on every call, so each caller gets its own instance that it can change
	''' without affecting others. FromArgb with three arguments gives fully opaque colours. In this
	''' schema each border is darker than its cell: Cell 247, CellBorder 234, CellBorderDark 224 per
	''' component. The light set runs White, then 242, then 232.
	''' </summary>
	Private Function __BuildControl__control219() As DevExpress.XtraScheduler.SchedulerColorSchema
		Dim schema As New DevExpress.XtraScheduler.SchedulerColorSchema
		schema.Cell = System.Drawing.Color.FromArgb(247, 247, 247)
		schema.CellBorder = System.Drawing.Color.FromArgb(234, 234, 234)
		schema.CellBorderDark = System.Drawing.Color.FromArgb(224, 224, 224)
		schema.CellLight = System.Drawing.Color.White
		schema.CellLightBorder = System.Drawing.Color.FromArgb(242, 242, 242)
		schema.CellLightBorderDark = System.Drawing.Color.FromArgb(232, 232, 232)
		Return schema
	End Function

	''' <summary>
	''' Follows the same layout as builder 219, with a different colour set. CellLight is slightly
	''' higher than Cell in every component (240, 249, 229 against 232, 241, 222). Each border pair
	''' steps down from its cell.
	''' </summary>
	Private Function __BuildControl__control220() As DevExpress.XtraScheduler.SchedulerColorSchema
		Dim schema As New DevExpress.XtraScheduler.SchedulerColorSchema
		schema.Cell = System.Drawing.Color.FromArgb(232, 241, 222)
		schema.CellBorder = System.Drawing.Color.FromArgb(220, 229, 210)
		schema.CellBorderDark = System.Drawing.Color.FromArgb(211, 219, 201)
		schema.CellLight = System.Drawing.Color.FromArgb(240, 249, 229)
		schema.CellLightBorder = System.Drawing.Color.FromArgb(227, 236, 217)
		schema.CellLightBorderDark = System.Drawing.Color.FromArgb(218, 226, 208)
		Return schema
	End Function

	''' <summary>
	''' Again six colours, with CellLight above Cell in each component (237, 247, 249 against 229,
	''' 239, 241). CellBorder and CellBorderDark step down from Cell by about 10 per component at
	''' each step.
	''' </summary>
	Private Function __BuildControl__control221() As DevExpress.XtraScheduler.SchedulerColorSchema
		Dim schema As New DevExpress.XtraScheduler.SchedulerColorSchema
		schema.Cell = System.Drawing.Color.FromArgb(229, 239, 241)
		schema.CellBorder = System.Drawing.Color.FromArgb(218, 227, 229)
		schema.CellBorderDark = System.Drawing.Color.FromArgb(208, 217, 219)
		schema.CellLight = System.Drawing.Color.FromArgb(237, 247, 249)
		schema.CellLightBorder = System.Drawing.Color.FromArgb(225, 234, 236)
		schema.CellLightBorderDark = System.Drawing.Color.FromArgb(215, 224, 226)
		Return schema
	End Function

	''' <summary>
	''' This is the last of the four schemas and keeps the same ordering: CellLight above Cell, then
	''' border and dark border below each. For example, the red component runs 254 for CellLight,
	''' 246 for Cell, 233 for CellBorder and 223 for CellBorderDark.
	''' </summary>
	Private Function __BuildControl__control222() As DevExpress.XtraScheduler.SchedulerColorSchema
		Dim schema As New DevExpress.XtraScheduler.SchedulerColorSchema
		schema.Cell = System.Drawing.Color.FromArgb(246, 233, 223)
		schema.CellBorder = System.Drawing.Color.FromArgb(233, 221, 211)
		schema.CellBorderDark = System.Drawing.Color.FromArgb(223, 212, 202)
		schema.CellLight = System.Drawing.Color.FromArgb(254, 241, 230)
		schema.CellLightBorder = System.Drawing.Color.FromArgb(241, 228, 218)
		schema.CellLightBorderDark = System.Drawing.Color.FromArgb(231, 219, 209)
		Return schema
	End Function

End Class
End Namespace

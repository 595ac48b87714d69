Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class RedWine
    Inherits Global.System.Web.UI.PageTheme
    
    '''<summary>
    '''__BuildControl__control186 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control186(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' Applies the RedWine theme's settings to several kinds of DevExpress web controls: pivot
        ' grid, popup control, popup menu, progress bar, radio button, radio button list, rating
        ' control, ribbon, round panel and scheduler. Each Function that takes a Control casts it
        ' to one concrete control type, writes theme values such as CSS file paths, the "RedWine"
        ' CSS postfix and pixel sizes, hands nested settings objects to Sub helpers, and returns
        ' the same instance. The Sub helpers only change the object they are given, so each must
        ' receive a live property of the control being themed. For the scheduler, twelve
        ' parameterless Functions each build a new SchedulerColorSchema, and one Sub adds them in
        ' a fixed order after the schema collection has been cleared. Every method carries
        ' DebuggerNonUserCode, so the debugger steps over them by default.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        ' The three calls pass sub-objects of this same images object to 187, 188 and 189 for the
        ' customization field background, the loading panel and the tree view node loading panel;
        ' the helpers change those objects in place and return nothing.
        Me.__BuildControl__control187(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control188(__ctrl.LoadingPanel)
        Me.__BuildControl__control189(__ctrl.TreeViewNodeLoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control190 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        ' The path keeps a {0} format item that nothing here fills in, so it is stored exactly as
        ' written; the leading ~ marks the application root in ASP.NET virtual paths. The same
        ' styles.css and sprite.css paths recur for the other controls in this class, so a change
        ' of theme folder has to be made in each of them.
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' Every CssPostfix assignment in this class uses the same "RedWine" string; keep them
        ' equal when renaming the theme so all controls name the same postfix.
        __ctrl.CssPostfix = "RedWine"
    End Sub
    
    '''<summary>
    '''__BuildControl__control191 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
        ' Top is the same loading image position that the popup control, popup menu and scheduler
        ' set further down, so all four loading panels agree.
        __ctrl.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
    End Sub
    
    '''<summary>
    '''__BuildControl__control192 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        ' CurrentPageNumberFormat is a composite format string; with "{0}" the page number is
        ' shown with no surrounding text, so page 3 is rendered as just "3".
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    '''<summary>
    '''__BuildControl__control185 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' CType throws InvalidCastException when ctrl is neither an ASPxPivotGrid nor a type
        ' derived from it. A Nothing ctrl passes the cast unchanged and then fails with
        ' NullReferenceException at the first member access on the next line.
        Dim __ctrl As Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        ' Images, Styles, OptionsLoadingPanel and OptionsPager are each changed in place by their
        ' helper rather than replaced, so the grid must already hold a live instance of each one.
        Me.__BuildControl__control186(__ctrl.Images)
        Me.__BuildControl__control190(__ctrl.Styles)
        Me.__BuildControl__control191(__ctrl.OptionsLoadingPanel)
        Me.__BuildControl__control192(__ctrl.OptionsPager)
        ' Returns the cast reference, which is the very object passed in, now carrying the theme
        ' values.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control194 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' A direct file path with no {0} item, unlike the CSS paths. It points into the Web
        ' folder, while the scheduler's loading image further down comes from the Scheduler
        ' folder.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control193 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Same cast rule as the pivot grid: a control of another type raises InvalidCastException,
        ' and Nothing fails on the next line.
        Dim __ctrl As Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        ' Here the loading image position is set directly on the popup control. The pivot grid
        ' sets it through OptionsLoadingPanel and the scheduler through a SettingsLoadingPanel
        ' object, so the same setting lives in three different places.
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' LoadingPanelImage is an ImageProperties object; 194 sets only its Url and leaves its
        ' other members untouched.
        Me.__BuildControl__control194(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control196 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control196(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' Offsets for submenus opened from root items: X, FirstItemX and LastItemX are all 2, and
        ' Y, FirstItemY and LastItemY are all -2, so first, last and middle items get the same
        ' shift.
        __ctrl.FirstItemY = -2
        __ctrl.LastItemY = -2
        __ctrl.Y = -2
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
    '''<summary>
    '''__BuildControl__control197 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control197(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' Sets the same six values as 196 in a different order. The properties are independent, so
        ' the order has no effect, and root and nested submenus end up with identical offsets;
        ' changing one helper without the other makes them differ.
        __ctrl.FirstItemX = 2
        __ctrl.FirstItemY = -2
        __ctrl.LastItemX = 2
        __ctrl.LastItemY = -2
        __ctrl.X = 2
        __ctrl.Y = -2
    End Sub
    
    '''<summary>
    '''__BuildControl__control195 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The popup menu gets the same CSS path, sprite path, postfix and loading image position
        ' as the popup control, but no loading panel image URL.
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' RootItemSubMenuOffset goes to 196 and ItemSubMenuOffset goes to 197; each offset object
        ' is changed in place.
        Me.__BuildControl__control196(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control197(__ctrl.ItemSubMenuOffset)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control198 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Only the height, the CSS path and the postfix are themed here; the progress bar gets no
        ' sprite path, unlike most of the controls in this class.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxProgressBar)
        ' Unit(25, Pixel) gives a fixed height of 25 pixels that does not depend on font size.
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control199 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' TextSpacing is 2 pixels, the same value the radio button list sets below, so single
        ' radio buttons and lists stay consistent.
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control200 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Same cast-then-configure pattern; the four values match those of the single radio button
        ' one for one.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' Keep this 2-pixel value in step with the single radio button's TextSpacing if either one
        ' changes.
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control201 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The rating control gets no CSS path, postfix or sprite path; it is themed only through
        ' an image map and an item size.
        Dim __ctrl As Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        ' A direct PNG path in the Web folder, with no {0} item.
        __ctrl.ImageMapUrl = "~/App_Themes/RedWine/Web/rcMapImage.png"
        ' ItemWidth and ItemHeight are plain integers, both 31, so each rating item is square;
        ' changing one without the other makes the items rectangular.
        __ctrl.ItemWidth = 31
        __ctrl.ItemHeight = 31
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control203 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control203(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
    End Sub
    
    '''<summary>
    '''__BuildControl__control204 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control204(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonStyles)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
    End Sub
    
    '''<summary>
    '''__BuildControl__control202 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Like the pivot grid, the ribbon is themed only through its Images and Styles
        ' sub-objects, which 203 and 204 change in place.
        Dim __ctrl As Global.DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,Global.DevExpress.Web.ASPxRibbon.ASPxRibbon)
        Me.__BuildControl__control203(__ctrl.Images)
        Me.__BuildControl__control204(__ctrl.Styles)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control206 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control206(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control205 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control205(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The round panel gets the usual CSS path, postfix and sprite path, plus a caption offset
        ' and content padding.
        Dim __ctrl As Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        ' Unit(-28, Pixel) is a negative offset, so the group box caption is moved 28 pixels in
        ' the direction opposite to the one a positive GroupBoxCaptionOffsetY would use.
        __ctrl.GroupBoxCaptionOffsetY = New Global.System.Web.UI.WebControls.Unit(-28, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' 206 writes one general Padding value of 14 pixels, unlike 232 and 233, which set
        ' individual sides.
        Me.__BuildControl__control206(__ctrl.ContentPaddings)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control210 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control210(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' Sets 4 pixels of ImageSpacing on the scheduler menu's submenu items only; the caller
        ' passes just the SubMenuItem style.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control209 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control209(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.SchedulerMenuStyles)
        ' Only SubMenuItem of the scheduler menu styles is changed; the other menu styles keep the
        ' values they already had.
        Me.__BuildControl__control210(__ctrl.SubMenuItem)
    End Sub
    
    '''<summary>
    '''__BuildControl__control212 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control212(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' This helper is applied to CalendarFooter, giving it 17 pixels, while CalendarHeader gets
        ' 1 pixel from 213. The helper numbers do not follow header-then-footer order, so check
        ' the caller in 211 before editing either value.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(17, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control213 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control213(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control211 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control211(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
        ' Footer goes to 212 and header to 213; swapping these two calls would swap the 17-pixel
        ' and 1-pixel spacings.
        Me.__BuildControl__control212(__ctrl.CalendarFooter)
        Me.__BuildControl__control213(__ctrl.CalendarHeader)
    End Sub
    
    '''<summary>
    '''__BuildControl__control208 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control208(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        ' FromArgb with three arguments gives a fully opaque color (alpha 255) from red 138, green
        ' 10 and blue 55. Each literal is converted to Byte and then to Integer; the Byte step
        ' makes an out-of-range constant such as 300 fail to compile under Option Strict instead
        ' of reaching FromArgb.
        __ctrl.SelectionColor = Global.System.Drawing.Color.FromArgb(CType(CType(138,Byte),Integer), CType(CType(10,Byte),Integer), CType(CType(55,Byte),Integer))
        ' The menu styles and the form editor styles are nested objects of the scheduler styles
        ' and are changed in place by 209 and 211.
        Me.__BuildControl__control209(__ctrl.Menu)
        Me.__BuildControl__control211(__ctrl.FormEditors)
    End Sub
    
    '''<summary>
    '''__BuildControl__control215 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The scheduler's loading image comes from the Scheduler folder, not the Web folder used
        ' by the popup control.
        __ctrl.Url = "~/App_Themes/RedWine/Scheduler/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control214 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control214(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' The sprite path is set on the images object here, while the scheduler's CSS path and
        ' postfix are set on its styles object in 208.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Me.__BuildControl__control215(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control216 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control216(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
        ' Top matches the loading image position used by the pivot grid, popup control and popup
        ' menu.
        __ctrl.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
    End Sub
    
    '''<summary>
    '''__BuildControl__control218 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Each schema Function builds a fresh SchedulerColorSchema, so the twelve entries added by
        ' 217 are distinct objects and editing one schema's colors changes only its own slot.
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Each schema sets six colors: Cell, CellBorder and CellBorderDark, and the matching
        ' CellLight, CellLightBorder and CellLightBorderDark. In this first schema the borders
        ' fall channel by channel below the cell: Cell is (238,244,245), CellBorder is
        ' (198,224,234) and CellBorderDark is (147,195,211).
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(238,Byte),Integer), CType(CType(244,Byte),Integer), CType(CType(245,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(198,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(234,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(195,Byte),Integer), CType(CType(211,Byte),Integer))
        ' Color.White is (255,255,255), so CellLight here is at or above Cell's (238,244,245) on
        ' every channel.
        __ctrl.CellLight = Global.System.Drawing.Color.White
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(235,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(198,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(240,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control219 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Second schema. Cell (255,246,201) sits below CellLight (255,250,226) on green and blue
        ' and equals it on red, the same light-above-cell pattern as the first schema.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(246,Byte),Integer), CType(CType(201,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(221,Byte),Integer), CType(CType(175,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(208,Byte),Integer), CType(CType(152,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(226,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(212,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(200,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control220 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Third schema. Cell (228,249,211) with CellLight (241,252,232); every CellLight channel
        ' is at least the matching Cell channel.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(201,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(193,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(185,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(174,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(252,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(218,Byte),Integer), CType(CType(241,Byte),Integer), CType(CType(212,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control221 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Fourth schema. Blue is 255 in both Cell (210,227,255) and CellLight (231,240,255), so
        ' only red and green differ between the two.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(210,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(255,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(179,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(236,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(194,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(231,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(255,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(245,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(203,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(241,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control222 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Fifth schema. Cell (218,212,248) against CellLight (235,232,251); the border colors run
        ' lower, e.g. CellBorderDark (157,182,228).
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(218,Byte),Integer), CType(CType(212,Byte),Integer), CType(CType(248,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(179,Byte),Integer), CType(CType(197,Byte),Integer), CType(CType(236,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(182,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(251,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(245,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(203,Byte),Integer), CType(CType(216,Byte),Integer), CType(CType(241,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control223 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Sixth schema. Cell (207,250,216) against CellLight (229,252,234); green stays close to
        ' the top of the 0 to 255 range in both.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(207,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(216,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(209,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(178,Byte),Integer), CType(CType(225,Byte),Integer), CType(CType(194,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(229,Byte),Integer), CType(CType(252,Byte),Integer), CType(CType(234,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(243,Byte),Integer), CType(CType(230,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(222,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control224 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Seventh schema. Green is 254 in both Cell (248,254,201) and CellLight (251,254,226), so
        ' mainly the blue channel separates them.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(254,Byte),Integer), CType(CType(201,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(193,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(218,Byte),Integer), CType(CType(178,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(251,Byte),Integer), CType(CType(254,Byte),Integer), CType(CType(226,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(235,Byte),Integer), CType(CType(214,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control225 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Eighth schema. Cell (250,220,222) against CellLight (251,230,232); red differs by only 1
        ' while green and blue differ by 10.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(220,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(215,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(195,Byte),Integer), CType(CType(204,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(251,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(231,Byte),Integer), CType(CType(214,Byte),Integer), CType(CType(221,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control226 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Ninth schema. Cell (208,213,206) against CellLight (225,230,222); the three channels
        ' stay within 7 of each other in every color of this schema.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(208,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(206,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(199,Byte),Integer), CType(CType(193,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(185,Byte),Integer), CType(CType(184,Byte),Integer), CType(CType(179,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(225,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(214,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(202,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(200,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control227 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Tenth schema. Green and blue are equal in Cell (167,236,236), CellBorder (148,222,222),
        ' CellLight (200,243,243) and CellLightBorder (178,231,231).
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(167,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(236,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(148,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(156,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(243,Byte),Integer), CType(CType(243,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(178,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(231,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(161,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(230,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control228 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Eleventh schema. Cell (211,201,231) against CellLight (224,216,237); blue is the highest
        ' channel in each of its six colors.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(211,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(231,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(202,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(221,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(186,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(205,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(216,Byte),Integer), CType(CType(237,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(203,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(233,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control229 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Gainsboro is the named color (220,220,220). Every other color in this last schema also
        ' has equal red, green and blue, e.g. CellLight (228,228,228), which sits above Cell on
        ' each channel.
        __ctrl.Cell = Global.System.Drawing.Color.Gainsboro
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(202,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(202,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(189,Byte),Integer), CType(CType(189,Byte),Integer), CType(CType(189,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control217 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control217(ByVal __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchemaCollection)
        ' Adds the schemas in a fixed order from 218 through 229, so index 0 holds the first
        ' schema and index 11 the Gainsboro-based one; reordering these calls changes which schema
        ' sits at each index. In all twelve, CellLight is at least as high as Cell on every
        ' channel.
        Dim schemaColor As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control218()
        ' One variable is reused for all twelve schemas. Add receives the current object before
        ' the variable is reassigned, so reassigning it does not change entries already in the
        ' collection.
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control219()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control220()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control221()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control222()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control223()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control224()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control225()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control226()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control227()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control228()
        __ctrl.Add(schemaColor)
        schemaColor = Me.__BuildControl__control229()
        __ctrl.Add(schemaColor)
    End Sub
    
    '''<summary>
    '''__BuildControl__control207 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control207(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Same cast rule as the other control Functions: a control of another type raises
        ' InvalidCastException.
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control208(__ctrl.Styles)
        Me.__BuildControl__control214(__ctrl.Images)
        Me.__BuildControl__control216(__ctrl.OptionsLoadingPanel)
        ' Clearing first makes the collection hold exactly the twelve schemas that 217 adds;
        ' without it the Add calls would append to whatever schemas were already there.
        __ctrl.ResourceColorSchemas.Clear
        ' Must run after the Clear above, since 217 only ever adds entries and never removes them.
        Me.__BuildControl__control217(__ctrl.ResourceColorSchemas)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control232 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Sets bottom 0, left 16 and top 8 pixels; PaddingRight is not assigned here and keeps its
        ' current value.
        __ctrl.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(16, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control233 method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control233(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Sets only PaddingRight, 60 pixels; top, bottom and left keep their current values.
        __ctrl.PaddingRight = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
End Class
End Namespace

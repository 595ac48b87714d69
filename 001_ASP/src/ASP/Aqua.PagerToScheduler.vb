' Applies the Aqua theme's fixed appearance settings to DevExpress web controls: a pager, pivot
' grid, popup, popup menu, progress bar, radio button and radio list, rating control, ribbon,
' round panel, scheduler and site-map levels. Each function that takes a Control casts it to one
' concrete control type and sets CSS file paths, the "Aqua" postfix and sizes on it. It then
' passes the control's nested style, image, option or padding objects to smaller subs, which set
' values on those objects through the references they receive. The functions returning
' LevelProperties instead build new objects and hand them back. Nothing is kept on the class
' between calls, so all state lives in the objects passed in or returned.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxSiteMapControl

Namespace ASP
    
    Partial Public Class Aqua
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' CType raises InvalidCastException if the control is not an ASPxPager, so a control of
        ''' the wrong type is not skipped. Every builder here that takes a Control follows the same
        ''' cast, set and return shape. This one fills the Summary and the four navigation buttons
        ''' through separate builders, then returns the same instance it was given, now styled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control177(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl,Global.DevExpress.Web.ASPxPager.ASPxPager)
            ' The path keeps a literal {0} segment and is repeated word for word across many
            ' controls in this class. A change to the theme folder layout has to be made in every
            ' copy, with the {0} segment kept as it is.
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            ' Used as a composite format string, "{0}" shows the page number alone, so page 3
            ' prints as "3". Putting text around the placeholder, as in "Page {0}", would change
            ' the current-page label.
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.ShowNumericButtons = true
            Me.__BuildControl__control178(__ctrl.Summary)
            Me.__BuildControl__control179(__ctrl.NextPageButton)
            Me.__BuildControl__control180(__ctrl.PrevPageButton)
            Me.__BuildControl__control181(__ctrl.FirstPageButton)
            Me.__BuildControl__control182(__ctrl.LastPageButton)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Only the stylesheet path and postfix are set on the pivot grid styles. No individual
        ''' style entry is touched here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
            ' The loading image sits above its text, the same position given to the popup, the
            ' popup menu and the scheduler loading panels below.
            __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
            ' This uses the same "{0}" format as the standalone pager, so page numbers in the
            ' pivot grid pager and the plain pager read alike.
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        
        ''' <summary>
        ''' This sub and the next two each set one app-relative URL. Because "~/" resolves from the
        ''' web application root, these GIFs must exist under App_Themes/Aqua/PivotGrid in the
        ''' deployed site.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/PivotGrid/pcHeaderBack.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/PivotGrid/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/PivotGrid/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Sets the sprite stylesheet, then sends three image slots to the subs above: the
        ''' customization-field background, the main loading panel and the tree-view node loading
        ''' image. The loading panel slot takes the general ImageProperties type, while the other
        ''' two take PivotGridImageProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            Me.__BuildControl__control188(__ctrl.CustomizationFieldsBackground)
            Me.__BuildControl__control189(__ctrl.LoadingPanel)
            Me.__BuildControl__control190(__ctrl.TreeViewNodeLoadingPanel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Editors inside the pivot grid get their own loading GIF from the Editors folder,
        ''' separate from the PivotGrid one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorImages)
            Me.__BuildControl__control192(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Nothing is set on the pivot grid itself. All the work goes to its Styles,
        ''' OptionsLoadingPanel, OptionsPager, Images and ImagesEditors objects, each changed
        ''' through the reference passed to its sub, so no assignment back to the grid is needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control183(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
            Me.__BuildControl__control184(__ctrl.Styles)
            Me.__BuildControl__control185(__ctrl.OptionsLoadingPanel)
            Me.__BuildControl__control186(__ctrl.OptionsPager)
            Me.__BuildControl__control187(__ctrl.Images)
            Me.__BuildControl__control191(__ctrl.ImagesEditors)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' The popup gets the shared stylesheet, sprite and postfix settings plus a top-positioned
        ''' loading image. Its image comes from the Web folder, the same file the popup menu uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control193(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
            Me.__BuildControl__control194(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' All six offsets for root-level submenus are +2 on X and -2 on Y, covering the first
        ''' item, the last item and the general case alike.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemY = -2
            __ctrl.LastItemY = -2
            __ctrl.Y = -2
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' This sub holds the same six values as the root offset, only listed in a different order,
        ''' so nested and root-level submenus open at the same shift. Editing just one of the two
        ''' subs would make them differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.FirstItemY = -2
            __ctrl.LastItemX = 2
            __ctrl.LastItemY = -2
            __ctrl.X = 2
            __ctrl.Y = -2
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' The popup menu passes its root-item offset, nested-item offset and loading image to
        ''' three separate subs. Both offset subs must stay in step to keep submenu placement
        ''' uniform.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control195(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
            Me.__BuildControl__control196(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control197(__ctrl.ItemSubMenuOffset)
            Me.__BuildControl__control198(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Only the height is fixed, at 25 px. Width is not set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control199(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxProgressBar)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The radio button and the radio button list below receive identical settings, including 2
        ''' px of spacing between the box and its text. A change to one would normally be mirrored
        ''' in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control200(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButton)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control201(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The item size is given as plain integers, 17 by 17, rather than as Unit values like the
        ''' pixel sizes elsewhere. The image map is a PNG in the Web folder of the theme.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control202(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            __ctrl.ImageMapUrl = "~/App_Themes/Aqua/Web/rcMapImage.png"
            __ctrl.ItemWidth = 17
            __ctrl.ItemHeight = 17
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
        End Sub
        
        ''' <summary>
        ''' Sprite settings go to the ribbon's Images object and stylesheet settings to its Styles
        ''' object. Nothing is set on the ribbon control directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control203(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,Global.DevExpress.Web.ASPxRibbon.ASPxRibbon)
            Me.__BuildControl__control204(__ctrl.Images)
            Me.__BuildControl__control205(__ctrl.Styles)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' Setting Padding gives 14 px on all four sides of the round panel's content.
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The caption offset is negative, -28 px on Y, which moves the group-box caption the other
        ''' way along that axis from a positive value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control206(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            __ctrl.CssPostfix = "Aqua"
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-28, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control207(__ctrl.ContentPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' This is the only setting applied to the scheduler menu: 4 px between a submenu item's
        ''' image and its content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerMenuStyles)
            Me.__BuildControl__control211(__ctrl.SubMenuItem)
        End Sub
        
        ''' <summary>
        ''' The calendar footer and header in scheduler form editors get different spacing values,
        ''' 17 px and 1 px. The next sub sets the header value and the one after assigns both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
            Me.__BuildControl__control213(__ctrl.CalendarFooter)
            Me.__BuildControl__control214(__ctrl.CalendarHeader)
        End Sub
        
        ''' <summary>
        ''' The view navigator and the view selector below both use 2 px button spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' FromArgb with three arguments builds an opaque color, alpha 255, from red 255, green 215
        ''' and blue 101. Each component passes through Byte, so it must lie in 0–255, and a
        ''' constant outside that range would not convert. After the color, the menu, form-editor,
        ''' navigator and selector style groups are filled by their own subs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
            __ctrl.CssPostfix = "Aqua"
            __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(215,Byte),Integer), CType(CType(101,Byte),Integer))
            Me.__BuildControl__control210(__ctrl.Menu)
            Me.__BuildControl__control212(__ctrl.FormEditors)
            Me.__BuildControl__control215(__ctrl.ViewNavigator)
            Me.__BuildControl__control216(__ctrl.ViewSelector)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Aqua/Scheduler/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' The scheduler's sprite stylesheet is set first, then its loading panel image is pointed
        ''' at the Scheduler folder's GIF.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
            Me.__BuildControl__control218(__ctrl.LoadingPanel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
            __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Top
        End Sub
        
        ''' <summary>
        ''' The scheduler builder styles the Styles, Images and OptionsLoadingPanel objects in that
        ''' order, then returns the same control it was given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control208(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.ASPxScheduler)
            Me.__BuildControl__control209(__ctrl.Styles)
            Me.__BuildControl__control217(__ctrl.Images)
            Me.__BuildControl__control219(__ctrl.OptionsLoadingPanel)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the bottom padding to 0, the left to 16 and the top to 8 px for child nodes. The
        ''' right padding is left untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Only the right node padding is set, at 60 px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The current node is shown in bold. The level built further down sets Bold to false for
        ''' its own font.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
            __ctrl.Font.Bold = true
        End Sub
        
        ''' <summary>
        ''' Sets image spacing to 10 px and node spacing to 8 px, then fills the child-node
        ''' paddings, node paddings and current-node style through the three subs above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control222(__ctrl.ChildNodesPaddings)
            Me.__BuildControl__control223(__ctrl.NodePaddings)
            Me.__BuildControl__control224(__ctrl.CurrentNodeStyle)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The column separator is 8 px wide. Its Paddings object is set to 0 on all sides by the
        ''' next sub.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control226(__ctrl.Paddings)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control229(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Builds a new LevelProperties on each call, with 20 px node spacing against 8 px in the
        ''' DefaultLevelProperties sub and Bold set to false explicitly. Node paddings are 7 px left
        ''' and 1 px bottom. Child paddings are 10 px bottom, 12 px left and 17 px top.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control228() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim obj As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            obj.NodeSpacing = New System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel)
            obj.Font.Bold = false
            Me.__BuildControl__control229(obj.NodePaddings)
            Me.__BuildControl__control230(obj.ChildNodesPaddings)
            Return obj
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control233(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            ' The bullet comes from a sprite picked by CSS class name. The class ends in the same
            ' "Aqua" suffix that is used as CssPostfix throughout this class.
            __ctrl.CssClass = "dxWeb_smBullet_Aqua"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control232(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control233(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' Returns a new LevelProperties whose image uses the bullet sprite class. This function
        ''' and the three like it each create their own object, so the levels never share one
        ''' instance, and changing one level's image does not affect the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control231() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim obj As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Me.__BuildControl__control232(obj.Image)
            Return obj
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_smBullet_Aqua"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control236(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' This function has the same content as the one above, with its own new object and the
        ''' same bullet sprite class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control234() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim obj As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Me.__BuildControl__control235(obj.Image)
            Return obj
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control239(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_smBullet_Aqua"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control239(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' This function also has the same content, with its own new object and the same bullet
        ''' sprite class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control237() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim obj As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Me.__BuildControl__control238(obj.Image)
            Return obj
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_smBullet_Aqua"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control242(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' This is the last function of the same kind. It builds a separate LevelProperties whose
        ''' image uses the shared bullet sprite class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control240() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim obj As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Me.__BuildControl__control241(obj.Image)
            Return obj
        End Function
    End Class
    
End Namespace

' Applies the DevEx theme's settings to a set of DevExpress web controls. Each Function that takes
' a Control casts it to one control type, sets CSS file paths, a CSS postfix, sprite paths, sizes
' and spacings, and returns the same instance. The Subs set values on style, image, padding and
' loading-panel objects that a control exposes, and the Functions call them after their own
' top-level assignments. Site-map level entries are built as new LevelProperties objects and
' added, in a fixed order, to a collection that has just been cleared. None of these members reads
' or writes a field, and every value is a literal, so applying a member to a control again writes
' the same settings.
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxClasses

Namespace ASP
Partial Public Class DevEx
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Sets the popup menu's loading-panel ImageSpacing to 5 pixels. The 5D literal is a Double
    ''' because Unit is built from a Double plus an explicit Pixel unit type. The scheduler and
    ''' spell-checker loading panels use the same 5-pixel value, so change all three together if
    ''' they should stay matched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Points the popup menu's loading-panel image at the gif in the theme's Web folder. The
    ''' leading ~ is the ASP.NET application-root prefix, so the path does not depend on where the
    ''' application is mounted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' CType throws InvalidCastException if a control of another type is passed in. A Nothing
    ''' argument passes the cast and then fails with NullReferenceException on the first property
    ''' assignment. After the paths and the pop-out flag, the helpers receive the item style, both
    ''' submenu offset objects and the loading-panel style and image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxMenu.ASPxPopupMenu
        targetControl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        ' Every CssFilePath and SpriteCssFilePath in these members uses this same pattern with a
        ' {0} placeholder. The loading-panel images name concrete folders instead.
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' Every control here that sets a postfix uses this same value, so renaming it means
        ' changing each of these assignments.
        targetControl.CssPostfix = "DevEx"
        ' DefaultBoolean.True is an explicit setting, unlike DefaultBoolean.Default, which leaves
        ' the choice to the control.
        targetControl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        ' The helpers are given property values of the menu, not the menu itself, so each one can
        ' only change the object it receives.
        Me.__BuildControl__control184(targetControl.ItemStyle)
        Me.__BuildControl__control185(targetControl.ItemSubMenuOffset)
        Me.__BuildControl__control186(targetControl.RootItemSubMenuOffset)
        Me.__BuildControl__control187(targetControl.LoadingPanelStyle)
        Me.__BuildControl__control188(targetControl.LoadingPanelImage)
        ' Assigning to the function name sets the return value, so the caller gets back the same
        ' reference it passed in, now configured.
        __BuildControl__control183 = targetControl
    End Function
    
    ''' <summary>
    ''' Fixes the progress bar at 21 pixels high and gives it the shared CSS path and postfix.
    ''' Unlike most controls here, it gets no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control189(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxProgressBar
        targetControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        targetControl.Height = New System.Web.UI.WebControls.Unit(21D, System.Web.UI.WebControls.UnitType.Pixel)
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.CssPostfix = "DevEx"
        __BuildControl__control189 = targetControl
    End Function
    
    ''' <summary>
    ''' Gives the single radio button the shared sprite path, CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxRadioButton
        targetControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        targetControl.CssPostfix = "DevEx"
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __BuildControl__control190 = targetControl
    End Function
    
    ''' <summary>
    ''' Gives the radio button list the same three values as the single radio button, only in a
    ''' different assignment order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        targetControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.CssPostfix = "DevEx"
        __BuildControl__control191 = targetControl
    End Function
    
    ''' <summary>
    ''' Configures the rating control only through its image map URL and an item size of 26 wide by
    ''' 25 high. It gets no CSS path, sprite path or postfix, unlike the other controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        targetControl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        targetControl.ImageMapUrl = "~/App_Themes/DevEx/Web/rcMapImage.png"
        targetControl.ItemWidth = 26
        targetControl.ItemHeight = 25
        __BuildControl__control192 = targetControl
    End Function
    
    ''' <summary>
    ''' The ribbon's sprite path goes on its Images object, not on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' The ribbon's CSS path and postfix go on its Styles object, not on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
    End Sub
    
    ''' <summary>
    ''' The ribbon is themed only through its Images and Styles objects: the sprite path goes to one
    ''' helper, and the CSS path and postfix go to the other. The popup menu, by contrast, takes
    ''' these directly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxRibbon.ASPxRibbon
        targetControl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
        Me.__BuildControl__control194(targetControl.Images)
        Me.__BuildControl__control195(targetControl.Styles)
        __BuildControl__control193 = targetControl
    End Function
    
    ''' <summary>
    ''' Round-panel content paddings: 7 pixels left, 11 right, and 10 top and bottom. The header
    ''' paddings below use the same 7 and 11 horizontal values, so change both pairs together if
    ''' they are to stay equal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(7D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Header paddings keep the content's 7-pixel left and 11-pixel right values but use their own
    ''' vertical values: 1 top and 6 bottom.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(7D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Touches the header style only through its Paddings object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        Me.__BuildControl__control199(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Besides the shared paths and postfix, offsets the group-box caption by -19 pixels on Y and 6
    ''' on X. Content paddings are applied before the header style, and each helper receives a
    ''' separate object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        targetControl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.CssPostfix = "DevEx"
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        targetControl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-19D, System.Web.UI.WebControls.UnitType.Pixel)
        targetControl.GroupBoxCaptionOffsetX = New System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control197(targetControl.ContentPaddings)
        Me.__BuildControl__control198(targetControl.HeaderStyle)
        __BuildControl__control196 = targetControl
    End Function
    
    ''' <summary>
    ''' The resource navigator's button spacing is 2 pixels, one less than the view navigator's 3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(2D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets only the bottom padding of the popup-form content, to 10 pixels, through the style's
    ''' Paddings member. The other three sides are not assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The popup-form styles are changed only through their Content style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
        Me.__BuildControl__control205(__ctrl.Content)
    End Sub
    
    ''' <summary>
    ''' Scheduler loading-panel ImageSpacing is 5 pixels, the same as on the popup menu and the
    ''' spell checker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' For the scheduler, the CSS path and postfix live on its Styles object. Color.FromArgb with
    ''' three arguments gives alpha 255, so the selection color is fully opaque with red 226, green
    ''' 234 and blue 253. The nested helpers then run in this order: resource navigator, view
    ''' navigator, popup form, loading panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SelectionColor = System.Drawing.Color.FromArgb(226, 234, 253)
        Me.__BuildControl__control202(__ctrl.ResourceNavigator)
        Me.__BuildControl__control203(__ctrl.ViewNavigator)
        Me.__BuildControl__control204(__ctrl.PopupForm)
        Me.__BuildControl__control206(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' The scheduler's loading gif comes from the theme's Scheduler folder, not the Web folder used
    ''' by the popup menu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Scheduler/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Scheduler images get the shared sprite path plus the loading-panel image URL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        Me.__BuildControl__control208(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Styles are configured before Images. Each helper receives a different object of the
    ''' scheduler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxScheduler.ASPxScheduler
        targetControl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control201(targetControl.Styles)
        Me.__BuildControl__control207(targetControl.Images)
        __BuildControl__control200 = targetControl
    End Function
    
    ''' <summary>
    ''' Builds the first site-map level entry with no properties assigned, so index 0 of the
    ''' collection carries only the values a new LevelProperties object starts with.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        __BuildControl__control211 = levelProperties
    End Function
    
    ''' <summary>
    ''' Shows the level bullet through a sprite CSS class rather than an image URL. All five
    ''' configured levels use this same class name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_DevEx"
    End Sub
    
    ''' <summary>
    ''' Child-node paddings: 17 pixels left, 1 top and 0 bottom. The right padding is not assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Second level entry: 11-pixel ImageSpacing, the bullet sprite class and the 17/1/0 child-node
    ''' paddings. The builders control215, control218, control221 and control224 repeat these values
    ''' with their own helper pairs, so changing one level means editing only its pair, while
    ''' changing all of them means editing five.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        levelProperties.ImageSpacing = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control213(levelProperties.Image)
        Me.__BuildControl__control214(levelProperties.ChildNodesPaddings)
        __BuildControl__control212 = levelProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_DevEx"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Third level entry, with the same values as the second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        levelProperties.ImageSpacing = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control216(levelProperties.Image)
        Me.__BuildControl__control217(levelProperties.ChildNodesPaddings)
        __BuildControl__control215 = levelProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_DevEx"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Fourth level entry, with the same values as the second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        levelProperties.ImageSpacing = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control219(levelProperties.Image)
        Me.__BuildControl__control220(levelProperties.ChildNodesPaddings)
        __BuildControl__control218 = levelProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_DevEx"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Fifth level entry, with the same values as the second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        levelProperties.ImageSpacing = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control222(levelProperties.Image)
        Me.__BuildControl__control223(levelProperties.ChildNodesPaddings)
        __BuildControl__control221 = levelProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_DevEx"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sixth and last level entry, with the same values as the second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim levelProperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        levelProperties.ImageSpacing = New System.Web.UI.WebControls.Unit(11D, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control225(levelProperties.Image)
        Me.__BuildControl__control226(levelProperties.ChildNodesPaddings)
        __BuildControl__control224 = levelProperties
    End Function
    
    ''' <summary>
    ''' Adds the six entries in a fixed order: the empty one first, then the five configured ones.
    ''' Because the caller clears the collection beforehand, they end up at indexes 0 through 5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim levelPropertiesCollection As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection = Me.__BuildControl__control211()
        __ctrl.Add(levelPropertiesCollection)
        Dim levelPropertiesCollection0 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection0 = Me.__BuildControl__control212()
        __ctrl.Add(levelPropertiesCollection0)
        Dim levelPropertiesCollection1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection1 = Me.__BuildControl__control215()
        __ctrl.Add(levelPropertiesCollection1)
        Dim levelPropertiesCollection2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection2 = Me.__BuildControl__control218()
        __ctrl.Add(levelPropertiesCollection2)
        Dim levelPropertiesCollection3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection3 = Me.__BuildControl__control221()
        __ctrl.Add(levelPropertiesCollection3)
        Dim levelPropertiesCollection4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelPropertiesCollection4 = Me.__BuildControl__control224()
        __ctrl.Add(levelPropertiesCollection4)
    End Sub
    
    ''' <summary>
    ''' Column-separator paddings: 1 pixel right and 0 left. Top and bottom are not assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
        Me.__BuildControl__control228(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Sets the site-map control's shared paths and postfix, rebuilds its level collection, then
    ''' sets the column-separator paddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
        targetControl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        targetControl.CssPostfix = "DevEx"
        ' Clearing first means the six entries added next replace the collection's contents
        ' instead of being appended to them. Without this, applying the method twice to the same
        ' control would leave twelve entries.
        targetControl.LevelProperties.Clear()
        Me.__BuildControl__control210(targetControl.LevelProperties)
        Me.__BuildControl__control227(targetControl.ColumnSeparatorStyle)
        __BuildControl__control209 = targetControl
    End Function
    
    ''' <summary>
    ''' Spell-checker loading-panel ImageSpacing is 5 pixels, matching the other two loading panels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5D, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The spell checker's loading gif comes from its own SpellChecker folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/SpellChecker/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the shared CSS path, postfix and sprite path, then the loading-panel style and image.
    ''' The order follows the popup menu's pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
        targetControl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.CssPostfix = "DevEx"
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        Me.__BuildControl__control230(targetControl.LoadingPanelStyle)
        Me.__BuildControl__control231(targetControl.LoadingPanelImage)
        __BuildControl__control229 = targetControl
    End Function
    
    ''' <summary>
    ''' Gives the spin editor the shared sprite path, CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control232(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxSpinEdit
        targetControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        targetControl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        targetControl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        targetControl.CssPostfix = "DevEx"
        ' Spacing is set to 0, with no Unit type given, unlike the pixel values elsewhere.
        targetControl.Spacing = 0
        __BuildControl__control232 = targetControl
    End Function
    
    ''' <summary>
    ''' Sets only the sprite path on the splitter images object it receives. It returns nothing, so
    ''' the change lands on that object alone.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    End Sub
    
End Class
End Namespace

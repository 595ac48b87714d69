' Applies the Office2010Silver theme look to DevExpress web controls by setting the theme's CSS
' file path, sprite CSS path, CssPostfix, image URLs and pixel sizes. Each Function takes a
' Control, casts it to one control type, sets its values, passes nested style, image, offset and
' padding objects to small Sub helpers, and returns the same instance it received. The site map
' level Functions differ: they create new LevelProperties objects, which one collection builder
' appends in a fixed order. No method keeps state of its own; each touches only the object it
' receives or creates, so order matters only inside that collection builder.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Utils
Imports DevExpress.Web.ASPxPivotGrid.Rendering


Namespace ASP
    Partial Public Class Office2010Silver
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' Pivot grid entry point. CType throws InvalidCastException if ctrl is some other control
        ''' type, and a Nothing ctrl gets past the cast but fails at the first property read. It
        ''' then passes Images, OptionsPager, OptionsCustomization, Styles and StylesEditors to
        ''' their helpers one after another, and returns the cast reference, which is the object it
        ''' was given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control168(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
            Me.__BuildControl__control169(__ctrl.Images)
            Me.__BuildControl__control173(__ctrl.OptionsPager)
            Me.__BuildControl__control174(__ctrl.OptionsCustomization)
            Me.__BuildControl__control175(__ctrl.Styles)
            Me.__BuildControl__control177(__ctrl.StylesEditors)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The "~/" prefix makes this loading image URL relative to the application root rather
        ''' than to the requesting page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Five pixels of spacing beside the loading image. The popup menu and scheduler loading
        ''' panels use the same 5 px, so changing only one of them makes the panels differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Popup control: sets the theme stylesheet and sprite paths and the Office2010Silver
        ''' postfix, with the {0} token kept literally because nothing here formats the string. Hot
        ''' tracking is turned off. The two helpers above then set the loading panel image and
        ''' style, and the same control is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control178(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __ctrl.EnableHotTrack = false
            Me.__BuildControl__control179(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control180(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Both the pop-out image and the drop-down button get 10 px of spacing. A Unit built with
        ''' UnitType.Pixel renders as "10px".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' FirstItemX, LastItemX and X are plain integers, not Units, and all three are set to 2.
        ''' This helper receives ItemSubMenuOffset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Same values as the previous helper, but it receives RootItemSubMenuOffset, a separate
        ''' property of the menu. Editing only one of the two helpers makes root and nested sub-menu
        ''' offsets differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' The same 5 px loading-panel image spacing as the popup control uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Uses the same loading image in the Web folder as the popup control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Popup menu: it uses the same stylesheet, sprite path and postfix as the popup control.
        ''' Helpers then set item spacing, both sub-menu offsets, and the loading panel style and
        ''' image. Each helper receives a different property, so the order of these calls does not
        ''' change the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control181(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2010Silver"
            ' DefaultBoolean has three values (True, False, Default), so True sets pop-out images
            ' on explicitly instead of leaving the choice to the control's default.
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            Me.__BuildControl__control182(__ctrl.ItemStyle)
            Me.__BuildControl__control183(__ctrl.ItemSubMenuOffset)
            Me.__BuildControl__control184(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control185(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control186(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Progress bar: a fixed 21 px height plus the theme CSS path and postfix. Unlike the radio
        ''' button controls below, no sprite path is set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control187(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(21.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Radio button: it sets the sprite path, postfix and CSS path. The radio button list below
        ''' sets the same three values in a different order; each assignment is independent, so the
        ''' order has no effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control188(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Radio button list: the same three theme values as the single radio button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control189(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Rating control: its item images come from one map image in the Web folder. The item size
        ''' is 22 wide by 20 high.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control190(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            __ctrl.ImageMapUrl = "~/App_Themes/Office2010Silver/Web/rcMapImage.png"
            ' ItemWidth and ItemHeight take plain Integers, unlike the Unit-typed sizes elsewhere
            ' in this class.
            __ctrl.ItemWidth = 22
            __ctrl.ItemHeight = 20
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The ribbon's Images get only the sprite stylesheet path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' The ribbon's Styles get the stylesheet path and postfix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' Ribbon: nothing is set on the ribbon itself. It only passes Images and then Styles to
        ''' the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control191(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
            Me.__BuildControl__control192(__ctrl.Images)
            Me.__BuildControl__control193(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Round panel content paddings: 9 px left and 11 px right, which is 20 px across, and 10
        ''' px top and bottom, which is 20 px vertically.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Header paddings reuse the content's 9 px left and 11 px right, but are shallower: 3 px
        ''' top plus 6 px bottom gives 9 px vertically, against 20 px for the content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The header style only passes its Paddings object on to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
            Me.__BuildControl__control197(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Round panel: sets the theme paths and postfix, then the group box caption offsets, then
        ''' the content paddings and the header style through the helpers above. It returns the same
        ''' panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control194(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            ' Unit accepts a negative pixel value, so the caption's Y offset is -19 px while its X
            ' offset is a positive 6 px.
            __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-19.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.GroupBoxCaptionOffsetX = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control195(__ctrl.ContentPaddings)
            Me.__BuildControl__control196(__ctrl.HeaderStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Resource navigator buttons get zero spacing. View navigator buttons, in the next helper,
        ''' get 3 px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Only the bottom padding of the popup form content is set, to 10 px. Left, right and top
        ''' keep whatever values the Paddings object already had.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
            __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The popup form styles pass only their Content style to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
            Me.__BuildControl__control203(__ctrl.Content)
        End Sub
        
        ''' <summary>
        ''' The scheduler loading panel uses the same 5 px image spacing as the other loading panels
        ''' in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Scheduler styles: it sets the stylesheet path, postfix and selection color, then passes
        ''' the resource navigator, view navigator, popup form and loading panel styles to helpers,
        ''' in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            ' Color.FromArgb with three arguments gives an opaque color with alpha 255. Here red
            ' is 226, green 236 and blue 247, which is hex E2ECF7. Each constant must stay within
            ' the Byte range 0 to 255, or the Byte conversion is rejected.
            __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(247,Byte),Integer))
            Me.__BuildControl__control200(__ctrl.ResourceNavigator)
            Me.__BuildControl__control201(__ctrl.ViewNavigator)
            Me.__BuildControl__control202(__ctrl.PopupForm)
            Me.__BuildControl__control204(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' The scheduler's loading image comes from the Scheduler folder, not the Web folder used
        ''' by the popup control and popup menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Scheduler/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Scheduler images: it sets the sprite path, then the loading panel image through the
        ''' helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            Me.__BuildControl__control206(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Scheduler entry point: it fills Styles first, then Images, and returns the cast control.
        ''' It fails the same way as the other entry points on a wrong type or Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control198(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
            Me.__BuildControl__control199(__ctrl.Styles)
            Me.__BuildControl__control205(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Returns a new LevelProperties with no values changed, so the first entry the level
        ''' builder adds keeps every default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control209() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The bullet image is given by a sprite CSS class, not by a URL, so its appearance comes
        ''' from the sprite stylesheet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' Left 17 px, top 1 px, bottom 0 px. Right padding is never assigned and keeps its prior
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Creates a new LevelProperties with 11 px image spacing, then fills its Image and
        ''' ChildNodesPaddings through the two helpers above. Each call returns a fresh instance, so
        ''' the collection never holds one object twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control210() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control211(__ctrl.Image)
            Me.__BuildControl__control212(__ctrl.ChildNodesPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the same bullet sprite class as the other level image helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' Same child-node paddings as the other levels: 17 px left, 1 px top, 0 px bottom, with
        ''' right untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Identical to the builder above in every value. Only the helper methods it calls differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control213() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control214(__ctrl.Image)
            Me.__BuildControl__control215(__ctrl.ChildNodesPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the same bullet sprite class again, for the next level entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' The paddings repeat 17/1/0 px for left, top and bottom.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Another identical styled level. Changing the look of all levels means editing each of
        ''' these five builders and their helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control216() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control217(__ctrl.Image)
            Me.__BuildControl__control218(__ctrl.ChildNodesPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the same bullet sprite class, for the fourth styled level.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' The paddings repeat 17/1/0 px for left, top and bottom.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Another identical styled level, built from its own pair of helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control219() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control220(__ctrl.Image)
            Me.__BuildControl__control221(__ctrl.ChildNodesPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the same bullet sprite class, for the last styled level.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Silver"
        End Sub
        
        ''' <summary>
        ''' The paddings repeat 17/1/0 px for left, top and bottom. Right padding is again left
        ''' unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The last of the five identical styled level builders.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control222() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control223(__ctrl.Image)
            Me.__BuildControl__control224(__ctrl.ChildNodesPaddings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Appends six entries in a fixed order: the default-valued one from control209 goes to
        ''' index 0, and the five styled ones to indexes 1 through 5. Add appends rather than
        ''' replaces, so on a non-empty collection these land after the existing entries, and a
        ''' second call gives twelve entries. Reordering the calls changes which index holds the
        ''' default entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
            ' The unstyled entry comes first, so it takes index 0 of an empty collection.
            Dim levelproperties As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control209()
            __ctrl.Add(levelproperties)
            Dim levelproperties1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control210()
            __ctrl.Add(levelproperties1)
            Dim levelproperties2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control213()
            __ctrl.Add(levelproperties2)
            Dim levelproperties3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control216()
            __ctrl.Add(levelproperties3)
            Dim levelproperties4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control219()
            __ctrl.Add(levelproperties4)
            ' The last Add puts the final styled entry at index 5 when the collection started
            ' empty.
            Dim levelproperties5 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control222()
            __ctrl.Add(levelproperties5)
        End Sub
        
        ''' <summary>
        ''' Column separator paddings: 1 px right and 0 px left. Top and bottom are left unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The separator style only passes its Paddings object on to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
            Me.__BuildControl__control226(__ctrl.Paddings)
        End Sub
        
    End Class
    
End Namespace

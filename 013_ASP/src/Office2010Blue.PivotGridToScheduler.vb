' Sets theme appearance for a group of web controls: pivot grid pager text, popup control, popup
' menu, progress bar, radio buttons, rating control, ribbon, round panel, scheduler and site map
' levels. Each Function that takes a Control casts it to one concrete control type. It then writes
' theme values such as CSS file paths with a {0} placeholder, the Office2010Blue postfix, image
' URLs, pixel sizes and colors, and returns the same instance. Sub helpers receive one sub-object
' (a style, padding, offset or image property) and set values on it, so control flows from each
' Function down through its helpers in the order written. No state is kept between calls, and
' every value is a literal.
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing

Namespace ASP
Partial Class Office2010Blue
    Inherits System.Web.UI.PageTheme

#Region "Control Tree"
    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat this method as outside user code. With Just My
    ''' Code enabled, stepping passes over it and it is hidden from call stacks, so keep the
    ''' attribute on similar helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ' Each RGB component is a constant converted to Byte and then to Integer, so a literal
        ' outside 0 to 255 fails the Byte conversion at compile time. The three-argument FromArgb
        ' leaves alpha fully opaque.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(62,Byte),Integer), CType(CType(72,Byte),Integer), CType(CType(70,Byte),Integer))
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ' Built the same way as the page-number color but applied to the summary text, so each
        ' pager element can be recolored on its own.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(57,Byte),Integer), CType(CType(91,Byte),Integer))
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPagerStyles)
        ' PageNumber and Summary are styled in that order, though neither call reads anything the
        ' other writes; both set only ForeColor.
        Me.__BuildControl__control185(__ctrl.PageNumber)
        Me.__BuildControl__control186(__ctrl.Summary)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control174(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' Each line recasts ctrl to ASPxPivotGrid, so passing any other control type raises
' InvalidCastException on this first line before any property is changed.
Me.__BuildControl__control175(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).Images)
Me.__BuildControl__control179(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).OptionsPager)
Me.__BuildControl__control180(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).OptionsCustomization)
Me.__BuildControl__control181(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).Styles)
Me.__BuildControl__control183(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).StylesEditors)
' StylesPager goes through the pager helper above, which sets the page-number and summary text
' colors.
Me.__BuildControl__control184(CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid).StylesPager)
' The same reference that came in is returned, so the caller keeps working with the control it
' passed.
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The ~ prefix makes the path application-relative. The popup menu below uses this same
        ' Web/Loading.gif, while the scheduler points at Scheduler/Loading.gif instead.
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' 5.0R is a Double literal, matching the Unit(Double, UnitType) constructor. The same
        ' 5-pixel gap is repeated for the popup menu and scheduler loading panels, so keep them in
        ' step when changing one.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control187(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The With block casts once and every dotted member below applies to that
        ' ASPxPopupControl; a control of another type throws InvalidCastException here.
        With CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            ' The {0} stays a literal format placeholder inside the path string. Any folder rename
            ' must keep it, and styles.css and sprite.css must both stay under the Office2010Blue
            ' folder.
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            ' Hot tracking is switched off only for the popup control; no other control in this
            ' class assigns EnableHotTrack.
            .EnableHotTrack = false
            ' The loading panel image and style are set through helpers that write onto the
            ' objects these two properties return.
            Me.__BuildControl__control188(.LoadingPanelImage)
            Me.__BuildControl__control189(.LoadingPanelStyle)
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' Both spacings are 10 pixels and reach every menu item through the shared ItemStyle.
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' FirstItemX, LastItemX and X are all 2, and control193 writes the same three values to
        ' the root offset, so nested and root submenus get identical horizontal offsets.
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control190(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssPostfix = "Office2010Blue"
            ' True is a Visual Basic keyword, so the enum member is written in brackets as [True].
            ' DefaultBoolean has a separate Default state, and this picks the explicit true value
            ' instead.
            .ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            Me.__BuildControl__control191(.ItemStyle)
            Me.__BuildControl__control192(.ItemSubMenuOffset)
            ' RootItemSubMenuOffset has its own helper even though its values match
            ' ItemSubMenuOffset, so the two can be tuned apart.
            Me.__BuildControl__control193(.RootItemSubMenuOffset)
            Me.__BuildControl__control194(.LoadingPanelStyle)
            Me.__BuildControl__control195(.LoadingPanelImage)
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control196(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
            ' Only the height is fixed, at 21 pixels; width is not assigned here.
            .Height = New System.Web.UI.WebControls.Unit(21.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control197(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The radio button and the radio button list receive the same three path and postfix
        ' values, only assigned in a different order.
        With CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssPostfix = "Office2010Blue"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control198(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control199(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            ' The rating control's look is set by a single image map URL; no CSS path or
            ' CssPostfix is assigned to it.
            .ImageMapUrl = "~/App_Themes/Office2010Blue/Web/rcMapImage.png"
            ' ItemWidth and ItemHeight are plain Integers, not Unit values, giving each rating
            ' item 22 by 20.
            .ItemWidth = 22
            .ItemHeight = 20
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
            ' For the ribbon, the sprite path sits on Images and the CSS path and postfix on
            ' Styles, not on the control itself, so two helpers are needed.
            Me.__BuildControl__control201(.Images)
            Me.__BuildControl__control202(.Styles)
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Content padding is 10 pixels on top and bottom, with 9 left and 11 right. The header
        ' paddings below reuse the same 9 and 11 horizontally.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Header paddings are uneven vertically: 3 pixels on top and 6 below.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        ' HeaderStyle exposes its own Paddings object, separate from ContentPaddings, so it is
        ' configured through a second helper.
        Me.__BuildControl__control206(__ctrl.Paddings)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control203(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            ' Unit accepts values from -32768 to 32767, so the negative -19 pixel vertical caption
            ' offset is valid. It is paired with a 6 pixel horizontal offset.
            .GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-19.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .GroupBoxCaptionOffsetX = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control204(.ContentPaddings)
            Me.__BuildControl__control205(.HeaderStyle)
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        ' Resource navigator buttons get 0 pixel spacing, while the view navigator helper below
        ' gives its buttons 3.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        ' Only the bottom padding of the popup form content is set. The other three sides keep
        ' whatever values they already hold.
        __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
        ' PopupFormStyles reaches its content padding through Content, so this chain is two
        ' helpers deep.
        Me.__BuildControl__control212(__ctrl.Content)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        With __ctrl
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            ' SelectionColor is built like the pager colors: three byte-range RGB components with
            ' full opacity.
            .SelectionColor = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(255,Byte),Integer))
            Me.__BuildControl__control209(.ResourceNavigator)
            Me.__BuildControl__control210(.ViewNavigator)
            Me.__BuildControl__control211(.PopupForm)
            ' The scheduler's loading panel uses the same 5-pixel image spacing as the popup
            ' control and popup menu.
            Me.__BuildControl__control213(.LoadingPanel)
            End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This loading image lives under the Scheduler folder, unlike the Web/Loading.gif used by
        ' the popup control and popup menu.
        __ctrl.Url = "~/App_Themes/Office2010Blue/Scheduler/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        With __ctrl
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            Me.__BuildControl__control215(.LoadingPanel)
            End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control207(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Styles are set before Images. The two helpers write to separate objects, so neither
        ' depends on the other's result.
        With CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxScheduler)
            Me.__BuildControl__control208(.Styles)
            Me.__BuildControl__control214(.Images)
            End With
Return ctrl
End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control218() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' Returns a fresh LevelProperties with nothing assigned, so the first entry added by
        ' control217 keeps its constructor defaults.
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The bullet image is given only a sprite CSS class, with no URL.
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' PaddingRight is never assigned, so it keeps the value the Paddings object already has.
        ' Left is 17, top 1 and bottom 0 pixels.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control219() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Each builder creates a new object, so the five styled levels share values but not
        ' instances. Editing one entry later leaves the others unchanged.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control220(__ctrl.Image)
        Me.__BuildControl__control221(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control222() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Identical in every value to control219: 11 pixel image spacing, the same bullet class,
        ' and child paddings of 17 left, 1 top and 0 bottom.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control223(__ctrl.Image)
        Me.__BuildControl__control224(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control225() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Same values again as control219 and control222, kept in a separate builder that returns
        ' its own instance.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control226(__ctrl.Image)
        Me.__BuildControl__control227(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control229(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control228() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Same values as the levels before it; only the helper methods called differ.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control229(__ctrl.Image)
        Me.__BuildControl__control230(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control232(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Blue"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control233(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control231() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Last of the five styled levels, with the same spacing, bullet class and child paddings
        ' as the others.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control232(__ctrl.Image)
        Me.__BuildControl__control233(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        ' Six entries are added in call order: one unstyled entry from control218, then five
        ' styled alike. Each entry's position in the collection follows this sequence, so
        ' inserting or removing a call shifts every later entry.
        Dim tmp As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' tmp is reused for each entry; every Add receives a different object because each builder
        ' creates its own.
        tmp = Me.__BuildControl__control218()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control219()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control222()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control225()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control228()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control231()
        __ctrl.Add(tmp)
    End Sub
#End Region

End Class
End Namespace

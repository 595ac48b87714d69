' Applies the Aqua theme's skin settings to DevExpress web controls: a memo, four menu variants, a
' nav bar, a news control, a page control and pager buttons. Each function that takes a Control
' casts it to one DevExpress type and assigns the shared CSS path, sprite path and "Aqua" postfix.
' It then passes nested style objects such as item styles, borders, offsets, loading images and
' pager settings to small subs, which set their properties in place. The same instance is then
' returned. No state is kept between calls, and each builder touches only the object it is given
' and that object's sub-objects.
Namespace ASP
Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme
#Region "#ASPxMemo"
    ''' <summary>
    ''' Forwards the memo's validation settings to the builder for their error frame style and sets
    ''' nothing else itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control136(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' ASPxMemo skin builder. The incoming control must be an ASPxMemo, or the CType throws
    ''' InvalidCastException. The function returns the same instance it received after styling it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
        ' The {0} placeholder stays in the path. Every builder here writes the same CssFilePath
        ' and SpriteCssFilePath pair, so moving the theme folder means editing each of them.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' The object returned by ValidationSettings is changed in place by the called sub, and
        ' nothing is assigned back to the property.
        Me.__BuildControl__control135(__ctrl.ValidationSettings)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxMenu"
    ''' <summary>
    ''' Root item style for the first menu skin: items are centred vertically, with 18px pop-out and
    ''' 12px drop-down spacing, and a smaller 5px for both in toolbar mode. For example, New
    ''' Unit(18.0!, Pixel) builds an 18-pixel Unit from a Single literal; the ! suffix marks the
    ''' Single.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(18.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(12.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' All four offsets are -1, so both the first item and later items of root submenus get the
    ''' same shift on both axes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = -1
        __ctrl.X = -1
        __ctrl.FirstItemY = -1
        __ctrl.Y = -1
    End Sub

    ''' <summary>
    ''' The same Loading.gif path is used by every menu skin, the news control and the page control,
    ''' while the nav bar uses nbLoading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' First ASPxMenu skin: pop-out images are on, a 7px gutter image spacing is set, and
    ''' separators are inserted everywhere with AutoSeparatorMode.All, unlike the RootOnly mode of
    ''' the second and third skins.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.GutterImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' DefaultBoolean is the DevExpress three-state flag (True, False, Default), so True forces
        ' pop-out images on instead of leaving the control's default.
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
        ' The three nested calls style separate sub-objects, so their order does not change the
        ' result.
        Me.__BuildControl__control139(__ctrl.ItemStyle)
        Me.__BuildControl__control140(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control141(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxMenu"
    ''' <summary>
    ''' Border for the second menu skin: 1px solid in RGB 174, 202, 240, the same triple this skin
    ''' uses for its separators and the page control uses for its content border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' Each component goes through CType to Byte and then to Integer, so a constant outside
        ' 0-255 would not compile. FromArgb with three arguments yields a fully opaque color.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
    End Sub

    ''' <summary>
    ''' Submenu panel style: background 249 on every channel, with separators in the same color as
    ''' the border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
        __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(249,Byte),Integer), CType(CType(249,Byte),Integer), CType(CType(249,Byte),Integer))
        __ctrl.SeparatorColor = System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
    End Sub

    ''' <summary>
    ''' Same -1 offsets as the first menu skin, on both axes and for first and later items alike.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = -1
        __ctrl.X = -1
        __ctrl.FirstItemY = -1
        __ctrl.Y = -1
    End Sub

    ''' <summary>
    ''' Root items repeat the first skin's vertical centring and its 18px and 12px spacings, add a
    ''' 5px image spacing, and set no toolbar spacings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(18.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(12.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Submenu items get a 7px image spacing, equal to this menu's GutterImageSpacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Second ASPxMenu skin, for a full-width bar: zero item spacing, separators only at root level
    ''' with 1px width, and a width of 100 percent of the container. After the scalar values, six
    ''' subs style the border, submenu panel, offsets, root and submenu item styles and loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GutterImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.SeparatorWidth = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' The separator color is also set on SubMenuStyle by the sub called below, so a color
        ' change must be made in both places to stay matched.
        __ctrl.SeparatorColor = System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        ' A Percentage Unit of 100.0! means the whole container width, not 100 pixels.
        ' ItemAutoWidth is set false alongside it.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0!, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.ItemAutoWidth = false
        Me.__BuildControl__control143(__ctrl.Border)
        Me.__BuildControl__control144(__ctrl.SubMenuStyle)
        Me.__BuildControl__control145(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control146(__ctrl.ItemStyle)
        Me.__BuildControl__control147(__ctrl.SubMenuItemStyle)
        Me.__BuildControl__control148(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxMenu"
    ''' <summary>
    ''' The third menu skin has no visible border: only a zero width is set, with no style or color.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' 11px drop-down spacing, one less than the 12px used by the first two menu skins.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(11.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Only the horizontal offsets are set here, including LastItemX, and the Y values keep
    ''' whatever they held before.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.X = -1
        __ctrl.LastItemX = -1
        __ctrl.FirstItemX = -1
    End Sub

    ''' <summary>
    ''' Submenu item text stays on one line because the three-state Wrap flag is set to False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Third ASPxMenu skin: 5px between items, root-only separators with a zero SeparatorHeight, no
    ''' border, and two CSS classes on the outer element.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Aqua"
        ' The two space-separated names both apply to the rendered element, so menuButtons and
        ' menuButtons_Aqua each take effect.
        __ctrl.CssClass = "menuButtons menuButtons_Aqua"
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control150(__ctrl.Border)
        Me.__BuildControl__control151(__ctrl.ItemStyle)
        Me.__BuildControl__control152(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control153(__ctrl.SubMenuItemStyle)
        Me.__BuildControl__control154(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxMenu"
    ''' <summary>
    ''' Loading image for the fourth menu skin, the only nested object that skin styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Fourth ASPxMenu skin: zero item spacing, a 7px gutter and pop-out images like the second
    ''' skin. It sets no width, border, separator mode or item styles, and only one CSS class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GutterImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.SeparatorColor = System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        __ctrl.CssClass = "menuLinks_Aqua"
        Me.__BuildControl__control156(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxNavBar"
    ''' <summary>
    ''' The nav bar alone uses nbLoading.gif rather than the shared Loading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/nbLoading.gif"
    End Sub

    ''' <summary>
    ''' ASPxNavBar skin: the shared CSS, sprite and postfix values plus its loading image, with no
    ''' other styling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control158(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxNewsControl"
    ''' <summary>
    ''' The right and left item panels each get 25px spacing from two separate subs, so both must be
    ''' changed together to keep the panels even.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(25.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(25.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Date spacing of 5px, smaller than the 7px header spacing set next.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Hides the news pager's summary text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        __ctrl.Visible = false
    End Sub

    ''' <summary>
    ''' The All, Next, Prev, First and Last buttons are each made visible with empty Text. The
    ''' parent pager settings turn on ShowDefaultImages in the same pass.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub

    ''' <summary>
    ''' "{0}" has nothing around the placeholder, so the current page shows as the bare number; for
    ''' example, page 3 renders as 3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.ShowDefaultImages = true
        Me.__BuildControl__control166(__ctrl.Summary)
        Me.__BuildControl__control167(__ctrl.AllButton)
        Me.__BuildControl__control168(__ctrl.NextPageButton)
        Me.__BuildControl__control169(__ctrl.PrevPageButton)
        Me.__BuildControl__control170(__ctrl.FirstPageButton)
        Me.__BuildControl__control171(__ctrl.LastPageButton)
    End Sub

    ''' <summary>
    ''' ASPxNewsControl skin: pager centred with zero panel spacing, loading image placed right, and
    ''' separate spacing for the item panels, date and header. The pager settings are styled last
    ''' through their own chain of subs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Center
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control160(__ctrl.ItemRightPanelStyle)
        Me.__BuildControl__control161(__ctrl.ItemLeftPanelStyle)
        Me.__BuildControl__control162(__ctrl.ItemDateStyle)
        Me.__BuildControl__control163(__ctrl.ItemHeaderStyle)
        Me.__BuildControl__control164(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control165(__ctrl.PagerSettings)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxPageControl"
    ''' <summary>
    ''' Padding sets 2px on every side, and then PaddingLeft and PaddingRight set the two sides to
    ''' 5px. The result is 2px top and bottom and 5px left and right.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(2.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Content border: 1px solid in the same RGB 174, 202, 240 used by the second menu skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
    End Sub

    ''' <summary>
    ''' The content style receives only a border and no other properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control175(__ctrl.Border)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' ASPxPageControl skin: 3px between tabs, plus the paddings, the bordered content style and
    ''' the loading image, each set through its own sub.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(3.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control173(__ctrl.Paddings)
        Me.__BuildControl__control174(__ctrl.ContentStyle)
        Me.__BuildControl__control176(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#ASPxPager"
    ''' <summary>
    ''' Hides the summary of an ASPxPager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        __ctrl.Visible = false
    End Sub

    ''' <summary>
    ''' Makes the Next button visible. Unlike the news control's pager, its Text is left unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Visible = true
    End Sub

    ''' <summary>
    ''' Makes the Prev button visible, leaving its Text unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Visible = true
    End Sub

    ''' <summary>
    ''' Makes the First button visible, leaving its Text unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = true
    End Sub

    ''' <summary>
    ''' Makes the Last button visible. There is no All-button counterpart in this group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = true
    End Sub

#End Region

End Class
End Namespace

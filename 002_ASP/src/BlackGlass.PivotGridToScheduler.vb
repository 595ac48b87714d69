Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class BlackGlass
    Inherits Global.System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control185(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        ' The leading ~ makes the Url relative to the application root, so the image must sit
        ' under App_Themes/BlackGlass/PivotGrid to be found. The method keeps no state and changes
        ' only the ImageProperties object it is handed.
        __ctrl.Url = "~/App_Themes/BlackGlass/PivotGrid/tvNodeLoading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control182(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' Nothing in this class formats the {0} in the path, so it stays in the string and the
        ' consumer of SpriteCssFilePath fills it in. The same placeholder recurs in every sprite
        ' and styles path below.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        ' Each of the three calls gets a different property of the Images object and changes it in
        ' place. None of them creates or returns a new object.
        Me.__BuildControl__control183(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control184(__ctrl.LoadingPanel)
        ' TreeViewNodeLoadingPanel gets only a Url, through __BuildControl__control185.
        Me.__BuildControl__control185(__ctrl.TreeViewNodeLoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotAreaStyle)
        ' The filter area style is built from two parts. __BuildControl__control188 sets vertical
        ' paddings and __BuildControl__control189 sets a background tiled across. Both change the
        ' objects this style exposes, so nothing is assigned back to the style.
        Me.__BuildControl__control188(__ctrl.Paddings)
        Me.__BuildControl__control189(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control188(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Only the top and bottom sides are set, 3 px each, which adds 6 px of vertical padding in
        ' total. Left and right keep whatever value they already had. The Unit constructor takes a
        ' Double and a UnitType, and here every value is whole pixels.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control189(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' RepeatX tiles the image along the horizontal axis only, so it spans the width of the
        ' filter area without repeating downward.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        __ctrl.ImageUrl = "~/App_Themes/BlackGlass/PivotGrid/pgFilterAreaBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control191(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This uses the same 3 px top and bottom as __BuildControl__control188, but on the field
        ' value style's own Paddings object. Because the two methods are separate, editing one
        ' leaves the other unchanged.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotFieldValueStyle)
        ' The field value style receives paddings only; no background or colors are set on it.
        Me.__BuildControl__control191(__ctrl.Paddings)
    End Sub

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control193(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' This is the same horizontal tiling as the filter area, but with the filter-panel image,
        ' and it goes to the filter button panel style.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        __ctrl.ImageUrl = "~/App_Themes/BlackGlass/PivotGrid/pgFilterPanelBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotFilterButtonPanelStyle)
        ' The filter button panel style gets only a background image, through
        ' __BuildControl__control193.
        Me.__BuildControl__control193(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Header paddings are set on all four sides: 4 px top and bottom, 5 px left and right.
        ' This adds 10 px to the width and 8 px to the height around the header content.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control197(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' This image goes to the header's HoverStyle, because __BuildControl__control194 passes
        ' HoverStyle to __BuildControl__control196, which calls this method.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        __ctrl.ImageUrl = "~/App_Themes/BlackGlass/PivotGrid/pgHeaderBackHot.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
        ' The parameter is typed AppearanceSelectedStyle, but the caller passes the header's
        ' HoverStyle. Only its background image is set, so its other properties keep their prior
        ' values.
        Me.__BuildControl__control197(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' This is the normal-state header background, the counterpart of the hover image set
        ' through __BuildControl__control196. Both tile horizontally.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        __ctrl.ImageUrl = "~/App_Themes/BlackGlass/PivotGrid/pgHeaderBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotHeaderStyle)
        ' The three calls do not depend on each other, because paddings, hover style and
        ' background image are separate sub-objects of the header style.
        Me.__BuildControl__control195(__ctrl.Paddings)
        Me.__BuildControl__control196(__ctrl.HoverStyle)
        Me.__BuildControl__control198(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridPopupWindowStyle)
        ' Each channel is converted to Byte and then widened back to Integer, so a constant
        ' outside 0 to 255 is rejected at compile time instead of wrapping. The three-argument
        ' FromArgb gives an opaque color, here R = G = B = 90, a dark gray text color.
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(CType(CType(90,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(90,Byte),Integer))
    End Sub

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        ' The "BlackGlass" postfix and the styles.css path also appear as literals in most other
        ' builders in this class. Renaming the theme folder or postfix therefore means editing
        ' each literal separately.
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        ' Five sub-styles are set here. CustomizationFieldsHeaderStyle goes to
        ' __BuildControl__control199, whose parameter is typed PivotGridPopupWindowStyle, and only
        ' its fore color is set.
        Me.__BuildControl__control187(__ctrl.FilterAreaStyle)
        Me.__BuildControl__control190(__ctrl.FieldValueStyle)
        Me.__BuildControl__control192(__ctrl.FilterButtonPanelStyle)
        Me.__BuildControl__control194(__ctrl.HeaderStyle)
        Me.__BuildControl__control199(__ctrl.CustomizationFieldsHeaderStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' This is the pivot grid entry point. CType throws InvalidCastException if the incoming
        ' control is not an ASPxPivotGrid. Otherwise the same instance is configured and returned,
        ' with no new control created. DebuggerNonUserCode makes the debugger step over these
        ' methods by default.
        Dim __ctrl As Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        ' Images are set before Styles. The two builders touch separate objects, so swapping the
        ' calls would give the same result.
        Me.__BuildControl__control182(__ctrl.Images)
        Me.__BuildControl__control186(__ctrl.Styles)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control201(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the loading image for the popup control. __BuildControl__control203 sets the
        ' identical path for the popup menu in its own method, so changing one does not change the
        ' other.
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' This follows the same cast, configure and return shape as the pivot grid builder. An
        ' argument that is not an ASPxPopupControl raises InvalidCastException before any property
        ' is set.
        Dim __ctrl As Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        ' Unlike the pivot grid, the popup control takes its sprite path, stylesheet path and
        ' postfix directly on itself, not on Images and Styles sub-objects.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        ' LoadingPanelImage is an ImageProperties object, and only its Url is set, by
        ' __BuildControl__control201.
        Me.__BuildControl__control201(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control203(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' This is the popup menu builder. Its settings match the popup control except for the
        ' target type. The two share no code, so a path changed in one stays unchanged in the
        ' other.
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control203(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The progress bar gets a fixed 25 px height plus the stylesheet path and postfix. Unlike
        ' the editors below, no sprite path is set.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxProgressBar
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxProgressBar)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control206(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This is the validation error text for the single radio button. The radio button list
        ' holds its own copy of the same text in __BuildControl__control208, so the two can
        ' diverge if only one is edited.
        __ctrl.ErrorText = "Error has occurred"
    End Sub

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' CType throws for anything other than an ASPxRadioButton. After the cast, the sprite
        ' path, stylesheet and validation settings are each set on a distinct property.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButton
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control206(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
    End Sub

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        ' A TextSpacing of 3 px is the only setting the list has that the single radio button
        ' builder lacks. The sprite, stylesheet, postfix and error text all match.
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control208(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The rating control builder sets only the image map and the item size. No CssPostfix or
        ' stylesheet path is assigned.
        Dim __ctrl As Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        __ctrl.ImageMapUrl = "~/App_Themes/BlackGlass/Web/rcMapImage.png"
        ' ItemWidth and ItemHeight take plain Integer values, 27 and 25, rather than Unit objects,
        ' so no UnitType is given.
        __ctrl.ItemWidth = 27
        __ctrl.ItemHeight = 25
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control211(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonImages)
        ' Ribbon images receive only the sprite sheet path; no individual image URL is set.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
    End Sub

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control212(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonStyles)
        ' Ribbon styles take the shared stylesheet path and postfix, with no per-element spacing
        ' or colors.
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
    End Sub

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The ribbon builder splits its configuration between Images and Styles, the same split
        ' the pivot grid builder uses.
        Dim __ctrl As Global.DevExpress.Web.ASPxRibbon.ASPxRibbon
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxRibbon.ASPxRibbon)
        Me.__BuildControl__control211(__ctrl.Images)
        Me.__BuildControl__control212(__ctrl.Styles)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The round panel builder mixes settings made directly on the control with two nested
        ' builders, one for content paddings and one for the header style.
        Dim __ctrl As Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        ' The caption offset is negative, -22 px. A Unit accepts negative values, so the caption
        ' moves opposite to a positive Y offset, which is upward in screen coordinates. The header
        ' set below is 23 px high.
        __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-22, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control214(__ctrl.ContentPaddings)
        Me.__BuildControl__control215(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control214(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Content paddings are 5 px top and bottom and 2 px left. The right side is not set, so
        ' only the left edge gains horizontal space here.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        ' The header height is fixed at 23 px. The paddings set next are 0 px top and bottom, so
        ' padding adds nothing to that vertical size.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(23, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control216(__ctrl.Paddings)
    End Sub

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control216(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Top and bottom are set to 0 px explicitly rather than left unset, which replaces any
        ' earlier value on this Paddings object. Only the left side gets space, 3 px.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control218(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        ' The scheduler's SelectionColor is RGB 189, 202, 213, an opaque light blue-gray. It is
        ' built with the same Byte-then-Integer conversion as the pivot grid fore color.
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SelectionColor = Global.System.Drawing.Color.FromArgb(CType(CType(189,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(213,Byte),Integer))
        ' Each of the four calls receives a distinct style object of the scheduler. The three
        ' navigators each get 3 px button spacing, and FormEditors gets the calendar spacings.
        Me.__BuildControl__control219(__ctrl.ResourceNavigator)
        Me.__BuildControl__control220(__ctrl.ViewSelector)
        Me.__BuildControl__control221(__ctrl.ViewNavigator)
        Me.__BuildControl__control222(__ctrl.FormEditors)
    End Sub

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control219(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        ' The 3 px button spacing is repeated in __BuildControl__control220 and
        ' __BuildControl__control221. Each copy lives in its own method, so each must be changed
        ' on its own.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control220(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control221(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control224(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' Calendar header spacing is 1 px, smaller than the 4 px given to the calendar footer and
        ' the fast-navigation footer.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control225(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control226(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        ' MonthYearSpacing is a different property from the Spacing set on the header and footer
        ' styles; it is 4 px here.
        __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control223(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control222(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
        ' Footer, header, fast-nav footer and fast-nav are built by four separate methods, even
        ' though three of them end up at 4 px. The call order here does not follow the method
        ' numbers.
        Me.__BuildControl__control223(__ctrl.CalendarFooter)
        Me.__BuildControl__control224(__ctrl.CalendarHeader)
        Me.__BuildControl__control225(__ctrl.CalendarFastNavFooter)
        Me.__BuildControl__control226(__ctrl.CalendarFastNav)
    End Sub

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control228(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The scheduler's loading image comes from the Scheduler folder, not the Web folder used
        ' by the popup control and popup menu.
        __ctrl.Url = "~/App_Themes/BlackGlass/Scheduler/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control227(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' Scheduler images get the shared sprite path plus one explicit loading panel image.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control228(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The cast throws for any control that is not an ASPxScheduler. Styles are set before
        ' Images, the reverse of the pivot grid, and neither call depends on the other.
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxScheduler
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control218(__ctrl.Styles)
        Me.__BuildControl__control227(__ctrl.Images)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' Unlike the control builders, this function takes no argument. It creates a new
        ' LevelProperties and returns it, so every call yields a separate object that the caller
        ' must keep.
        Dim __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Bullets are switched off for this level. The levels built by __BuildControl__control233
        ' and __BuildControl__control238 leave BulletStyle untouched and give their Image a sprite
        ' CSS class instead.
        __ctrl.BulletStyle = Global.DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
        ' Only the child-node top padding, 9 px, is set for this level; it gets no node paddings
        ' and no image.
        Me.__BuildControl__control232(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(9, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control234(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Child nodes of this level get 7 px top and 18 px left. __BuildControl__control239 uses
        ' 16 px left for its level, the only difference in child padding between the two.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(18, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control235(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Node paddings here are 6 px left, against 2 px in __BuildControl__control240.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control237(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        ' The same bullet CSS class literal is set in __BuildControl__control242, so editing one
        ' does not change the other.
        __ctrl.CssClass = "dxWeb_smBullet_BlackGlass"
    End Sub

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control236(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The bullet comes through the Image's SpriteProperties rather than its Url, so the
        ' picture is drawn from the sprite stylesheet by CSS class.
        Me.__BuildControl__control237(__ctrl.SpriteProperties)
    End Sub

    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ' Three sub-objects of the new level are configured in place before the level is returned.
        Me.__BuildControl__control234(__ctrl.ChildNodesPaddings)
        Me.__BuildControl__control235(__ctrl.NodePaddings)
        Me.__BuildControl__control236(__ctrl.Image)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' This has the same shape as __BuildControl__control233 but with smaller left paddings: 16
        ' px for child nodes and 2 px for nodes, against 18 and 6.
        Dim __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        Me.__BuildControl__control239(__ctrl.ChildNodesPaddings)
        Me.__BuildControl__control240(__ctrl.NodePaddings)
        Me.__BuildControl__control241(__ctrl.Image)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control239(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control240(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control241(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This method only calls the sprite setter, so the Url of this ImageProperties stays
        ' unset.
        Me.__BuildControl__control242(__ctrl.SpriteProperties)
    End Sub

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control242(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        ' This is the same bullet class as the level built by __BuildControl__control233, so the
        ' two levels show the same bullet picture.
        __ctrl.CssClass = "dxWeb_smBullet_BlackGlass"
    End Sub

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control245(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_smBullet_BlackGlass"
    End Sub
End Class
End Namespace

Namespace ASP
Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme
    
    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control65(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Takes the control as the base Control type that every builder in this class accepts, so
        ' the first step narrows it to the filter control before any of its sub-objects can be
        ' reached.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl
        ' CType throws InvalidCastException if the control is some other type. A Nothing argument
        ' passes through as Nothing, and then the property reads on the next lines fail with
        ' NullReferenceException.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
        ' Images, Styles and SettingsLoadingPanel are each read once and handed to a helper.
        ' Nothing is assigned back, so any change a helper makes lands on the object the control
        ' already holds.
        Me.__BuildControl__control66(__ctrl.Images)
        Me.__BuildControl__control68(__ctrl.Styles)
        Me.__BuildControl__control69(__ctrl.SettingsLoadingPanel)
        ' Returns the same instance it received, now themed, so the caller sees the changes
        ' whether it keeps the argument or the result.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        ' Color.FromArgb with three arguments builds an opaque color from red, green and blue.
        ' Each literal is forced through Byte first, so a value outside 0 to 255 would throw
        ' OverflowException here instead of wrapping. This is the innermost step of the chain that
        ' starts at control70.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(172,Byte),Integer), CType(CType(207,Byte),Integer))
    End Sub
    
    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        ' Hands the group box's Caption style one level further down. With control71 and control72
        ' this walks FormLayoutStyles to LayoutGroupBox to Caption, so the single color setting
        ' reaches the innermost style object.
        Me.__BuildControl__control73(__ctrl.Caption)
    End Sub
    
    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        ' Reads LayoutGroupBox from the styles collection and passes it on. No other part of
        ' FormLayoutStyles is touched here.
        Me.__BuildControl__control72(__ctrl.LayoutGroupBox)
    End Sub
    
    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The form layout builder follows the same pattern as the other Function builders: narrow
        ' the control, set its own properties, then delegate nested settings objects to Sub
        ' helpers.
        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout
        __ctrl = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        ' The {0} slot is a format placeholder left open, so this one path string is shared by
        ' many controls in this class. The leading tilde makes the path relative to the
        ' application root rather than to the page.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' Every builder in this class that sets CssFilePath also sets CssPostfix to the same theme
        ' name, so class names and stylesheet stay on one theme. Changing one without the other
        ' would split them.
        __ctrl.CssPostfix = "Aqua"
        ' Starts the Styles walk through control71, control72 and control73, which ends in the
        ' caption color.
        Me.__BuildControl__control71(__ctrl.Styles)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The main loading image for the grid lookup's inner grid comes from the GridView folder.
        ' control93 sets the same URL for the stand-alone grid view through a separate helper, so
        ' editing one leaves the other unchanged.
        __ctrl.Url = "~/App_Themes/Aqua/GridView/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The status-bar loading indicator uses a different file from the one in control76, so the
        ' two indicators can be styled apart.
        __ctrl.Url = "~/App_Themes/Aqua/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        ' Sprite stylesheet path with the same open {0} slot as the CSS paths. It is set on the
        ' images object here and set again on the lookup itself in control74.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' LoadingPanel and LoadingPanelOnStatusBar are separate ImageProperties objects, so each
        ' gets its own helper and URL.
        Me.__BuildControl__control76(__ctrl.LoadingPanel)
        Me.__BuildControl__control77(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    
    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The filter control inside the grid lookup takes its loading image from the Editors
        ' folder, not the GridView folder used in control76.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        ' FilterControlImages has just its LoadingPanel image changed here.
        Me.__BuildControl__control79(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
        ' ImagePosition.Right puts the loading image to the right of the loading text in the
        ' lookup's grid.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub
    
    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' With "{0}" as the whole format, the current page number is shown bare. For page 3 the
        ' pager renders "3" with no words around it.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
        ' Loading-panel settings and pager settings of the lookup's grid are configured by two
        ' independent helpers, control81 and control82.
        Me.__BuildControl__control81(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control82(__ctrl.SettingsPager)
    End Sub
    
    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        ' Unit(8, Pixel) gives an 8 pixel gap between the loading image and its text, matching
        ' control100 for the stand-alone grid.
        __fvalue = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        ' GridViewStyles has just its LoadingPanel style changed, through control84.
        Me.__BuildControl__control84(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        ' Progress bars inside the grid's editors are given a fixed height of 25 pixels.
        __fvalue = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        ' Calendar header spacing inside grid editors is set to 1 pixel.
        __fvalue = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        ' Both editor styles changed here, ProgressBar and CalendarHeader, are independent
        ' objects, so these two calls can run in either order.
        Me.__BuildControl__control86(__ctrl.ProgressBar)
        Me.__BuildControl__control87(__ctrl.CalendarHeader)
    End Sub
    
    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        ' Left padding of 4 pixels on the error text, applied inside the validation error frame
        ' set up by control89.
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        ' 4 pixels between the error image and the error text. The ErrorTextPaddings object gets
        ' its own left padding through control90 right after.
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = __fvalue
        Me.__BuildControl__control90(__ctrl.ErrorTextPaddings)
    End Sub
    
    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' ValidationSettings has just its ErrorFrameStyle changed, which leads on to control89 and
        ' control90.
        Me.__BuildControl__control89(__ctrl.ErrorFrameStyle)
    End Sub
    
    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The grid lookup builder is the widest in this class. It reaches the inner grid's images,
        ' properties and styles through properties prefixed GridView.
        Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup
        __ctrl = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        ' Sprite, CSS path and postfix are set on the lookup itself. The images object gets its
        ' own sprite path in control75.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' These six calls mirror control91's calls on the grid view, each through its own helper
        ' with matching values, so a theme change for grids has to be made on both paths to keep
        ' them alike.
        Me.__BuildControl__control75(__ctrl.GridViewImages)
        Me.__BuildControl__control78(__ctrl.GridViewImagesFilterControl)
        Me.__BuildControl__control80(__ctrl.GridViewProperties)
        Me.__BuildControl__control83(__ctrl.GridViewStyles)
        Me.__BuildControl__control85(__ctrl.GridViewStylesEditors)
        ' Validation settings go through control88 to control90, giving the lookup the same error
        ' frame spacing and padding that control127 gives the list box.
        Me.__BuildControl__control88(__ctrl.ValidationSettings)
        ' Returns the same cast instance that was passed in.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Main loading image for the stand-alone grid view, the same file that control76 sets for
        ' the lookup's grid.
        __ctrl.Url = "~/App_Themes/Aqua/GridView/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Status-bar loading image for the grid view, matching control77.
        __ctrl.Url = "~/App_Themes/Aqua/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        ' Sprite stylesheet path for the grid view's images, with the {0} slot left for the
        ' per-control folder.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' LoadingPanel and LoadingPanelOnStatusBar are each given their own URL by control93 and
        ' control94.
        Me.__BuildControl__control93(__ctrl.LoadingPanel)
        Me.__BuildControl__control94(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    
    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The grid view's filter control loads its image from the Editors folder, as control79
        ' does for the lookup.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        ' Changes only the LoadingPanel image of the filter control images.
        Me.__BuildControl__control96(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
        ' Loading image sits to the right of the text in the grid view, matching control81.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub
    
    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' Page number shown without surrounding text. Page 12 renders as "12".
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' 8 pixel gap between loading image and text in the grid view's loading panel.
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        ' Hands the grid view's LoadingPanel style to control100.
        Me.__BuildControl__control100(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        ' Editor progress bars in the grid view are 25 pixels high, the same as control86.
        __ctrl.Height = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        ' 1 pixel spacing in the calendar header of grid editors.
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        ' ProgressBar and CalendarHeader styles are set by two helpers that share no state.
        Me.__BuildControl__control102(__ctrl.ProgressBar)
        Me.__BuildControl__control103(__ctrl.CalendarHeader)
    End Sub
    
    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control91(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows the control to the grid view. A wrong type throws InvalidCastException before
        ' any property is set.
        Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        ' CSS path and postfix come first, then six helpers each take one settings or style object
        ' from the grid view.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' The helper order matches control74's, so the two grid paths can be compared side by side
        ' when editing.
        Me.__BuildControl__control92(__ctrl.Images)
        Me.__BuildControl__control95(__ctrl.ImagesFilterControl)
        Me.__BuildControl__control97(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control98(__ctrl.SettingsPager)
        Me.__BuildControl__control99(__ctrl.Styles)
        Me.__BuildControl__control101(__ctrl.StylesEditors)
        ' Returns the themed grid view.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        ' 5 pixels of spacing around the headline date.
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        ' Left panel spacing of 25 pixels. control107 applies the same value to the right panel
        ' through a separate helper.
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        ' Right panel spacing of 25 pixels, kept apart from control106 so the two panels can be
        ' changed independently.
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(7,System.Web.UI.WebControls.UnitType.Pixel)
        ' Header spacing of 7 pixels.
        __ctrl.Spacing = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        ' MaxLength is set to 300 along with the other headline layout settings below.
        __ctrl.MaxLength = 300
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' TailPosition.None and DateVerticalPosition.Top are enum choices. Changing either one
        ' changes layout, not the CSS files.
        __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.None
        __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
        ' Four style objects, DateStyle, LeftPanelStyle, RightPanelStyle and HeaderStyle, each get
        ' their own spacing helper.
        Me.__BuildControl__control105(__ctrl.DateStyle)
        Me.__BuildControl__control106(__ctrl.LeftPanelStyle)
        Me.__BuildControl__control107(__ctrl.RightPanelStyle)
        Me.__BuildControl__control108(__ctrl.HeaderStyle)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        ' Only the border color of the HTML editor's view area changes. The Byte conversions throw
        ' OverflowException for any component outside 0 to 255.
        __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(163,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(232,Byte),Integer))
    End Sub
    
    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        ' On the HTML editor, postfix and CSS path are set on its Styles object rather than on the
        ' control itself.
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' ViewArea is the one style object below Styles that gets further changes, through
        ' control111.
        Me.__BuildControl__control111(__ctrl.ViewArea)
    End Sub
    
    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' HTML editor loading image from the HtmlEditor folder.
        __ctrl.Url = "~/App_Themes/Aqua/HtmlEditor/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        ' Sprite path with the open {0} slot, then the loading image.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control113(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' File manager loading image from the Web folder.
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' A separate loading image for folder nodes in the file manager's tree.
        __ctrl.Url = "~/App_Themes/Aqua/Web/tvNodeLoading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        ' LoadingPanel and FolderContainerNodeLoadingPanel are two separate image objects with
        ' different files.
        Me.__BuildControl__control115(__ctrl.LoadingPanel)
        Me.__BuildControl__control116(__ctrl.FolderContainerNodeLoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control109(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        ' Width is a fixed Unit in pixels, so the editor does not resize with its container.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(723,System.Web.UI.WebControls.UnitType.Pixel)
        ' Styles, Images and ImagesFileManager are configured in turn. The CSS settings live in
        ' control110.
        Me.__BuildControl__control110(__ctrl.Styles)
        Me.__BuildControl__control112(__ctrl.Images)
        Me.__BuildControl__control114(__ctrl.ImagesFileManager)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control117(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The hyperlink builder sets only postfix and CSS path. It has no nested helpers.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' Returns the same instance after the two theme properties are set.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Image gallery loading image from the Web folder.
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        ' Sprite path on the gallery's images, then its loading image through control120.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control120(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        ' Postfix and CSS path set on the gallery's Styles object, as the HTML editor does in
        ' control110.
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
    End Sub
    
    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        ' Gallery pager shows the current page number bare, just as the grid pagers do.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control118(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        ' Loading image placed to the right of its text, matching the grids and list box.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' Unit(0, Pixel) is a real zero-pixel value, not an empty Unit, so the spacing is set to
        ' none rather than left to the control's default.
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Images, Styles and PagerSettings are each handled by their own helper.
        Me.__BuildControl__control119(__ctrl.Images)
        Me.__BuildControl__control121(__ctrl.Styles)
        Me.__BuildControl__control122(__ctrl.PagerSettings)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        ' Image slider images get only a sprite path.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
    End Sub
    
    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        ' CSS path and postfix set on the slider's Styles object.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
    End Sub
    
    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control123(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        ' The slider builder sets nothing on the control itself and delegates both changes.
        Me.__BuildControl__control124(__ctrl.Images)
        Me.__BuildControl__control125(__ctrl.Styles)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
        ' The label builder sets just the postfix and CSS path, like the hyperlink builder.
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        ' Left padding of 4 pixels on the list box's error text.
        __ctrl.PaddingLeft = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        ' 4 pixels between the error image and the error text, followed by the text paddings in
        ' control130.
        __ctrl.ImageSpacing = __fvalue
        Me.__BuildControl__control130(__ctrl.ErrorTextPaddings)
    End Sub
    
    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' ValidationSettings is reduced to its ErrorFrameStyle, which leads to control129 and
        ' control130.
        Me.__BuildControl__control129(__ctrl.ErrorFrameStyle)
    End Sub
    
    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' List box loading image from the Editors folder.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control127(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
        ' Sprite path, postfix, CSS path and loading image position are set directly on the list
        ' box before its nested objects.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' Validation frame first, then the loading image. The two helpers touch separate objects.
        Me.__BuildControl__control128(__ctrl.ValidationSettings)
        Me.__BuildControl__control131(__ctrl.LoadingPanelImage)
        ' Returns the themed list box.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading panel image from the Web folder.
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control132(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The loading panel builder narrows the control, sets CSS and image position, then sets
        ' the image URL through control133.
        Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' Image placed to the right of the loading text.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        Me.__BuildControl__control133(__ctrl.Image)
        ' Returns the same loading panel instance.
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        ' Left padding of 4 pixels on the error text, the same value as control90 and control130.
        __ctrl.PaddingLeft = __fvalue
    End Sub
    
    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        Dim __fvalue As System.Web.UI.WebControls.Unit
        __fvalue = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        ' 4 pixels between the error image and the error text, then the text paddings through
        ' control137, repeating the error frame values used by the lookup and list box.
        __ctrl.ImageSpacing = __fvalue
        Me.__BuildControl__control137(__ctrl.ErrorTextPaddings)
    End Sub
    
End Class
End Namespace

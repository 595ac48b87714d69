' Applies one fixed visual skin to several DevExpress web controls as part of an ASP.NET page
' theme: a pager, a pivot grid, a popup control, a popup menu, a progress bar, radio buttons, a
' rating control, a ribbon and a round panel, plus scheduler style and image objects. Each
' Function that takes a Control casts it to one concrete type, sets its properties, passes nested
' property objects to small Subs that change them in place, and returns the same instance. The
' parameterless Functions at the end each build and return a new scheduler color schema. No state
' is kept between calls, and every value is a literal.
Option Infer Off


Namespace ASP
    
    Partial Public Class PlasticBlue
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' Sets the caption on the previous-page button of the standalone pager. The pager builder
        ''' below passes in its own PrevPageButton object. Nothing is returned, so the change takes
        ''' effect only through that object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            
            __ctrl.Text = "< Prev"
        
        End Sub
        
        ''' <summary>
        ''' Builds the pager. CType throws InvalidCastException when ctrl is not an ASPxPager, so
        ''' this must only be called for that control type. It sets the page-number format, the
        ''' stylesheet and sprite paths, and the postfix, and turns default images off. Then it
        ''' hands the All, Next and Prev button objects to their helpers. The caller gets back the
        ''' same control object it passed in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control184(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
            __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
            
            ' The format is a bare {0} slot, so no text surrounds the current page number; for
            ' example, page 3 renders as just 3.
            __ctrl.CurrentPageNumberFormat = "{0}"
            ' The "~" prefix makes the path relative to the application root. The {0} slot is left
            ' as is here, and the same string is repeated for every other control in this class,
            ' so one theme folder serves them all.
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.ShowDefaultImages = false
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "PlasticBlue"
            ' Each helper changes a different button object reachable through the pager, so these
            ' three calls can run in any order.
            __BuildControl__control185(__ctrl.AllButton)
            __BuildControl__control186(__ctrl.NextPageButton)
            __BuildControl__control187(__ctrl.PrevPageButton)
            ' Assigning to the function name sets the return value, which is the configured
            ' control the caller passed in.
            __BuildControl__control184 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Points the pivot grid's customization-fields background at a GIF in the theme's
        ''' PivotGrid folder. Like the other image helpers in this class, it sets only Url.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/PivotGrid/pgCustomizationFormBackground.gif"
        
        End Sub
        
        ''' <summary>
        ''' Loading image for the pivot grid. This helper takes the general ImageProperties type,
        ''' not the pivot-specific one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/PivotGrid/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Loading image shown on pivot grid tree view nodes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/PivotGrid/tvNodeLoading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Configures the pivot grid's image set. It sets the sprite path, then delegates three
        ''' image slots to the single-Url helpers above. The pivot grid builder is its only caller
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __BuildControl__control190(__ctrl.CustomizationFieldsBackground)
            __BuildControl__control191(__ctrl.LoadingPanel)
            __BuildControl__control192(__ctrl.TreeViewNodeLoadingPanel)
        
        End Sub
        
        ''' <summary>
        ''' Sets Padding to a zero-pixel Unit. The only caller is the close-button style helper
        ''' below, so the zero ends up on the pivot grid's customization-fields close button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Sets no values of its own. It forwards the button style's Paddings object to the
        ''' zero-padding helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPopupWindowButtonStyle)
            
            __BuildControl__control195(__ctrl.Paddings)
        
        End Sub
        
        ''' <summary>
        ''' Gives the pivot grid styles the same postfix and stylesheet path as the other controls,
        ''' then zeroes the padding of the customization-fields close button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __BuildControl__control194(__ctrl.CustomizationFieldsCloseButtonStyle)
        
        End Sub
        
        ''' <summary>
        ''' Next-button caption for the pager inside the pivot grid. That pager is configured
        ''' through the pivot grid's own options object, not through the standalone ASPxPager
        ''' builder above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            
            __ctrl.Text = "Next >"
        
        End Sub
        
        ''' <summary>
        ''' Uses the same caption as the standalone pager's Prev button. It is a separate Sub
        ''' because it receives the pivot grid's PrevPageButton instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            
            __ctrl.Text = "< Prev"
        
        End Sub
        
        ''' <summary>
        ''' Configures the pivot grid's pager options: default images off, and Next and Prev
        ''' captions set. Unlike the standalone pager, this sets no page-number format and does not
        ''' touch the All button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
            
            __ctrl.ShowDefaultImages = false
            __BuildControl__control197(__ctrl.NextPageButton)
            __BuildControl__control198(__ctrl.PrevPageButton)
        
        End Sub
        
        ''' <summary>
        ''' Builds the pivot grid. It casts under the same rule as the other builders, so a
        ''' non-ASPxPivotGrid control throws InvalidCastException. It then configures Images, Styles
        ''' and OptionsPager, each through a helper that works on a distinct sub-object, and returns
        ''' the instance it received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control188(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
            __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
            
            __BuildControl__control189(__ctrl.Images)
            __BuildControl__control193(__ctrl.Styles)
            __BuildControl__control196(__ctrl.OptionsPager)
            __BuildControl__control188 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Loading image for the popup control, taken from the theme's Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Builds the popup control. It casts the incoming control, sets the sprite path,
        ''' stylesheet path and postfix shared across this theme, and attaches the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control199(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __BuildControl__control200(__ctrl.LoadingPanelImage)
            __BuildControl__control199 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Sets Y, FirstItemY and LastItemY to -1 on the offset object the popup menu builder
        ''' passes in, which is RootItemSubMenuOffset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            
            __ctrl.LastItemY = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        
        End Sub
        
        ''' <summary>
        ''' Sets the same three -1 values, but the builder passes ItemSubMenuOffset here. Root and
        ''' non-root submenu offsets therefore end up identical, yet each keeps its own helper and
        ''' object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            
            __ctrl.LastItemY = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        
        End Sub
        
        ''' <summary>
        ''' Loading image for the popup menu. It uses a different file from the popup control's
        ''' dvLoading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Builds the popup menu. After the shared paths and postfix, it sets both submenu offset
        ''' objects to -1 values and then the loading image. The returned object is the cast input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control201(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu
            __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __BuildControl__control202(__ctrl.RootItemSubMenuOffset)
            __BuildControl__control203(__ctrl.ItemSubMenuOffset)
            __BuildControl__control204(__ctrl.LoadingPanelImage)
            __BuildControl__control201 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the progress bar with a fixed height of 25 pixels. Unlike most builders here, it
        ''' sets no sprite path, only the stylesheet path and postfix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control205(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
            
            __ctrl.Height = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __BuildControl__control205 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the single radio button. It sets TextSpacing to 2 pixels, half the 4 pixels the
        ''' radio button list below receives. The remaining values are the shared paths and postfix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control206(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __BuildControl__control206 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the rating control. ItemWidth 27 and ItemHeight 25 are plain integers, not Unit
        ''' values. The only path set is the image map PNG; no postfix or stylesheet path is
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control207(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssPostfix = "PlasticBlue"
            __BuildControl__control207 = __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control208(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            
            __ctrl.ImageMapUrl = "~/App_Themes/PlasticBlue/Web/rcMapImage.png"
            __ctrl.ItemWidth = 27
            __ctrl.ItemHeight = 25
            __BuildControl__control208 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Sets the ribbon's sprite path through its Images object, because the ribbon builder
        ''' below sets no paths on the control itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        
        End Sub
        
        ''' <summary>
        ''' Sets the ribbon's stylesheet path and postfix through its Styles object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
        
        End Sub
        
        ''' <summary>
        ''' Builds the ribbon. It casts the control and routes images and styles to their two
        ''' helpers; every ribbon setting lives on those sub-objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control209(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon
            __ctrl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
            
            __BuildControl__control210(__ctrl.Images)
            __BuildControl__control211(__ctrl.Styles)
            __BuildControl__control209 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Changes only the bottom content padding, to 8 pixels; the other sides are left
        ''' unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Builds the round panel. It sets the shared postfix and paths, a group-box caption offset
        ''' of -18 pixels, and an 8-pixel bottom content padding through the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control212(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
            __ctrl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            ' The Unit is built from a negative pixel count, -18, so the offset holds that value
            ' as given.
            __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-18,System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control213(__ctrl.ContentPaddings)
            __BuildControl__control212 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' Sets 3-pixel button spacing on the scheduler's resource navigator. The view navigator
        ''' below uses the same value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
            
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' The view selector gets 0-pixel button spacing, unlike the 3 pixels used by both
        ''' navigators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
            
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Sets 3-pixel button spacing for the view navigator, matching the resource navigator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
            
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Sets 4-pixel spacing on the calendar footer in the scheduler's form editors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' The calendar header gets 11 pixels, wider than the 4 used by both footer styles.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(11,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Fast-navigation panel: month/year spacing and image spacing are both 12 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
            
            __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Sets the same 4 pixels as the calendar footer, but applied to the fast-navigation footer
        ''' object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Passes four calendar style objects from the scheduler's form editors to their helpers.
        ''' Two of them receive equal 4-pixel spacing on different targets, CalendarFooter and
        ''' CalendarFastNavFooter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
            
            __BuildControl__control220(__ctrl.CalendarFooter)
            __BuildControl__control221(__ctrl.CalendarHeader)
            __BuildControl__control222(__ctrl.CalendarFastNav)
            __BuildControl__control223(__ctrl.CalendarFastNavFooter)
        
        End Sub
        
        ''' <summary>
        ''' Reaches through the content style into its Paddings and sets only the bottom, to 10
        ''' pixels, without a separate padding helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
            
            __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
            
            __BuildControl__control225(__ctrl.Content)
        
        End Sub
        
        ''' <summary>
        ''' Configures the scheduler styles. It sets the shared stylesheet path and postfix and the
        ''' selection color, then fills the resource navigator, view selector, view navigator, form
        ''' editor and popup form sub-styles through their helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            ' With three arguments, FromArgb takes red, green and blue and makes the color fully
            ' opaque (alpha 255). Here that gives red 80, green 102, blue 172.
            __ctrl.SelectionColor = System.Drawing.Color.FromArgb(80,102,172)
            __BuildControl__control216(__ctrl.ResourceNavigator)
            __BuildControl__control217(__ctrl.ViewSelector)
            __BuildControl__control218(__ctrl.ViewNavigator)
            __BuildControl__control219(__ctrl.FormEditors)
            __BuildControl__control224(__ctrl.PopupForm)
        
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            
            __ctrl.Url = "~/App_Themes/PlasticBlue/Scheduler/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Scheduler images: sets the shared sprite path and the scheduler's own loading GIF, which
        ''' lives in the Scheduler folder rather than Web.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __BuildControl__control227(__ctrl.LoadingPanel)
        
        End Sub
        
        ''' <summary>
        ''' The first of nine color schema builders. Each one takes no argument and constructs a new
        ''' SchedulerColorSchema on every call, so no two callers share an instance. All nine set
        ''' the same six cell properties, each with a different palette.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control229() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            ' In each of the nine schemas, every channel of CellLight is at least the matching
            ' channel of Cell. Here, White (255,255,255) is at least (238,244,245) in every
            ' channel.
            __ctrl.Cell = System.Drawing.Color.FromArgb(238,244,245)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(198,224,234)
            ' In each of the nine schemas, every channel of CellBorderDark is lower than the
            ' matching channel of CellBorder. Here, 147<198, 195<224 and 211<234.
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(147,195,211)
            __ctrl.CellLight = System.Drawing.Color.White
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(216,232,235)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(198,227,240)
            __BuildControl__control229 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The second schema sets the same six properties. It is the only one besides the first
        ''' whose CellLight has a channel at 255, and here that channel is red.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control230() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(255,246,201)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(241,221,175)
            ' The dark-border rule holds here too: 234<241, 208<221 and 152<175.
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(234,208,152)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(255,250,226)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(248,237,212)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(244,230,200)
            __BuildControl__control230 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The third schema. CellLight (241,252,232) exceeds Cell (228,249,211) in every channel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control231() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(228,249,211)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(201,236,193)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(185,229,174)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(241,252,232)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(226,245,222)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(218,241,212)
            __BuildControl__control231 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The fourth schema. Cell and CellLight share a blue channel of 255, so only red and green
        ''' change between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control232() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(210,227,255)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(179,207,236)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(157,194,228)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(231,240,255)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(214,229,245)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(203,222,241)
            __BuildControl__control232 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The fifth schema. Its CellBorder and CellBorderDark match the fourth schema in red and
        ''' blue (179/236 and 157/228) and differ only in green.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control233() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(218,212,248)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(179,197,236)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(157,182,228)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(235,232,251)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(214,224,245)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(203,216,241)
            __BuildControl__control233 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The sixth schema. It follows the same pattern of six opaque colors built with
        ''' three-argument FromArgb.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control234() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(207,250,216)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(196,233,209)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(178,225,194)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(229,252,234)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(224,243,230)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(214,239,222)
            __BuildControl__control234 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The seventh schema. Cell and CellLight share a green channel of 254.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control235() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(248,254,201)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(234,227,193)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(228,218,178)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(251,254,226)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(244,240,222)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(241,235,214)
            __BuildControl__control235 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The eighth schema. Its borders satisfy the dark-border rule: 219&lt;226, 195&lt;207 and
        ''' 204&lt;215.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control236() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(250,220,222)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(226,207,215)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(219,195,204)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(251,230,232)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(236,223,228)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(231,214,221)
            __BuildControl__control236 = __ctrl
        
        End Function
        
        ''' <summary>
        ''' The ninth and last schema. Both rules hold here too: CellLight (225,230,222) is at or
        ''' above Cell (208,213,206) in every channel, and CellBorderDark (185,184,179) is below
        ''' CellBorder (196,199,193) in every channel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control237() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
            __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
            
            __ctrl.Cell = System.Drawing.Color.FromArgb(208,213,206)
            __ctrl.CellBorder = System.Drawing.Color.FromArgb(196,199,193)
            __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(185,184,179)
            __ctrl.CellLight = System.Drawing.Color.FromArgb(225,230,222)
            __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(213,214,211)
            __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(202,207,200)
            __BuildControl__control237 = __ctrl
        
        End Function
        
    End Class
    
End Namespace

' Applies the Youthful look to DevExpress web controls: nav bar, news control, page control,
' pager, pivot grid, popup control, popup menu, progress bar, radio button and radio button list,
' rating control, ribbon and round panel. Each Function takes a System.Web.UI.Control, casts it to
' one concrete DevExpress type, sets its CSS file path, sprite CSS path, the Youthful postfix and
' loading-panel options, and returns the same instance. Nested style, image, padding and settings
' objects are read from the control's properties and handed to small Subs that set sizes, image
' URLs and colors on them. The Subs keep no fields, so each call depends only on the object it is
' handed. All file paths share one layout under ~/App_Themes/Youthful, with Web and PivotGrid
' image folders.
Namespace ASP
Partial Public Class Youthful
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Sets 3 pixels of ImageSpacing on the nav bar's loading panel. The DebuggerNonUserCode
    ''' attribute on this and every other method here makes the debugger step over them rather than
    ''' into them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        __ctrl1 = __ctrl
        ' A Unit built with UnitType.Pixel renders as 3px, so changing the type to Percentage or
        ' Em changes the meaning of the number as well as its suffix.
        __ctrl1.ImageSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Gives the nav bar group content a background image that tiles only along the horizontal
    ''' axis.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        ' The leading ~ is the ASP.NET application-root marker, so in an application mounted at
        ' /Site this resolves to /Site/App_Themes/Youthful/Web/nbGroupBack.gif.
        __ctrl.ImageUrl = "~/App_Themes/Youthful/Web/nbGroupBack.gif"
        ' RepeatX tiles the image across the width only, so the image's height sets how far down
        ' the background reaches.
        __ctrl.Repeat = DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
    End Sub
    
    ''' <summary>
    ''' Passes the BackgroundImage of the nav bar's GroupContentStyle to control185, which does the
    ''' actual assignments.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxNavBar.GroupContentStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Me.__BuildControl__control185(__ctrl.BackgroundImage)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxNavBar and returns it. The six calls at the end each work on a
    ''' different property of the nav bar, so their order among themselves does not change the
    ''' result.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        ' CType throws InvalidCastException when ctrl is some other control type. When ctrl is
        ' Nothing the cast succeeds and the first property assignment then throws
        ' NullReferenceException.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        ' The same postfix appears in the sprite class name dxWeb_hlTail_Youthful set in
        ' control195, so the postfix and the class names inside the referenced CSS files have to
        ' agree.
        __ctrl.CssPostfix = "Youthful"
        ' {0} is a composite-format placeholder. Formatting the path with Web, for example, gives
        ' ~/App_Themes/Youthful/Web/styles.css, the same folder the Web images here come from.
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        ' Puts the loading-panel image below its text. The news control, page control and popup
        ' control make the same choice.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control174(__ctrl.GroupHeaderStyleCollapsed)
        Me.__BuildControl__control176(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control177(__ctrl.ItemImage)
        Me.__BuildControl__control179(__ctrl.GroupHeaderStyle)
        Me.__BuildControl__control183(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control184(__ctrl.GroupContentStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets 7 pixels of Spacing on the news item's right panel. control188 gives the left panel the
    ''' same 7 pixels, so both sides stay symmetrical unless one of them is changed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle
        __ctrl1 = __ctrl
        __ctrl1.Spacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle
        __ctrl1 = __ctrl
        __ctrl1.Spacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets the news control's loading-panel ImageSpacing to 3 pixels, matching the nav bar and
    ''' page control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        __ctrl1 = __ctrl
        __ctrl1.ImageSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Spaces the news item date by 10 pixels, the widest of the headline spacings set in this
    ''' theme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxHeadline.HeadlineDateStyle
        __ctrl1 = __ctrl
        __ctrl1.Spacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets 2 pixels of Spacing on the news item header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxHeadline.HeadlineStyle
        __ctrl1 = __ctrl
        __ctrl1.Spacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Points the news control's loading image at tcLoading.gif, the same file the page control
    ''' uses in control205.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/Web/tcLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the CSS sprite class for the headline tail image. The class name ends in the Youthful
    ''' postfix, so it has to exist in the sprite.css the controls reference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.CssClass = "dxWeb_hlTail_Youthful"
    End Sub
    
    ''' <summary>
    ''' Aligns the news item tail image to the bottom of its line, then hands its SpriteProperties
    ''' to control195 for the sprite class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Align = System.Web.UI.WebControls.ImageAlign.Bottom
        Me.__BuildControl__control195(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Places the item date outside, to the right of the item, and keeps the tail image attached to
    ''' the last word so a line wrap does not leave it alone on a new line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.DateHorizontalPosition = DevExpress.Web.ASPxHeadline.DateHorizontalPosition.OutsideRight
        __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        Me.__BuildControl__control194(__ctrl.TailImage)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Left
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' Sets both the normal and the all-pages text of the pager summary.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.AllPagesText = ""
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' Walks the news control's pager settings and passes each of the six button and summary
    ''' objects to its own builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Me.__BuildControl__control197(__ctrl.AllButton)
        Me.__BuildControl__control198(__ctrl.FirstPageButton)
        Me.__BuildControl__control199(__ctrl.LastPageButton)
        Me.__BuildControl__control200(__ctrl.NextPageButton)
        Me.__BuildControl__control201(__ctrl.PrevPageButton)
        Me.__BuildControl__control202(__ctrl.Summary)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxNewsControl. The paths and postfix match the nav bar's, so one
    ''' styles.css and one sprite.css serve both controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        ' Configures the right and left item panels through separate methods, even though both set
        ' the same 7-pixel spacing.
        Me.__BuildControl__control187(__ctrl.ItemRightPanelStyle)
        Me.__BuildControl__control188(__ctrl.ItemLeftPanelStyle)
        Me.__BuildControl__control189(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control190(__ctrl.ItemDateStyle)
        Me.__BuildControl__control191(__ctrl.ItemHeaderStyle)
        Me.__BuildControl__control192(__ctrl.LoadingPanelImage)
        ' ItemSettings and PagerSettings fan out further: ItemSettings reaches the tail image's
        ' sprite, and PagerSettings covers every pager button plus the summary.
        Me.__BuildControl__control193(__ctrl.ItemSettings)
        Me.__BuildControl__control196(__ctrl.PagerSettings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Pads the page control 5 pixels on the left and the right. Top and bottom are not set here,
    ''' so they keep whatever value the control already has.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.Paddings
        __ctrl1 = __ctrl
        __ctrl1.PaddingLeft = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.PaddingRight = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/Web/tcLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Colors the border of the page control's content area white. Only the color is set, not a
    ''' border style or width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.BorderColor = System.Drawing.Color.White
    End Sub
    
    ''' <summary>
    ''' Reaches the content border through ContentStyle.Border and hands it to control207.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Me.__BuildControl__control207(__ctrl.Border)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        __ctrl1 = __ctrl
        __ctrl1.ImageSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxPageControl: side paddings, the loading image and spacing, and
    ''' the white content border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        ' The cast fails with InvalidCastException for anything other than an ASPxPageControl,
        ' just as in the other builders.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control204(__ctrl.Paddings)
        Me.__BuildControl__control205(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control206(__ctrl.ContentStyle)
        Me.__BuildControl__control208(__ctrl.LoadingPanelStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Applies the theme to a stand-alone ASPxPager. Unlike the other builders, it sets no
    ''' loading-panel options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        ' With a bare {0} format the current page number is shown on its own: page 3 formats as 3,
        ' with no surrounding text.
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the background image for the pivot grid's customization-fields area. It lives in the
    ''' PivotGrid image folder rather than Web.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/PivotGrid/pcHeaderBack.gif"
    End Sub
    
    ''' <summary>
    ''' The pivot grid loading image is PivotGrid/Loading.gif, which is a different file from the
    ''' Web/Loading.gif used by the popup control and popup menu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/PivotGrid/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the image shown while a tree view node in the pivot grid loads.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/PivotGrid/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' For the pivot grid, the sprite CSS path is set on the Images object, not on the control
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control212(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control213(__ctrl.LoadingPanel)
        Me.__BuildControl__control214(__ctrl.TreeViewNodeLoadingPanel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        ' Builds the border color from three byte-range components through Color.FromArgb, which
        ' sets alpha to fully opaque when only red, green and blue are given.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(141,Byte),Integer), CType(CType(94,Byte),Integer))
        ' Style solid and width 1 pixel are set together with the color, so this border renders
        ' even if no default style exists.
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets the general Padding to 0 pixels, which removes padding on every side of the
    ''' customization-fields area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sends the customization-fields style's Border and Paddings to control217 and control218.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.SerializableStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Me.__BuildControl__control217(__ctrl.Border)
        Me.__BuildControl__control218(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Puts the pivot grid's CSS path and postfix on its Styles object, matching the placement of
    ''' the sprite path on Images in control211.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        Me.__BuildControl__control216(__ctrl.CustomizationFieldsStyle)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxPivotGrid entirely through its Images, Styles and
    ''' OptionsLoadingPanel sub-objects. Nothing is assigned directly on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        Me.__BuildControl__control211(__ctrl.Images)
        Me.__BuildControl__control215(__ctrl.Styles)
        Me.__BuildControl__control219(__ctrl.OptionsLoadingPanel)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxPopupControl: the shared CSS paths, a bottom-placed loading
    ''' image and Web/Loading.gif as that image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control221(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets every offset of a root item's submenu: 1 along X and -1 along Y, the same for the first
    ''' item, the last item and all the others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.FirstItemX = 1
        __ctrl.FirstItemY = -1
        __ctrl.LastItemX = 1
        __ctrl.LastItemY = -1
        __ctrl.X = 1
        __ctrl.Y = -1
    End Sub
    
    ''' <summary>
    ''' Uses the same six values as control223, so nested submenus open with the same shift as those
    ''' of root items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.FirstItemX = 1
        __ctrl.FirstItemY = -1
        __ctrl.LastItemX = 1
        __ctrl.LastItemY = -1
        __ctrl.X = 1
        __ctrl.Y = -1
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxPopupMenu and turns off submenu shadows. Root and nested submenu
    ''' offsets are configured through separate methods.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.ShowSubMenuShadow = False
        Me.__BuildControl__control223(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control224(__ctrl.ItemSubMenuOffset)
        Me.__BuildControl__control225(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Gives the ASPxProgressBar a fixed height of 25 pixels and the shared CSS path and postfix.
    ''' No sprite path is set for it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a single ASPxRadioButton with 2 pixels of TextSpacing, half the 4 pixels that
    ''' control228 gives the radio button list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes the ASPxRatingControl with an image map and per-item dimensions instead of CSS paths.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        __ctrl.ImageMapUrl = "~/App_Themes/Youthful/Web/rcMapImage.png"
        ' ItemWidth and ItemHeight set each item's cell to 27 by 25, so a row of five items covers
        ' 135 by 25. These values must match the layout of rcMapImage.png.
        __ctrl.ItemWidth = 27
        __ctrl.ItemHeight = 25
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the ribbon's sprite CSS path on its Images object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Sets the ribbon's CSS path and postfix on its Styles object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control232(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxRibbon only through its Images and Styles sub-objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
        Me.__BuildControl__control231(__ctrl.Images)
        Me.__BuildControl__control232(__ctrl.Styles)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the general Padding to 6 pixels, then sets the bottom and top sides. If the side values
    ''' take the place of the general one, the content padding ends up top 4, right 6, bottom 6 and
    ''' left 6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.Paddings
        __ctrl1 = __ctrl
        __ctrl1.Padding = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.PaddingBottom = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.PaddingTop = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets the round panel header's bottom padding to 13 pixels and its top to 0. Left and right
    ''' are not set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxClasses.Paddings
        __ctrl1 = __ctrl
        __ctrl1.PaddingBottom = New System.Web.UI.WebControls.Unit(13, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.PaddingTop = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Me.__BuildControl__control236(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxRoundPanel: the shared CSS paths, content paddings, and the
    ''' header paddings reached through HeaderStyle.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control233(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control234(__ctrl.ContentPaddings)
        Me.__BuildControl__control235(__ctrl.HeaderStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets 3 pixels of ButtonSpacing between the scheduler resource navigator's buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control239(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        Dim __parser As System.Web.UI.TemplateParser = Nothing
        Dim __ctrl1 As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles
        __ctrl1 = __ctrl
        __ctrl1.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
End Class
End Namespace

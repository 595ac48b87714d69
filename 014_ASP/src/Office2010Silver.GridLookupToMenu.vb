' Applies one fixed visual theme to a series of DevExpress web controls. Each Function takes a
' general Control, casts it to one concrete control type, sets its stylesheet paths, CSS postfix
' and a few size or spacing values, and returns that same object. Settings that live on nested
' objects, such as image sets, style groups, pager settings and paddings, are passed to small Subs
' that only assign values on the object they receive. Control runs top-down from a Function into
' its Subs and back, with no shared fields and no state kept between calls. Every asset path
' starts with "~", which makes it relative to the application root, and points into the same theme
' folder.
Imports System
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxPager
Namespace ASP
    Partial Public Class Office2010Silver
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' Casts the incoming control to ASPxGridLookup with CType, so any other control type
        ''' raises InvalidCastException before any property is set. After the theme paths and a
        ''' spacing of 0, it passes the lookup's grid images, filter-control images, grid
        ''' properties, grid styles and editor styles to their own builders in that order. It then
        ''' returns the instance it received rather than a new control. The DebuggerNonUserCode
        ''' attribute on this and every other method makes the debugger step over these bodies.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control59(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup
            theControl = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            ' The {0} is kept as a composite-format slot rather than a literal folder, and the
            ' same pattern string is reused by every control in this class; the sprite path below
            ' has the same form.
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            ' The postfix text equals the theme folder name in every path in this class, so a
            ' renamed theme needs both changed together.
            theControl.CssPostfix = "Office2010Silver"
            theControl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            ' Spacing takes a Short, so CType converts the Integer literal 0 to that type.
            theControl.Spacing = CType(0,Short)
            Me.__BuildControl__control60(theControl.GridViewImages)
            Me.__BuildControl__control63(theControl.GridViewImagesFilterControl)
            Me.__BuildControl__control65(theControl.GridViewProperties)
            Me.__BuildControl__control67(theControl.GridViewStyles)
            Me.__BuildControl__control70(theControl.GridViewStylesEditors)
            Return theControl
        End Function
        
        ''' <summary>
        ''' Points the grid's main loading-panel image at GridView/Loading.gif; control75 gives the
        ''' status-bar variant the identical file, so both indicators look the same.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Sets the sprite stylesheet pattern on the grid's image set and then fills in its two
        ''' loading images. Unlike the lookup, the grid gets its sprite path only through this
        ''' Images object, not on the control itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            Me.__BuildControl__control74(__ctrl.LoadingPanel)
            Me.__BuildControl__control75(__ctrl.LoadingPanelOnStatusBar)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' The filter control's image set receives only its loading image, the same GridView
        ''' Loading.gif used by the main grid images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            Me.__BuildControl__control77(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' The format string is only the placeholder, so the current page is shown as the bare
        ''' number, for example page 3 renders as "3" with no surrounding text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        
        ''' <summary>
        ''' Leaves 5 pixels of spacing around the header's sorting image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Groups the grid's two style adjustments: header sort-image spacing and loading-panel
        ''' image spacing, both 5 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            Me.__BuildControl__control80(__ctrl.Header)
            Me.__BuildControl__control81(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Fixes the height of progress bars styled through the grid's editor styles at 21 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(21,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Zeroes the button-edit cell spacing and the horizontal gap between spin buttons, both as
        ''' Short values, then sets the progress-bar height through control83.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            __ctrl.ButtonEditCellSpacing = CType(0,Short)
            __ctrl.SpinButtonsHorizontalSpacing = CType(0,Short)
            Me.__BuildControl__control83(__ctrl.ProgressBar)
        End Sub
        
        ''' <summary>
        ''' Uses the same cast-and-return pattern as control59, but for ASPxGridView, so a control
        ''' of another type raises InvalidCastException. After the stylesheet path and postfix, it
        ''' configures images, filter-control images, pager settings, styles and editor styles in
        ''' that order and returns the same instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control72(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxGridView.ASPxGridView
            theControl = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            Me.__BuildControl__control73(theControl.Images)
            Me.__BuildControl__control76(theControl.ImagesFilterControl)
            Me.__BuildControl__control78(theControl.SettingsPager)
            Me.__BuildControl__control79(theControl.Styles)
            Me.__BuildControl__control82(theControl.StylesEditors)
            Return theControl
        End Function
        
        ''' <summary>
        ''' Sets the spacing of the headline date to 0 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets a 14-pixel line height for headline content text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets only the top padding to 3 pixels; the other sides keep whatever values they already
        ''' had.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Gives the headline's left panel 37 pixels of spacing, then sets its top padding through
        ''' control88.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(37,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control88(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxHeadline, so any other control type raises InvalidCastException.
        ''' DateVerticalPosition is built from the integer 0 converted to the enum, so it takes
        ''' whichever member is declared with value 0. The date, content and left-panel style
        ''' objects are then configured in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control84(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxHeadline.ASPxHeadline
            theControl = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.DateVerticalPosition = CType(0,DevExpress.Web.ASPxHeadline.DateVerticalPosition)
            theControl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            theControl.CssPostfix = "Office2010Silver"
            Me.__BuildControl__control85(theControl.DateStyle)
            Me.__BuildControl__control86(theControl.ContentStyle)
            Me.__BuildControl__control87(theControl.LeftPanelStyle)
            Return theControl
        End Function
        
        ''' <summary>
        ''' The HTML editor's own loading image comes from the HtmlEditor folder, while its file
        ''' manager, in control93, uses the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/HtmlEditor/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Sets the sprite stylesheet pattern on the HTML editor's image set, then its
        ''' loading-panel image through control91.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            Me.__BuildControl__control91(__ctrl.LoadingPanel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Covers the file manager's two loading indicators: the general loading panel uses
        ''' Web/Loading.gif and the folder-tree node loading panel uses Web/tvNodeLoading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
            Me.__BuildControl__control93(__ctrl.LoadingPanel)
            Me.__BuildControl__control94(__ctrl.FolderContainerNodeLoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Builds the view-area border colour from red 134, green 139 and blue 145, with full
        ''' opacity because no alpha is given. Each component goes through Byte before Integer, so a
        ''' value outside 0 to 255 would not convert.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
            __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(145,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' The HTML editor receives its CssPostfix and CssFilePath here, on its Styles object,
        ''' because control89 never sets them on the editor itself. It then sets the view-area
        ''' border through control96.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            Me.__BuildControl__control96(__ctrl.ViewArea)
        End Sub
        
        ''' <summary>
        ''' Sets the button-edit cell spacing to 0 for editors styled through the HTML editor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorEditorStyles)
            __ctrl.ButtonEditCellSpacing = CType(0,Short)
        End Sub
        
        ''' <summary>
        ''' Sets the general Padding value to 0 pixels on the Paddings object it is given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets the status bar's tab spacing to 0 pixels, then its paddings through control100.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyle)
            __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control100(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' The status-bar style group has only its StatusBar member configured, and that is done
        ''' through control99.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyles)
            Me.__BuildControl__control99(__ctrl.StatusBar)
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxHtmlEditor, so any other control type raises InvalidCastException. It sets
        ''' a fixed width of 740 pixels, the only explicit control width in this class. It then
        ''' configures images, file-manager images, styles, editor styles and status-bar styles, and
        ''' returns the same instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control89(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
            theControl = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            theControl.Width = New System.Web.UI.WebControls.Unit(740,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control90(theControl.Images)
            Me.__BuildControl__control92(theControl.ImagesFileManager)
            Me.__BuildControl__control95(theControl.Styles)
            Me.__BuildControl__control97(theControl.StylesEditors)
            Me.__BuildControl__control98(theControl.StylesStatusBar)
            Return theControl
        End Function
        
        ''' <summary>
        ''' The hyperlink gets only a stylesheet path and postfix, with no sprite path and no nested
        ''' objects, and is returned after the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control101(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxHyperLink
            theControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            Return theControl
        End Function
        
        ''' <summary>
        ''' Uses the Web folder's Loading.gif as the image gallery's loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Sets the sprite stylesheet pattern on the gallery's image set, then its loading image
        ''' through control104.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            Me.__BuildControl__control104(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Sets 5 pixels of image spacing for the gallery's loading panel, the same value used for
        ''' the grid, list box and menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' As with the HTML editor, the gallery's stylesheet path and postfix go on its Styles
        ''' object, not on the control itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            Me.__BuildControl__control106(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Uses the same bare "{0}" page format as the grid pager, so page 2 is shown as "2".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxImageGallery, so any other control type raises InvalidCastException. It
        ''' sets the pager panel spacing to 0 pixels, then configures images, styles and pager
        ''' settings in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control102(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
            theControl = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            theControl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control103(theControl.Images)
            Me.__BuildControl__control105(theControl.Styles)
            Me.__BuildControl__control107(theControl.PagerSettings)
            Return theControl
        End Function
        
        ''' <summary>
        ''' The slider's image set gets only the sprite stylesheet pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Puts the slider's stylesheet path and postfix on its Styles object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "Office2010Silver"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Sets nothing directly on the slider after the cast; all theming goes through its Images
        ''' and Styles objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control108(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
            theControl = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control109(theControl.Images)
            Me.__BuildControl__control110(theControl.Styles)
            Return theControl
        End Function
        
        ''' <summary>
        ''' The label gets only the stylesheet path and postfix, and is returned after the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control111(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxLabel
            theControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            Return theControl
        End Function
        
        ''' <summary>
        ''' Sets 5 pixels of image spacing for the list box's loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The list box takes its loading image from the Editors folder, unlike the menu and
        ''' loading panel, which use the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxListBox, so any other control type raises InvalidCastException. It sets the
        ''' sprite path, stylesheet path and postfix, then configures the loading-panel style before
        ''' the loading-panel image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control112(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxListBox
            theControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
            theControl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            Me.__BuildControl__control113(theControl.LoadingPanelStyle)
            Me.__BuildControl__control114(theControl.LoadingPanelImage)
            Return theControl
        End Function
        
        ''' <summary>
        ''' Uses Web/Loading.gif as the standalone loading panel's image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxLoadingPanel, so any other control type raises InvalidCastException. Here
        ''' ImageSpacing of 5 pixels is set directly on the control, whereas the other controls take
        ''' that value from a LoadingPanelStyle object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control115(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
            theControl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            theControl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control116(theControl.Image)
            Return theControl
        End Function
        
        ''' <summary>
        ''' The memo gets the sprite path, stylesheet path and postfix, with no nested objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control117(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxMemo
            theControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
            theControl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.CssPostfix = "Office2010Silver"
            Return theControl
        End Function
        
        ''' <summary>
        ''' Puts 10 pixels of spacing before both the pop-out image and the drop-down button of each
        ''' menu item.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets the horizontal sub-menu offset to 2 for the first item, the last item and the rest.
        ''' No Y values are set, so vertical offsets keep whatever values they already had.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Sets 5 pixels of image spacing for the menu's loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Casts to ASPxMenu, so any other control type raises InvalidCastException.
        ''' ShowPopOutImages takes DefaultBoolean.True rather than a plain Boolean. AutoSeparators
        ''' is the integer 1 converted to AutoSeparatorMode, so it takes whichever member has value
        ''' 1. Item style, sub-menu offset, loading style and loading image are then configured in
        ''' that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control118(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxMenu.ASPxMenu
            theControl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            theControl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            theControl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            theControl.CssPostfix = "Office2010Silver"
            theControl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            theControl.AutoSeparators = CType(1,DevExpress.Web.ASPxMenu.AutoSeparatorMode)
            Me.__BuildControl__control119(theControl.ItemStyle)
            Me.__BuildControl__control120(theControl.ItemSubMenuOffset)
            Me.__BuildControl__control121(theControl.LoadingPanelStyle)
            Me.__BuildControl__control122(theControl.LoadingPanelImage)
            Return theControl
        End Function
        
        ''' <summary>
        ''' Sets the menu gutter width to 0 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
            __ctrl.GutterWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets the X and Y offsets to -1 for both the first item and the rest. LastItemX and
        ''' LastItemY are left unchanged, whereas control120 sets LastItemX but no Y value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub
        
        ''' <summary>
        ''' Repeats the 5-pixel loading-panel image spacing that control121 applies to the menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Points the image it is given at Web/Loading.gif, the same file control122 uses for the
        ''' menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub
        
    End Class
    
End Namespace

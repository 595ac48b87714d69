' Applies one fixed visual skin to DevExpress web controls for the DevEx page theme. Each Function
' receives a page control and casts it to one specific DevExpress control type. It then sets the
' control's stylesheet paths and CSS postfix and passes nested settings objects (images, styles,
' pager, editor styles) to small Subs that each write one to four values. The Subs keep no state.
' Every setting lands on the control or on an object reached through one of its properties. Each
' Function returns the same instance it was given, so the caller gets back the configured control.
Imports DevExpress.Web
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports System.Drawing
Imports DevExpress.Web.ASPxHeadline

Namespace ASP
Partial Class DevEx
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Sets the grid's loading-panel image from the GridView folder, while the menus, loading panel
    ''' and image gallery below take theirs from the shared Web folder.
    ''' </summary>
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/GridView/Loading.gif"
    
End Sub

    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/GridView/StatusBarLoading.gif"
    
End Sub

    ''' <summary>
    ''' Sets the grid's sprite stylesheet path, then fills the normal and status-bar loading images
    ''' through separate Subs, because each is its own ImageProperties object.
    ''' </summary>
    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
' The path keeps a literal {0} placeholder that nothing here fills; the same pattern repeats for
' every CssFilePath and SpriteCssFilePath in this class.
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    Me.__BuildControl__control76(__ctrl.LoadingPanel)
    Me.__BuildControl__control77(__ctrl.LoadingPanelOnStatusBar)
End Sub

    ''' <summary>
    ''' Same URL as the grid loading image above, but written again because it targets the filter
    ''' control's own image object rather than the grid's.
    ''' </summary>
    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/GridView/Loading.gif"
    
End Sub

    Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
Me.__BuildControl__control79(__ctrl.LoadingPanel)
End Sub

    ''' <summary>
    ''' A bare {0} format renders the current page as the number alone, so page 3 shows just "3".
    ''' </summary>
    Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    ''' <summary>
    ''' Sets the sort image spacing in column headers to five pixels. Unit.Pixel builds an absolute
    ''' pixel unit, as opposed to the Unit.Percentage used for the second menu further down.
    ''' </summary>
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
__ctrl.SortingImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    
End Sub

    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
End Sub

    ''' <summary>
    ''' Passes the header and loading-panel sub-styles to their Subs. The 5-pixel loading-panel
    ''' image spacing matches the value used for the gallery, list box, loading panel and both
    ''' menus.
    ''' </summary>
    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
Me.__BuildControl__control82(__ctrl.Header)
    Me.__BuildControl__control83(__ctrl.LoadingPanel)
End Sub

    Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(21)
End Sub

    ''' <summary>
    ''' For editors inside the grid, button-edit cells and spin buttons get zero spacing, given as
    ''' plain integers rather than Units. The progress bar is fixed at 21 pixels high.
    ''' </summary>
    Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
__ctrl.ButtonEditCellSpacing = 0
    __ctrl.SpinButtonsHorizontalSpacing = 0
    Me.__BuildControl__control85(__ctrl.ProgressBar)
End Sub

    ''' <summary>
    ''' Applies the grid skin. CType throws InvalidCastException when the passed control is not an
    ''' ASPxGridView, so each Function here must be called only with its matching control type.
    ''' </summary>
    Private Function __BuildControl__control74(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        
' CssFilePath and CssPostfix are set together here. The postfix "DevEx" is the same value wherever
' this class sets one.
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.CssPostfix = "DevEx"
' Each call receives the object the named property returns at that moment and writes only into
' that object.
Me.__BuildControl__control75(__ctrl.Images)
    Me.__BuildControl__control78(__ctrl.ImagesFilterControl)
        Me.__BuildControl__control80(__ctrl.SettingsPager)
    Me.__BuildControl__control81(__ctrl.Styles)
        Me.__BuildControl__control84(__ctrl.StylesEditors)
    Return __ctrl
End Function

    Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
__ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(0)
    
End Sub

    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
__ctrl.LineHeight = System.Web.UI.WebControls.Unit.Pixel(14)
End Sub

    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(3)
End Sub

    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
__ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(37)
    Me.__BuildControl__control90(__ctrl.Paddings)
End Sub

    ''' <summary>
    ''' Applies the headline skin: the date goes on top with zero spacing, content lines are 14
    ''' pixels high, and the left panel gets 37-pixel spacing with 3 pixels of top padding.
    ''' </summary>
    Private Function __BuildControl__control86(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
__ctrl.CssPostfix = "DevEx"
    Me.__BuildControl__control87(__ctrl.DateStyle)
        Me.__BuildControl__control88(__ctrl.ContentStyle)
    Me.__BuildControl__control89(__ctrl.LeftPanelStyle)
    Return __ctrl
End Function

    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/HtmlEditor/Loading.gif"
    
End Sub

    ''' <summary>
    ''' Like the grid images, these take the shared sprite path and then a loading image from the
    ''' HtmlEditor folder.
    ''' </summary>
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    Me.__BuildControl__control93(__ctrl.LoadingPanel)
End Sub

    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    
End Sub

    Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/tvNodeLoading.gif"
    
End Sub

    ''' <summary>
    ''' The file manager's two loading images come from the Web folder. The folder-node one uses a
    ''' separate tvNodeLoading image instead of the general Loading image.
    ''' </summary>
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
    Me.__BuildControl__control95(__ctrl.LoadingPanel)
    Me.__BuildControl__control96(__ctrl.FolderContainerNodeLoadingPanel)
End Sub

    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
' Each channel passes through Byte and then Integer, so only values from 0 to 255 fit. 157, 160
' and 170 pass unchanged as red, green and blue, and the three-argument FromArgb gives full
' opacity.
__ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(160,Byte),Integer), CType(CType(170,Byte),Integer))
    
End Sub

    ''' <summary>
    ''' The HTML editor gets its CssPostfix and CssFilePath on the Styles object, whereas the grid,
    ''' headline and hyperlink set them on the control itself.
    ''' </summary>
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
__ctrl.CssPostfix = "DevEx"
    __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    Me.__BuildControl__control98(__ctrl.ViewArea)
End Sub

    ''' <summary>
    ''' Only the button-edit cell spacing is set here; unlike the grid's editor styles, spin buttons
    ''' and progress bar are left as they are.
    ''' </summary>
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorEditorStyles)
__ctrl.ButtonEditCellSpacing = 0
End Sub

    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.Padding = System.Web.UI.WebControls.Unit.Pixel(0)
End Sub

    ''' <summary>
    ''' The status bar gets zero tab spacing, and its Paddings object gets a zero all-around padding
    ''' through control102.
    ''' </summary>
    Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyle)
__ctrl.TabSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
    Me.__BuildControl__control102(__ctrl.Paddings)
End Sub

    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyles)
Me.__BuildControl__control101(__ctrl.StatusBar)
End Sub

    ''' <summary>
    ''' Fixes the editor width at 740 pixels, the only absolute width in this class. All remaining
    ''' look-and-feel settings go through the five nested objects below.
    ''' </summary>
    Private Function __BuildControl__control91(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        
__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(740)
    Me.__BuildControl__control92(__ctrl.Images)
    Me.__BuildControl__control94(__ctrl.ImagesFileManager)
        Me.__BuildControl__control97(__ctrl.Styles)
    Me.__BuildControl__control99(__ctrl.StylesEditors)
    Me.__BuildControl__control100(__ctrl.StylesStatusBar)
    Return __ctrl
End Function

    ''' <summary>
    ''' Only the shared stylesheet path and postfix are set for hyperlinks; no nested objects are
    ''' touched.
    ''' </summary>
    Private Function __BuildControl__control103(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.CssPostfix = "DevEx"
    Return __ctrl
End Function

    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    
End Sub

    ''' <summary>
    ''' Gallery images take the shared sprite path and a loading image from the Web folder.
    ''' </summary>
    Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    Me.__BuildControl__control106(__ctrl.LoadingPanel)
End Sub

    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
End Sub

    ''' <summary>
    ''' As with the HTML editor, the gallery's CSS path and postfix go on its Styles object, along
    ''' with a 5-pixel loading image spacing.
    ''' </summary>
    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
__ctrl.CssPostfix = "DevEx"
    __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    Me.__BuildControl__control108(__ctrl.LoadingPanel)
End Sub

    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    ''' <summary>
    ''' Sets 4 pixels between gallery items and 2 pixels for the pager panel, then configures
    ''' images, styles and pager in that order.
    ''' </summary>
    Private Function __BuildControl__control104(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        
__ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
    __ctrl.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
    Me.__BuildControl__control105(__ctrl.Images)
    Me.__BuildControl__control107(__ctrl.Styles)
        ' Uses the same bare {0} page number format as the grid pager.
        Me.__BuildControl__control109(__ctrl.PagerSettings)
    Return __ctrl
End Function

    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    
End Sub

    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
__ctrl.CssPostfix = "DevEx"
    __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    
End Sub

    ''' <summary>
    ''' The image slider sets nothing on the control itself; its sprite path goes on Images, and its
    ''' CSS path and postfix go on Styles.
    ''' </summary>
    Private Function __BuildControl__control110(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        
    Me.__BuildControl__control111(__ctrl.Images)
    Me.__BuildControl__control112(__ctrl.Styles)
    Return __ctrl
End Function

    ''' <summary>
    ''' Labels, like hyperlinks, receive only the stylesheet path and postfix.
    ''' </summary>
    Private Function __BuildControl__control113(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.CssPostfix = "DevEx"
    Return __ctrl
End Function

    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
End Sub

    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    
End Sub

    ''' <summary>
    ''' Sets all three paths on the list box itself. Its loading image comes from the Editors folder
    ''' rather than the Web folder.
    ''' </summary>
    Private Function __BuildControl__control114(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
        
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    __ctrl.CssPostfix = "DevEx"
    Me.__BuildControl__control115(__ctrl.LoadingPanelStyle)
    Me.__BuildControl__control116(__ctrl.LoadingPanelImage)
    Return __ctrl
End Function

    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    
End Sub

    ''' <summary>
    ''' The loading panel takes its 5-pixel image spacing directly as a control property, not
    ''' through a LoadingPanelStyle object as the other controls do.
    ''' </summary>
    Private Function __BuildControl__control117(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.CssPostfix = "DevEx"
    __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    Me.__BuildControl__control118(__ctrl.Image)
    Return __ctrl
End Function

    ''' <summary>
    ''' The memo gets the sprite path, stylesheet path and postfix, with no nested settings.
    ''' </summary>
    Private Function __BuildControl__control119(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
        
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    __ctrl.CssPostfix = "DevEx"
    Return __ctrl
End Function

    ''' <summary>
    ''' Ten-pixel gaps for pop-out images and drop-down buttons on each item of the first menu skin.
    ''' </summary>
    Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
__ctrl.PopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(10)
    __ctrl.DropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(10)
End Sub

    ''' <summary>
    ''' Sets X offsets of 2 for first, last and other items. No Y values are written, so they keep
    ''' whatever the object already holds.
    ''' </summary>
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
__ctrl.FirstItemX = 2
    __ctrl.LastItemX = 2
    __ctrl.X = 2
End Sub

    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
End Sub

    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    
End Sub

    ''' <summary>
    ''' First menu skin: pop-out images on and separators between all items. The second menu skin
    ''' below limits separators to root items and stretches the menu.
    ''' </summary>
    Private Function __BuildControl__control120(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
__ctrl.CssPostfix = "DevEx"
    __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
    ' AutoSeparatorMode.All here, against RootOnly in the second menu skin, is the main difference
    ' in separator behavior between the two.
    __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
    Me.__BuildControl__control121(__ctrl.ItemStyle)
        Me.__BuildControl__control122(__ctrl.ItemSubMenuOffset)
    Me.__BuildControl__control123(__ctrl.LoadingPanelStyle)
    Me.__BuildControl__control124(__ctrl.LoadingPanelImage)
    Return __ctrl
End Function

    Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
__ctrl.GutterWidth = System.Web.UI.WebControls.Unit.Pixel(0)
End Sub

    ''' <summary>
    ''' Moves root-item submenus by -1 on both axes for first and other items. LastItemX and
    ''' LastItemY are not set.
    ''' </summary>
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
__ctrl.FirstItemX = -1
    __ctrl.X = -1
    __ctrl.FirstItemY = -1
    __ctrl.Y = -1
End Sub

    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
End Sub

    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    
End Sub

    ''' <summary>
    ''' Second menu skin for ASPxMenu. The cast and return match the first menu skin, but the
    ''' settings differ: full width, root-only separators, and a zero-gutter submenu style.
    ''' </summary>
    Private Function __BuildControl__control125(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        
__ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
    __ctrl.CssPostfix = "DevEx"
    __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    ' Separators take 100% of the height and the menu 100% of the width. Both are relative units,
    ' unlike the pixel values used elsewhere.
    __ctrl.SeparatorHeight = System.Web.UI.WebControls.Unit.Percentage(100)
    __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
    __ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100)
    ' Automatic item width is switched off for this menu only; the first menu skin leaves it
    ' unset.
    __ctrl.ItemAutoWidth = False
    Me.__BuildControl__control126(__ctrl.SubMenuStyle)
        Me.__BuildControl__control127(__ctrl.RootItemSubMenuOffset)
    Me.__BuildControl__control128(__ctrl.LoadingPanelStyle)
    Me.__BuildControl__control129(__ctrl.LoadingPanelImage)
    Return __ctrl
End Function

    ''' <summary>
    ''' Sets zero border width on a BorderWrapper.
    ''' </summary>
    Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
__ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(0)
End Sub

    ''' <summary>
    ''' Writes the same -1 X offset as the root offsets above, but for first, last and other items,
    ''' and sets no Y values at all.
    ''' </summary>
    Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
__ctrl.X = -1
    __ctrl.LastItemX = -1
    __ctrl.FirstItemX = -1
    
End Sub

    ''' <summary>
    ''' Sets item wrapping through the three-state DefaultBoolean, forcing it off rather than
    ''' leaving it at Default.
    ''' </summary>
    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
__ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False

End Sub

End Class
End Namespace

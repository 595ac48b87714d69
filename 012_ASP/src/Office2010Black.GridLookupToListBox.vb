' Applies the Office2010Black look to several DevExpress web controls: a grid lookup, a grid view,
' a headline, an HTML editor, a hyperlink, an image gallery, an image slider, a label and a list
' box. Each Function takes a plain Control and casts it to one concrete DevExpress type. It then
' sets stylesheet paths and a CSS postfix, hands nested objects (images, styles, pager settings)
' to small Sub helpers, and returns the same instance it received. The helpers share no state and
' only write through the object passed to them, so what a helper changes depends entirely on which
' property the caller hands it. Every path is relative to the application root under
' ~/App_Themes/Office2010Black, so renaming that folder breaks all of them together.
Imports Microsoft.VisualBasic
Imports System
Imports System.Web.UI
Imports DevExpress.Web
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxPager

Namespace ASP
    Partial Public Class Office2010Black
        Inherits System.Web.UI.PageTheme


        ''' <summary>
        ''' Only the filter control's LoadingPanel image is passed on, to control73; no other
        ''' filter-control image is set here.
        ''' </summary>
        Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            Me.__BuildControl__control73(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The summary position comes from the integer 1 cast to PagerButtonPosition. VB accepts
        ''' any integer in this cast, so keep it to a defined member when changing it.
        ''' </summary>
        Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            __ctrl.Position = CType(1, DevExpress.Web.ASPxPager.PagerButtonPosition)
        End Sub

        ''' <summary>
        ''' The bare {0} format shows the page number alone, so page 3 renders as just "3". Both the
        ''' number format and the summary are themed in this one pass over the lookup's pager.
        ''' </summary>
        Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control76(__ctrl.Summary)
        End Sub

        ''' <summary>
        ''' Only the pager settings of the lookup's GridViewProperties are written; its other grid
        ''' properties are left untouched here.
        ''' </summary>
        Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
            Me.__BuildControl__control75(__ctrl.SettingsPager)
        End Sub

        ''' <summary>
        ''' Puts 5 pixels of spacing around the column header's sorting image.
        ''' </summary>
        Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Only two entries of the grid style collection are themed, the header and the loading
        ''' panel, and each gets a 5-pixel spacing from its own helper.
        ''' </summary>
        Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            Me.__BuildControl__control78(__ctrl.Header)
            Me.__BuildControl__control79(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Zero cell spacing makes button-edit and spin buttons sit flush against their inputs. The
        ''' progress bar height is set separately to 21 pixels.
        ''' </summary>
        Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
            __ctrl.SpinButtonsHorizontalSpacing = 0
            Me.__BuildControl__control81(__ctrl.ProgressBar)
        End Sub

        Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub

        Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' The current page number is drawn black, while the other page numbers, the summary and
        ''' the ellipsis are white, so the selected page stands apart from the rest of the pager
        ''' text. Each style has its own helper even where the colour repeats, so one can change
        ''' without touching the others.
        ''' </summary>
        Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
            Me.__BuildControl__control83(__ctrl.CurrentPageNumber)
            Me.__BuildControl__control84(__ctrl.PageNumber)
            Me.__BuildControl__control85(__ctrl.Summary)
            Me.__BuildControl__control86(__ctrl.Ellipsis)
        End Sub

        ''' <summary>
        ''' Steps run in order: cast, then stylesheet settings, then the six nested objects. A
        ''' control that is not an ASPxGridLookup makes CType throw InvalidCastException. A Nothing
        ''' argument passes the cast and fails at the first property write with
        ''' NullReferenceException.
        ''' </summary>
        Private Function __BuildControl__control68(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            ' The {0} slot in both CSS paths is kept as a format placeholder rather than a fixed
            ' folder name, and the same strings are repeated verbatim by the other builders in
            ' this class.
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            ' The postfix equals the theme folder name used in the paths; rename both together.
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.Spacing = 0
            ' control69 receives the lookup's grid image set. The next five calls theme the
            ' filter-control images, grid properties, grid styles, editor styles and pager styles
            ' of the embedded grid.
            Me.__BuildControl__control69(__ctrl.GridViewImages)
            Me.__BuildControl__control72(__ctrl.GridViewImagesFilterControl)
            Me.__BuildControl__control74(__ctrl.GridViewProperties)
            Me.__BuildControl__control77(__ctrl.GridViewStyles)
            Me.__BuildControl__control80(__ctrl.GridViewStylesEditors)
            Me.__BuildControl__control82(__ctrl.GridViewStylesPager)
            Return __ctrl
        End Function


        ''' <summary>
        ''' LoadingPanel and LoadingPanelOnStatusBar each own a separate ImageProperties, so both
        ''' must point at the same GIF to look consistent.
        ''' </summary>
        Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
        End Sub

        Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
        End Sub

        ''' <summary>
        ''' Grid images get the sprite stylesheet plus explicit loading GIFs from the GridView
        ''' folder for both the normal and the status-bar loading panels.
        ''' </summary>
        Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control89(__ctrl.LoadingPanel)
            Me.__BuildControl__control90(__ctrl.LoadingPanelOnStatusBar)
        End Sub

        Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
        End Sub

        ''' <summary>
        ''' The standalone grid's filter control reuses the GridView loading GIF from its own
        ''' loading panels.
        ''' </summary>
        Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            Me.__BuildControl__control92(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' Unlike control75 for the lookup, only the page-number format is set here; the summary
        ''' position of the standalone grid is not touched.
        ''' </summary>
        Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub

        Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            Me.__BuildControl__control95(__ctrl.Header)
            Me.__BuildControl__control96(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
            __ctrl.SpinButtonsHorizontalSpacing = 0
            Me.__BuildControl__control98(__ctrl.ProgressBar)
        End Sub

        Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub

        Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' Page-size item text is white here; the lookup's pager styles in control82 have no such
        ''' setting.
        ''' </summary>
        Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' Uses the same black-current, white-others scheme as control82, with a fifth white entry
        ''' for the page-size item.
        ''' </summary>
        Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
            Me.__BuildControl__control100(__ctrl.CurrentPageNumber)
            Me.__BuildControl__control101(__ctrl.PageNumber)
            Me.__BuildControl__control102(__ctrl.Summary)
            Me.__BuildControl__control103(__ctrl.Ellipsis)
            Me.__BuildControl__control104(__ctrl.PageSizeItem)
        End Sub

        ''' <summary>
        ''' Mirrors the grid lookup setup for a standalone ASPxGridView, but sets no
        ''' SpriteCssFilePath or Spacing on the control itself; the sprite path is applied through
        ''' the Images helper instead. The cast rules match control68: a wrong type throws
        ''' InvalidCastException, and Nothing fails at the first property write.
        ''' </summary>
        Private Function __BuildControl__control87(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control88(__ctrl.Images)
            Me.__BuildControl__control91(__ctrl.ImagesFilterControl)
            Me.__BuildControl__control93(__ctrl.SettingsPager)
            Me.__BuildControl__control94(__ctrl.Styles)
            Me.__BuildControl__control97(__ctrl.StylesEditors)
            Me.__BuildControl__control99(__ctrl.StylesPager)
            Return __ctrl
        End Function


        Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            ' Zero pixels of spacing for the headline date.
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The left panel gets 37 pixels of spacing, plus a 3-pixel top padding set through its
        ''' Paddings object.
        ''' </summary>
        Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(37, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control109(__ctrl.Paddings)
        End Sub

        ''' <summary>
        ''' Sets stylesheet and sprite paths, postfix and date position, then themes the date,
        ''' content and left-panel styles before returning the cast headline.
        ''' </summary>
        Private Function __BuildControl__control105(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            ' The date position is the integer 0 cast to DateVerticalPosition; as with the pager
            ' position, any integer compiles, so keep it to a defined member.
            __ctrl.DateVerticalPosition = CType(0, DevExpress.Web.ASPxHeadline.DateVerticalPosition)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control106(__ctrl.DateStyle)
            Me.__BuildControl__control107(__ctrl.ContentStyle)
            Me.__BuildControl__control108(__ctrl.LeftPanelStyle)
            Return __ctrl
        End Function


        ''' <summary>
        ''' The HTML editor's own loading image comes from the HtmlEditor folder, while its file
        ''' manager images come from the Web folder.
        ''' </summary>
        Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/HtmlEditor/Loading.gif"
        End Sub

        Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control112(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/tvNodeLoading.gif"
        End Sub

        ''' <summary>
        ''' The file manager gets two loading images: the general panel, and the folder container
        ''' node panel, which uses a separate tree-node GIF.
        ''' </summary>
        Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
            Me.__BuildControl__control114(__ctrl.LoadingPanel)
            Me.__BuildControl__control115(__ctrl.FolderContainerNodeLoadingPanel)
        End Sub

        Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
            ' FromArgb with three arguments gives an opaque colour. Equal red, green and blue of
            ' 72 give a dark neutral grey border around the view area.
            __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(72, 72, 72)
        End Sub

        ''' <summary>
        ''' The editor's CSS path and postfix are set on its Styles object; control110 sets neither
        ''' on the editor control itself.
        ''' </summary>
        Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            Me.__BuildControl__control117(__ctrl.ViewArea)
        End Sub

        Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorEditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
        End Sub

        Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Status bar tabs get zero tab spacing and a zero general padding through the Paddings
        ''' object.
        ''' </summary>
        Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyle)
            __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control121(__ctrl.Paddings)
        End Sub

        Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyles)
            Me.__BuildControl__control120(__ctrl.StatusBar)
        End Sub

        ''' <summary>
        ''' Fixes the editor at 740 pixels wide, then themes images, file manager images, styles,
        ''' editor styles and the status bar. The cast rules are the same as in the other builders.
        ''' </summary>
        Private Function __BuildControl__control110(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(740, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control111(__ctrl.Images)
            Me.__BuildControl__control113(__ctrl.ImagesFileManager)
            Me.__BuildControl__control116(__ctrl.Styles)
            Me.__BuildControl__control118(__ctrl.StylesEditors)
            Me.__BuildControl__control119(__ctrl.StylesStatusBar)
            Return __ctrl
        End Function


        ''' <summary>
        ''' The hyperlink builder, like the label builder, only sets the stylesheet path and
        ''' postfix, and has no nested objects to theme.
        ''' </summary>
        Private Function __BuildControl__control122(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxHyperLink)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function


        Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control125(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Gallery pager text is white overall. The current page number and the page-size combo box
        ''' are set to black to contrast with it.
        ''' </summary>
        Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub

        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerComboBoxStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub

        ''' <summary>
        ''' The page-size item is themed only through its combo box style.
        ''' </summary>
        Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            Me.__BuildControl__control131(__ctrl.ComboBoxStyle)
        End Sub

        Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            Me.__BuildControl__control127(__ctrl.LoadingPanel)
            Me.__BuildControl__control128(__ctrl.Pager)
            Me.__BuildControl__control129(__ctrl.PagerCurrentPageNumber)
            Me.__BuildControl__control130(__ctrl.PagerPageSizeItem)
        End Sub

        ''' <summary>
        ''' The same bare {0} page-number format as the grid pagers, so page 3 shows as "3".
        ''' </summary>
        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub

        ''' <summary>
        ''' Sets zero spacing for the pager panel, then themes images, styles and pager settings;
        ''' stylesheet paths are set on the Styles object, not on the gallery control.
        ''' </summary>
        Private Function __BuildControl__control123(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control124(__ctrl.Images)
            Me.__BuildControl__control126(__ctrl.Styles)
            Me.__BuildControl__control132(__ctrl.PagerSettings)
            Return __ctrl
        End Function


        ''' <summary>
        ''' The slider's sprite path is set on its Images object rather than on the control.
        ''' </summary>
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        End Sub

        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' The slider control itself gets no direct property writes; both of its settings go
        ''' through its Images and Styles objects.
        ''' </summary>
        Private Function __BuildControl__control133(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control134(__ctrl.Images)
            Me.__BuildControl__control135(__ctrl.Styles)
            Return __ctrl
        End Function


        Private Function __BuildControl__control136(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function


        ''' <summary>
        ''' The list box loading panel uses the same 5-pixel image spacing as the grid and gallery
        ''' loading panels.
        ''' </summary>
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The list box loading GIF comes from the Editors folder, not the GridView or Web folders.
        ''' </summary>
        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' The list box sets all three stylesheet settings on the control itself, then its loading
        ''' panel style and image.
        ''' </summary>
        Private Function __BuildControl__control137(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control138(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control139(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function


        ''' <summary>
        ''' Points at the Web folder loading GIF, the same URL used by the file manager and image
        ''' gallery loading panels.
        ''' </summary>
        Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub

    End Class
End Namespace

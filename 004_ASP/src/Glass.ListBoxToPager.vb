' Part of the Glass PageTheme class: each Function takes a control, casts it to one DevExpress web
' control type, sets the Glass CSS file paths and postfix, then hands nested settings objects
' (validation, styles, paddings, borders, images, pager settings) to small Subs. Each Function
' returns the same instance it was given, already changed. The Subs hold no state of their own and
' only change the object passed in. Calls run in a fixed sequence, and where two Subs write the
' same property, the later call decides the value.
#Region "Imports"
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports System.Drawing
#End Region

Namespace ASP
    Partial Public Class Glass
        Inherits PageTheme

        ''' <summary>
        ''' Passes the list box's validation error frame style on to __BuildControl__control132;
        ''' nothing is set here directly.
        ''' </summary>
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control132(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' The list box takes its loading image from the Editors subfolder, while the menus, nav
        ''' bar, news control and page control below use the Web subfolder.
        ''' </summary>
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skins a list box: CSS paths, postfix, validation error frame and loading image, in that
        ''' order.
        ''' </summary>
        Private Function __BuildControl__control130(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' CType throws InvalidCastException if the control is another type; a Nothing argument
            ' casts to Nothing and the first property set then throws NullReferenceException.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            ' The {0} slot is kept as a format placeholder for the control to fill, so one string
            ' can serve several theme subfolders.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.CssPostfix = "Glass"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            Me.__BuildControl__control131(__ctrl.ValidationSettings)
            Me.__BuildControl__control134(__ctrl.LoadingPanelImage)
            ' Returns the same object that came in, so callers get the skinned control back
            ' without a copy.
            Return __ctrl
        End Function

        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skins a loading panel with the same CSS path and postfix pattern as the other controls,
        ''' plus its own image.
        ''' </summary>
        Private Function __BuildControl__control135(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.CssPostfix = "Glass"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            Me.__BuildControl__control136(__ctrl.Image)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets only the left padding of the error text to 4 px; top, right and bottom paddings
        ''' keep whatever they had.
        ''' </summary>
        Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(4)
                .PaddingLeft = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Within the memo's error frame, puts 4 px between the error image and the text, then sets
        ''' the text's left padding through __BuildControl__control140.
        ''' </summary>
        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(4)
                .ImageSpacing = __defaultUnit
                Me.__BuildControl__control140(__ctrl.ErrorTextPaddings)
            End With
        End Sub

        ''' <summary>
        ''' Memo chain: control137 calls this, this calls control139, and control139 calls
        ''' control140, so each level reaches one nested object deeper.
        ''' </summary>
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control139(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' Skins a memo; unlike the list box it sets no loading panel image, only CSS paths,
        ''' postfix and validation settings.
        ''' </summary>
        Private Function __BuildControl__control137(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.CssPostfix = "Glass"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            Me.__BuildControl__control138(__ctrl.ValidationSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Item spacing for the first menu: 7 px before pop-out images and 12 px before drop-down
        ''' buttons, with 8 px for both in toolbar mode.
        ''' </summary>
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                ' Items are vertically centred in their row.
                .VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(7)
                .PopOutImageSpacing = __defaultUnit
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(12)
                .DropDownButtonSpacing = __defaultUnit
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(8)
                .ToolbarPopOutImageSpacing = __defaultUnit
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(8)
                .ToolbarDropDownButtonSpacing = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Moves root-level submenus 1 px left and 2 px up; first and last items get the same
        ''' offset, so every root submenu shifts equally.
        ''' </summary>
        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            With __ctrl
                .FirstItemY = -2
                .LastItemY = -2
                .Y = -2
                .FirstItemX = -1
                .LastItemX = -1
                .X = -1
            End With
        End Sub

        Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' First menu variant: separators between all items at every level, not only the root.
        ''' </summary>
        Private Function __BuildControl__control141(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.CssPostfix = "Glass"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
            Me.__BuildControl__control142(__ctrl.ItemStyle)
            Me.__BuildControl__control143(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control144(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Shifts root submenus 1 px left and 1 px up; LastItemX and LastItemY are not set, so the
        ''' last item keeps its existing offset.
        ''' </summary>
        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            With __ctrl
                .FirstItemX = -1
                .X = -1
                .FirstItemY = -1
                .Y = -1
            End With
        End Sub

        ''' <summary>
        ''' Only drop-down button spacing (12 px) is changed; pop-out image spacing keeps its
        ''' existing value.
        ''' </summary>
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(12)
                .DropDownButtonSpacing = __defaultUnit
            End With
        End Sub

        Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Second menu variant: full width, separators only between root items and as tall as the
        ''' menu, with pop-out images shown.
        ''' </summary>
        Private Function __BuildControl__control145(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Glass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            With __ctrl
                .SeparatorHeight = System.Web.UI.WebControls.Unit.Percentage(100)
                .AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
                .Width = System.Web.UI.WebControls.Unit.Percentage(100)
                ' With ItemAutoWidth False, item widths are not set automatically.
                .ItemAutoWidth = False
            End With
            Me.__BuildControl__control146(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control147(__ctrl.ItemStyle)
            Me.__BuildControl__control148(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Border width 0 px; style and color are not touched here.
        ''' </summary>
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(0)
                .BorderWidth = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Only horizontal offsets are set (-1 px); vertical offsets of root submenus stay
        ''' unchanged.
        ''' </summary>
        Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            With __ctrl
                .X = -1
                .LastItemX = -1
                .FirstItemX = -1
            End With
        End Sub

        ''' <summary>
        ''' Wrap False keeps each submenu item's text on one line instead of breaking it.
        ''' </summary>
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            With __ctrl
                .Wrap = DevExpress.Utils.DefaultBoolean.False
            End With
        End Sub

        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Third menu variant, using two CSS classes: root separators with a height of 0 px, 5 px
        ''' item spacing and a border width of 0.
        ''' </summary>
        Private Function __BuildControl__control149(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Glass"
            ' Both names go into the class attribute, so rules for either class apply.
            __ctrl.CssClass = "menuButtons menuButtons_Glass"
            __ctrl.SeparatorHeight = System.Web.UI.WebControls.Unit.Pixel(0)
            Me.__BuildControl__control150(__ctrl.Border)
            Me.__BuildControl__control151(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control152(__ctrl.SubMenuItemStyle)
            Me.__BuildControl__control153(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Fourth menu variant: only CSS paths, pop-out images, a menuLinks_Glass class and the
        ''' loading image; no offsets or item styles.
        ''' </summary>
        Private Function __BuildControl__control154(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Glass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_Glass"
            Me.__BuildControl__control155(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skins a nav bar with the shared CSS paths and the Web loading image only.
        ''' </summary>
        Private Function __BuildControl__control156(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.CssPostfix = "Glass"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            Me.__BuildControl__control157(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Item dates in the news control get 2 px spacing.
        ''' </summary>
        Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(2)
                .Spacing = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Sets pager item spacing and spacing to 2 px, but control158 then calls control174 on the
        ''' same PagerStyle, which overwrites both.
        ''' </summary>
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(2)
                .ItemSpacing = __defaultUnit
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(2)
                .Spacing = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Gives the news control a 1 px solid silver border.
        ''' </summary>
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(1)
                .BorderWidth = __defaultUnit
                .BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
                .BorderColor = System.Drawing.Color.Silver
            End With
        End Sub

        ''' <summary>
        ''' The back-to-top image is drawn from the sprite sheet through this CSS class rather than
        ''' from a Url.
        ''' </summary>
        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_ncBackToTop_Glass"
        End Sub

        ''' <summary>
        ''' Only the sprite properties of the back-to-top image are set; its Url is left as it was.
        ''' </summary>
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control163(__ctrl.SpriteProperties)
        End Sub

        ''' <summary>
        ''' Sprite CSS class for the tail image shown after each news item.
        ''' </summary>
        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_ncTail_Glass"
        End Sub

        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
            Me.__BuildControl__control166(__ctrl.SpriteProperties)
        End Sub

        ''' <summary>
        ''' News item settings → tail image → sprite properties: three levels down to set one CSS
        ''' class.
        ''' </summary>
        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            Me.__BuildControl__control165(__ctrl.TailImage)
        End Sub

        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The first-page button is shown with an empty caption; like the other pager buttons, it
        ''' relies on the default images switched on in control168.
        ''' </summary>
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            With __ctrl
                .Text = ""
                .Visible = True
            End With
        End Sub

        ''' <summary>
        ''' Both summary texts are empty, so the summary has no words to render.
        ''' </summary>
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            With __ctrl
                .AllPagesText = ""
                .Text = ""
            End With
        End Sub

        ''' <summary>
        ''' The last-page button's image sits left of its (empty) text.
        ''' </summary>
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            With __ctrl
                .ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Left
                .Text = ""
                .Visible = True
            End With
        End Sub

        Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            With __ctrl
                .Visible = True
                .Text = ""
            End With
        End Sub

        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            With __ctrl
                .Visible = True
                .Text = ""
            End With
        End Sub

        ''' <summary>
        ''' Pager for the news control: the current page shows as the bare number (page 3 renders as
        ''' "3"), default images are on, and each navigation button is set up by its own Sub.
        ''' </summary>
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            With __ctrl
                .CurrentPageNumberFormat = "{0}"
                .ShowDefaultImages = True
                Me.__BuildControl__control169(.FirstPageButton)
                Me.__BuildControl__control170(.Summary)
                Me.__BuildControl__control171(.LastPageButton)
                Me.__BuildControl__control172(.NextPageButton)
                Me.__BuildControl__control173(.PrevPageButton)
            End With
        End Sub

        ''' <summary>
        ''' Final pager spacing for the news control: 4 px for both values, replacing the 2 px from
        ''' control160.
        ''' </summary>
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(4)
                .ItemSpacing = __defaultUnit
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(4)
                .Spacing = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' Skins the news control: CSS paths, 20 px pager panel spacing, date style, pager style,
        ''' border, images, item settings and pager settings.
        ''' </summary>
        Private Function __BuildControl__control158(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(20)
            __ctrl.CssPostfix = "Glass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            Me.__BuildControl__control159(__ctrl.ItemDateStyle)
            ' Order matters: control160 writes 2 px, then control174 writes 4 px to the same
            ' PagerStyle, so 4 px is what remains; swapping these two lines would leave 2 px.
            Me.__BuildControl__control160(__ctrl.PagerStyle)
            Me.__BuildControl__control174(__ctrl.PagerStyle)
            Me.__BuildControl__control161(__ctrl.Border)
            Me.__BuildControl__control162(__ctrl.BackToTopImage)
            Me.__BuildControl__control164(__ctrl.ItemSettings)
            Me.__BuildControl__control167(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control168(__ctrl.PagerSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Left padding of the page control is 0 px; the other sides are untouched.
        ''' </summary>
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            Dim __defaultUnit As Unit = Nothing
            With __ctrl
                __defaultUnit = System.Web.UI.WebControls.Unit.Pixel(0)
                .PaddingLeft = __defaultUnit
            End With
        End Sub

        ''' <summary>
        ''' FromArgb with three arguments gives a fully opaque color from those red, green and blue
        ''' values.
        ''' </summary>
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            With __ctrl
                .BorderColor = System.Drawing.Color.FromArgb(73, 134, 162)
            End With
        End Sub

        ''' <summary>
        ''' Only the border color of the tab content area is set; its width and style are left as
        ''' they were.
        ''' </summary>
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            Me.__BuildControl__control178(__ctrl.Border)
        End Sub

        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skins a page control: tabs with 0 px spacing so they sit side by side, no left padding,
        ''' a colored content border and the Web loading image.
        ''' </summary>
        Private Function __BuildControl__control175(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __ctrl.CssPostfix = "Glass"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            __ctrl.TabSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
            Me.__BuildControl__control176(__ctrl.Paddings)
            Me.__BuildControl__control177(__ctrl.ContentStyle)
            Me.__BuildControl__control179(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skins a standalone pager: the current page shows as a plain number, plus the shared CSS
        ''' paths; it has no nested settings, so no helper Subs are called.
        ''' </summary>
        Private Function __BuildControl__control180(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
            __ctrl.CssPostfix = "Glass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Background image for the pivot grid customization form, from the PivotGrid subfolder.
        ''' </summary>
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/PivotGrid/pgCustomizationFormBackground.gif"
        End Sub

        ''' <summary>
        ''' The pivot grid uses its own Loading.gif from the PivotGrid subfolder instead of the Web
        ''' one.
        ''' </summary>
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/PivotGrid/Loading.gif"
        End Sub

        ''' <summary>
        ''' Image for tree-view nodes in the pivot grid while they are loading.
        ''' </summary>
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Glass/PivotGrid/tvNodeLoading.gif"
        End Sub

    End Class
End Namespace

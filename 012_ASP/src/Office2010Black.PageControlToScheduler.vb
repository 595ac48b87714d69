' Applies the Office2010Black look to DevExpress web controls and to their nested style, image and
' padding objects. Each Function that takes a Control casts it to one DevExpress type and sets
' fixed values on it, usually the theme's CSS path, sprite path and CSS postfix. It then passes
' sub-objects such as Paddings, LoadingPanelStyle or Images to small Subs that assign a few more
' fixed values, and returns the same instance it received. Only the two functions at the end that
' return LevelProperties create a new object instead of receiving one. Every method carries
' DebuggerNonUserCode, so by default the debugger steps over them rather than into them.
Namespace ASP
    Partial Public Class Office2010Black
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Sets a 5 px image spacing on a loading panel style. The same 5 px value is repeated in
        ''' the loading-panel helpers for the popup control, popup menu, pivot grid and scheduler,
        ''' so a change meant for every control must be made in each copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Points the page control's loading image at the shared Web/Loading.gif. The "~/" prefix
        ''' makes the path application-relative, so it resolves from the site root and not from the
        ''' folder of the current page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
            End With
        End Sub

        ''' <summary>
        ''' Styles a page control: it casts the argument, sets paths, postfix and a zero tab
        ''' spacing, then configures four sub-objects before returning the same instance typed as
        ''' Control. CType throws InvalidCastException for any other control type. A Nothing
        ''' argument passes the cast but fails with NullReferenceException at the first property
        ''' assignment inside the With block.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control188(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl

            __ctrl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)

            With __ctrl
                ' The {0} is kept as a literal placeholder in the stored string. This same
                ' pattern, with only the theme folder hard-coded, is repeated throughout the file,
                ' so renaming the theme folder means editing each copy.
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .CssPostfix = "Office2010Black"
                .TabSpacing = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With

            __BuildControl__control189(__ctrl.Paddings)

            __BuildControl__control190(__ctrl.ContentStyle)

            __BuildControl__control193(__ctrl.LoadingPanelStyle)

            __BuildControl__control194(__ctrl.LoadingPanelImage)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets only the vertical separator paddings: 0 px on top and 1 px at the bottom. Left and
        ''' right keep whatever values the Paddings object already held.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            With __ctrl
                .PaddingTop = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingBottom = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Styles a standalone pager. A CurrentPageNumberFormat of "{0}" puts the number in with no
        ''' surrounding text, so page 3 is shown simply as "3".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control195(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager

            __ctrl = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)

            With __ctrl
                .CurrentPageNumberFormat = "{0}"
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .ItemSpacing = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With

            __BuildControl__control196(__ctrl.SeparatorPaddings)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Gives the pivot grid its own loading GIF in the PivotGrid folder, separate from the
        ''' Web/Loading.gif used by the page control, popup control and popup menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/PivotGrid/Loading.gif"
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/PivotGrid/pcHBack.png"
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/PivotGrid/tvNodeLoading.gif"
            End With
        End Sub

        ''' <summary>
        ''' Sets the sprite path for pivot grid images, then three image URLs, all under PivotGrid/:
        ''' the loading panel, the customization fields background and the tree view node loading
        ''' indicator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            With __ctrl
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            End With

            __BuildControl__control199(__ctrl.LoadingPanel)

            __BuildControl__control200(__ctrl.CustomizationFieldsBackground)

            __BuildControl__control201(__ctrl.TreeViewNodeLoadingPanel)
        End Sub

        ''' <summary>
        ''' Uses the same "{0}" page number format as the standalone pager, so pivot grid paging and
        ''' the pager show numbers the same way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
            With __ctrl
                .CurrentPageNumberFormat = "{0}"
            End With
        End Sub

        ''' <summary>
        ''' Sets a 200 px value for the filter popup window's minimum width.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
            With __ctrl
                .FilterPopupWindowMinWidth = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridLoadingPanelStyle)
            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' The pivot grid takes its CSS path and postfix on this Styles object, not on the grid
        ''' itself. Its sprite path is set separately on the Images object in control198.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
            End With

            __BuildControl__control205(__ctrl.LoadingPanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
            With __ctrl
                .ButtonEditCellSpacing = 0
            End With
        End Sub

        ''' <summary>
        ''' The current page number is the only pager text set to Black. Page numbers, summary,
        ''' ellipsis and the page-size item are all set to White, so in this theme the current page
        ''' differs from the rest by this color.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            With __ctrl
                .ForeColor = System.Drawing.Color.Black
            End With
        End Sub

        ''' <summary>
        ''' control209, control210 and control211 make the same White setting, each applied to a
        ''' different sub-style. Editing one of them changes only its own target.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            With __ctrl
                .ForeColor = System.Drawing.Color.White
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            With __ctrl
                .ForeColor = System.Drawing.Color.White
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            With __ctrl
                .ForeColor = System.Drawing.Color.White
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            With __ctrl
                .ForeColor = System.Drawing.Color.White
            End With
        End Sub

        ''' <summary>
        ''' Passes each pager sub-style to its own helper. CurrentPageNumber goes to the Black
        ''' helper. PageNumber, Summary and Ellipsis go to the White text helpers, and PageSizeItem
        ''' goes to a PagerPageSizeItemStyle helper that is also White.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPagerStyles)
            __BuildControl__control208(__ctrl.CurrentPageNumber)

            __BuildControl__control209(__ctrl.PageNumber)

            __BuildControl__control210(__ctrl.Summary)

            __BuildControl__control211(__ctrl.Ellipsis)

            __BuildControl__control212(__ctrl.PageSizeItem)
        End Sub

        ''' <summary>
        ''' Sets nothing on the pivot grid directly. All theming goes through six sub-objects
        ''' (Images, OptionsPager, OptionsCustomization, Styles, StylesEditors and StylesPager),
        ''' each handled by one helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control197(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid

            __ctrl = CType(ctrl, DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)

            __BuildControl__control198(__ctrl.Images)

            __BuildControl__control202(__ctrl.OptionsPager)

            __BuildControl__control203(__ctrl.OptionsCustomization)

            __BuildControl__control204(__ctrl.Styles)

            __BuildControl__control206(__ctrl.StylesEditors)

            __BuildControl__control207(__ctrl.StylesPager)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets the popup control's loading image to the same Web/Loading.gif that the page control
        ''' and popup menu use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Besides the shared paths, the popup control has hot tracking turned off. Here the
        ''' loading image helper runs before the loading style helper, the reverse of the page
        ''' control; the two helpers set different objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control213(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl

            __ctrl = CType(ctrl, DevExpress.Web.ASPxPopupControl.ASPxPopupControl)

            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .EnableHotTrack = False
            End With

            __BuildControl__control214(__ctrl.LoadingPanelImage)

            __BuildControl__control215(__ctrl.LoadingPanelStyle)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Menu items get 10 px for both the pop-out image spacing and the drop-down button
        ''' spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            With __ctrl
                .PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Sets 2 for the first item, the last item and the general X offset. control219 holds the
        ''' same three values for root items, but the two are separate, so a uniform change must
        ''' edit both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            With __ctrl
                .FirstItemX = 2
                .LastItemX = 2
                .X = 2
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            With __ctrl
                .FirstItemX = 2
                .LastItemX = 2
                .X = 2
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
            End With
        End Sub

        ''' <summary>
        ''' For the popup menu, ShowPopOutImages takes the tri-state DefaultBoolean, so True forces
        ''' the images on instead of leaving them at the control's default. The function then sets
        ''' the item style, both sub-menu offsets and the loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control216(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu

            __ctrl = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxPopupMenu)

            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .CssPostfix = "Office2010Black"
                .ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            End With

            __BuildControl__control217(__ctrl.ItemStyle)

            __BuildControl__control218(__ctrl.ItemSubMenuOffset)

            __BuildControl__control219(__ctrl.RootItemSubMenuOffset)

            __BuildControl__control220(__ctrl.LoadingPanelStyle)

            __BuildControl__control221(__ctrl.LoadingPanelImage)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Fixes the progress bar height at 21 px and sets the CSS path and postfix. Unlike most
        ''' controls here, it gets no sprite path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control222(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar

            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxProgressBar)

            With __ctrl
                .Height = New System.Web.UI.WebControls.Unit(21.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
            End With

            Return __ctrl
        End Function

        ''' <summary>
        ''' The radio button and the radio button list in the next function receive the same three
        ''' path settings, assigned in a different order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control223(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton

            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButton)

            With __ctrl
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .CssPostfix = "Office2010Black"
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            End With

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control224(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList

            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButtonList)

            With __ctrl
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
            End With

            Return __ctrl
        End Function

        ''' <summary>
        ''' The rating control gets no CSS paths, only an image map URL and item sizes of 22 by 20.
        ''' The two numbers are set together with rcMapImage.png, so replacing that image may mean
        ''' updating both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control225(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl

            __ctrl = CType(ctrl, DevExpress.Web.ASPxRatingControl.ASPxRatingControl)

            With __ctrl
                .ImageMapUrl = "~/App_Themes/Office2010Black/Web/rcMapImage.png"
                .ItemWidth = 22
                .ItemHeight = 20
            End With

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            With __ctrl
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
            End With
        End Sub

        ''' <summary>
        ''' Sets nothing on the ribbon directly: the sprite path goes on Images and the CSS path and
        ''' postfix go on Styles, each through its own helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control226(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon

            __ctrl = CType(ctrl, DevExpress.Web.ASPxRibbon.ASPxRibbon)

            __BuildControl__control227(__ctrl.Images)

            __BuildControl__control228(__ctrl.Styles)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Content paddings are 9 px left, 11 px right and 10 px on top and bottom. That gives 20
        ''' px of horizontal padding and 20 px of vertical padding in total.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            With __ctrl
                .PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingTop = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' The header uses the same 9/11 px left and right values as the content. Vertically it has
        ''' 3 px on top and 6 px at the bottom, 9 px in total compared with the content's 20 px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control232(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            With __ctrl
                .PaddingTop = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingBottom = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingLeft = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingRight = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control231(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
            __BuildControl__control232(__ctrl.Paddings)
        End Sub

        ''' <summary>
        ''' For the round panel, the group box caption offset is -19 px on Y and 6 px on X, and Unit
        ''' accepts the negative pixel value. The function then configures the content paddings and
        ''' the header style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control229(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel

            __ctrl = CType(ctrl, DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)

            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
                .GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-19.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .GroupBoxCaptionOffsetX = New System.Web.UI.WebControls.Unit(6.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With

            __BuildControl__control230(__ctrl.ContentPaddings)

            __BuildControl__control231(__ctrl.HeaderStyle)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Resource navigator buttons get 0 px spacing, while the view navigator helper below gives
        ''' its buttons 3 px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
            With __ctrl
                .ButtonSpacing = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
            With __ctrl
                .ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Works through Content.Paddings and sets only the bottom to 10 px. Top, left and right
        ''' are left as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
            With __ctrl.Paddings
                .PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Popup form styling touches only the content area, which it hands to control238.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control237(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
            __BuildControl__control238(__ctrl.Content)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control239(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Sets the scheduler's CSS path, postfix and a WhiteSmoke selection color, then four
        ''' nested styles: resource navigator, view navigator, popup form and loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            With __ctrl
                .CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
                .CssPostfix = "Office2010Black"
                .SelectionColor = System.Drawing.Color.WhiteSmoke
            End With

            __BuildControl__control235(__ctrl.ResourceNavigator)

            __BuildControl__control236(__ctrl.ViewNavigator)

            __BuildControl__control237(__ctrl.PopupForm)

            __BuildControl__control239(__ctrl.LoadingPanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .Url = "~/App_Themes/Office2010Black/Scheduler/Loading.gif"
            End With
        End Sub

        ''' <summary>
        ''' Sets the scheduler's sprite path and its own Scheduler/Loading.gif. That makes three
        ''' different loading GIF folders in this file, along with Web/ and PivotGrid/.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            With __ctrl
                .SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            End With

            __BuildControl__control241(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' Sets nothing on the scheduler directly: the styles helper runs first, then the images
        ''' helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control233(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler

            __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxScheduler)

            __BuildControl__control234(__ctrl.Styles)

            __BuildControl__control240(__ctrl.Images)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates a LevelProperties and returns it with no properties set, so the caller gets an
        ''' instance with default values. Because of New, each call returns a distinct object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control244() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties

            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties

            Return __ctrl
        End Function

        ''' <summary>
        ''' The bullet image comes from a sprite CSS class and not from a URL, so the picture is
        ''' supplied by the sprite sheet's CSS rather than by a standalone file.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            With __ctrl
                .SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Black"
            End With
        End Sub

        ''' <summary>
        ''' Child node paddings are 17 px left, 1 px top and 0 px bottom. The right padding is not
        ''' set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            With __ctrl
                .PaddingLeft = New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingTop = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
                .PaddingBottom = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub

        ''' <summary>
        ''' Builds a second LevelProperties, this one configured with 11 px image spacing, the
        ''' sprite bullet image and child node paddings. Unlike every Function above that takes a
        ''' Control, this one and control244 take no argument and create the object they return.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties

            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties

            With __ctrl
                .ImageSpacing = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
            End With

            __BuildControl__control246(__ctrl.Image)

            __BuildControl__control247(__ctrl.ChildNodesPaddings)

            Return __ctrl
        End Function

    End Class
End Namespace

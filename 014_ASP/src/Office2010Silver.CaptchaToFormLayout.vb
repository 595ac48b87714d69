' Applies the Office2010Silver skin to a set of editor, data, layout and viewer controls by
' writing literal paths, colors and sizes into objects that are passed in. Each function casts its
' control to one concrete type and sets the theme's styles.css path, sprite.css path and
' "Office2010Silver" CSS postfix. It then hands nested image and style objects to small subs that
' fill in loading images, spacings and colors. The class holds no fields, so no state is shared
' between calls. Every function returns the same instance it received, changed in place.
Namespace ASP
Partial Public Class Office2010Silver
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Only the challenge image's background picture is set here; the object comes from the
    ''' captcha's ChallengeImage, so the URL lands on that captcha's image settings.
    ''' </summary>
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)

        __ctrl.ImageUrl = "~/App_Themes/Office2010Silver/Editors/caChallengeImageBack.png"

    End Sub
    ''' <summary>
    ''' Three-argument FromArgb yields fully opaque colors, so the captcha image gets a solid
    ''' 1-pixel border of (134,139,145) and the darker (60,60,60) for its foreground. The background
    ''' image is then delegated to the sub above.
    ''' </summary>
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)

        __ctrl.BorderColor = System.Drawing.Color.FromArgb(134, 139, 145)
        __ctrl.BorderWidth = 1
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(60, 60, 60)
        Me.__BuildControl__control13(__ctrl.BackgroundImage)

    End Sub
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"

    End Sub
    ''' <summary>
    ''' CType throws InvalidCastException if the control is not a captcha, so this function must
    ''' only receive one. The {0} in both paths is stored unchanged; nothing here fills it in. The
    ''' challenge image and loading image are styled through their helpers before the same instance
    ''' is returned.
    ''' </summary>
    Private Function __BuildControl__control11(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        Me.__BuildControl__control12(__ctrl.ChallengeImage)
        Me.__BuildControl__control14(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function
    Private Function __BuildControl__control15(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Sets the same three skin values as the captcha, with no nested objects to configure.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        Return __ctrl

    End Function
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Sets the same three skin values as the checkbox, assigned in a different order.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        Return __ctrl

    End Function
    ''' <summary>
    ''' The cloud control's disabled text uses (223,225,229), a lighter tone than the (152,152,152)
    ''' given to the data view's disabled style further down.
    ''' </summary>
    Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)

        __ctrl.ForeColor = System.Drawing.Color.FromArgb(223, 225, 229)

    End Sub
    ''' <summary>
    ''' Two color pairs are used here: MaxColor and ValueColor share (162,170,181), while MinColor
    ''' and ItemBeginEndTextColor share (178,186,197). Changing one member of a pair without the
    ''' other breaks that match.
    ''' </summary>
    Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(178, 186, 197)
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(162, 170, 181)
        __ctrl.MinColor = System.Drawing.Color.FromArgb(178, 186, 197)
        __ctrl.ValueColor = System.Drawing.Color.FromArgb(162, 170, 181)
        Me.__BuildControl__control18(__ctrl.DisabledStyle)
        Return __ctrl

    End Function
    Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Same editor skin values as the checkbox, plus Spacing set to 0.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.Spacing = 0
        Return __ctrl

    End Function
    ''' <summary>
    ''' 5.0R is a Double literal because the Unit constructor takes a Double; the result is a
    ''' 5-pixel image spacing on the combo box's loading panel.
    ''' </summary>
    Private Sub __BuildControl__control21(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    Private Sub __BuildControl__control22(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"

    End Sub
    ''' <summary>
    ''' Adds loading-panel styling to the editor skin values. The image comes from the Editors
    ''' folder, the same Loading.gif the captcha uses, while the data view and viewers below use the
    ''' one in the Web folder.
    ''' </summary>
    Private Function __BuildControl__control20(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.Spacing = 0
        Me.__BuildControl__control21(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control22(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Hides the pager's summary text for the data view.
    ''' </summary>
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)

        __ctrl.Visible = False

    End Sub
    ''' <summary>
    ''' Turns the pager's All button on.
    ''' </summary>
    Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)

        __ctrl.Visible = True

    End Sub
    ''' <summary>
    ''' Used as a composite format string, "{0}" renders only the page number, so page 3 shows as
    ''' "3". The summary and All-button objects are then set through the two subs above.
    ''' </summary>
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)

        __ctrl.ShowNumericButtons = True
        __ctrl.CurrentPageNumberFormat = "{0}"
        Me.__BuildControl__control25(__ctrl.Summary)
        Me.__BuildControl__control26(__ctrl.AllButton)

    End Sub
    ''' <summary>
    ''' Loading image for the data view, taken from the Web folder rather than the Editors folder.
    ''' </summary>
    Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)

        __ctrl.ForeColor = System.Drawing.Color.FromArgb(152, 152, 152)

    End Sub
    ''' <summary>
    ''' Items are spaced 21 pixels apart and the pager panel gets a 0-pixel gap. The four helper
    ''' calls style the pager, the loading image, the loading-panel spacing and the disabled text,
    ''' in that order.
    ''' </summary>
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(21.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control24(__ctrl.PagerSettings)
        Me.__BuildControl__control27(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control28(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control29(__ctrl.DisabledStyle)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Gives the calendar header a 1-pixel spacing; it is reached through the date edit's calendar
    ''' properties.
    ''' </summary>
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        With __ctrl
            .Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' Passes the header style on so that only the header's spacing changes; other calendar
    ''' properties keep their defaults.
    ''' </summary>
    Private Sub __BuildControl__control31(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)

        Me.__BuildControl__control32(__ctrl.HeaderStyle)

    End Sub
    ''' <summary>
    ''' Besides the editor skin values, this reaches two levels down: CalendarProperties, then
    ''' HeaderStyle, whose spacing becomes 1 pixel.
    ''' </summary>
    Private Function __BuildControl__control30(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.Spacing = 0
        Me.__BuildControl__control31(__ctrl.CalendarProperties)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Same 1-pixel header spacing as the date edit's calendar, applied here to the date navigator.
    ''' </summary>
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        With __ctrl
            .Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' Routes the navigator's properties to their header style, mirroring the date edit path.
    ''' </summary>
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)

        Me.__BuildControl__control35(__ctrl.HeaderStyle)

    End Sub
    ''' <summary>
    ''' Applies the skin paths and then the same header spacing as the date edit, through
    ''' DateNavigatorProperties instead of CalendarProperties.
    ''' </summary>
    Private Function __BuildControl__control33(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        Me.__BuildControl__control34(__ctrl.Properties)
        Return __ctrl

    End Function
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    ''' <summary>
    ''' The dock panel's sprite path is set on its Images object, not on the control, and the
    ''' Web-folder loading image is attached through the helper above.
    ''' </summary>
    Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        Me.__BuildControl__control38(__ctrl.LoadingPanel)

    End Sub
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' The CSS path and postfix go on the Styles object here because the dock panel function sets
    ''' neither on the control itself.
    ''' </summary>
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        Me.__BuildControl__control40(__ctrl.LoadingPanel)

    End Sub
    ''' <summary>
    ''' Turns hot tracking off and leaves every skin path to the Images and Styles helpers, so all
    ''' dock-panel theming lives in those two sub-objects.
    ''' </summary>
    Private Function __BuildControl__control36(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)
        __ctrl.EnableHotTrack = False
        Me.__BuildControl__control37(__ctrl.Images)
        Me.__BuildControl__control39(__ctrl.Styles)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Fixes the viewer's toolbar pane at 27 pixels high.
    ''' </summary>
    Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)

        With __ctrl
            .ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(27.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    ''' <summary>
    ''' Applies the skin values, the 27-pixel toolbar pane and the Web-folder loading image to the
    ''' document viewer.
    ''' </summary>
    Private Function __BuildControl__control41(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        Me.__BuildControl__control42(__ctrl.StylesSplitter)
        Me.__BuildControl__control43(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Same editor skin values and zero Spacing as the combo box, without any loading-panel
    ''' settings.
    ''' </summary>
    Private Function __BuildControl__control44(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.Spacing = 0
        Return __ctrl

    End Function
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' For the file manager, the CSS path and postfix are set on Styles, together with the usual
    ''' 5-pixel loading-panel spacing.
    ''' </summary>
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        Me.__BuildControl__control47(__ctrl.LoadingPanel)

    End Sub
    ''' <summary>
    ''' Here the image URLs are assigned directly on the nested objects instead of through one-line
    ''' subs; the effect matches the helper pattern used elsewhere.
    ''' </summary>
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        ' Folder-node loading uses its own tvNodeLoading.gif, separate from the main loading
        ' image.
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2010Silver/Web/tvNodeLoading.gif"

    End Sub
    ''' <summary>
    ''' The file manager itself gets no direct settings; all theming flows through its Styles and
    ''' Images sub-objects.
    ''' </summary>
    Private Function __BuildControl__control45(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control46(__ctrl.Styles)
        Me.__BuildControl__control48(__ctrl.Images)
        Return __ctrl

    End Function
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"

    End Sub
    ''' <summary>
    ''' The filter control's sprite path goes on its Images object, with the Editors-folder loading
    ''' image.
    ''' </summary>
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        Me.__BuildControl__control51(__ctrl.LoadingPanel)

    End Sub
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' Only the CSS path and postfix are set; the loading-panel spacing is applied separately
    ''' through LoadingPanelStyle.
    ''' </summary>
    Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"

    End Sub
    ''' <summary>
    ''' Removes cell spacing around button-edit editors inside the filter control.
    ''' </summary>
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)

        __ctrl.ButtonEditCellSpacing = 0

    End Sub
    ''' <summary>
    ''' Four sub-objects are themed: images, loading-panel style, styles and the styles for the
    ''' editors it hosts.
    ''' </summary>
    Private Function __BuildControl__control49(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control50(__ctrl.Images)
        Me.__BuildControl__control52(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control53(__ctrl.Styles)
        Me.__BuildControl__control54(__ctrl.StylesEditors)
        Return __ctrl

    End Function
    ''' <summary>
    ''' Group box captions are drawn bold in (165,172,181).
    ''' </summary>
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)

        __ctrl.ForeColor = System.Drawing.Color.FromArgb(165, 172, 181)
        __ctrl.Font.Bold = True

    End Sub
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)

        ' Forwards only the caption style; the group box's own style is left at its defaults.
        Me.__BuildControl__control58(__ctrl.Caption)

    End Sub
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)

        ' The only form-layout style changed is the group box, three levels down: Styles, then
        ' LayoutGroupBox, then Caption.
        Me.__BuildControl__control57(__ctrl.LayoutGroupBox)

    End Sub
    ''' <summary>
    ''' Sets the skin CSS values on the form layout and then walks its styles down to the group box
    ''' caption.
    ''' </summary>
    Private Function __BuildControl__control55(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Silver"
        Me.__BuildControl__control56(__ctrl.Styles)
        Return __ctrl

    End Function
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        ' Grid loading images come from the GridView folder, not from Editors or Web.
        __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"

    End Sub
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"

    End Sub
    ''' <summary>
    ''' The same GridView Loading.gif is used for both the main loading panel and the status-bar
    ''' loading panel, each set through its own sub.
    ''' </summary>
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        Me.__BuildControl__control61(__ctrl.LoadingPanel)
        Me.__BuildControl__control62(__ctrl.LoadingPanelOnStatusBar)

    End Sub
    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Silver/GridView/Loading.gif"

    End Sub
    ''' <summary>
    ''' The filter control's loading image inside a grid uses the GridView-folder image rather than
    ''' the Editors one set for the standalone filter control.
    ''' </summary>
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

        Me.__BuildControl__control64(__ctrl.LoadingPanel)

    End Sub
    ''' <summary>
    ''' As with the data view, "{0}" shows the bare page number.
    ''' </summary>
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)

        __ctrl.CurrentPageNumberFormat = "{0}"

    End Sub
    ''' <summary>
    ''' For the grid lookup, the only grid setting changed is its pager's page number format.
    ''' </summary>
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)

        Me.__BuildControl__control66(__ctrl.SettingsPager)

    End Sub
    ''' <summary>
    ''' Puts 5 pixels of spacing around the column header's sorting image.
    ''' </summary>
    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)

        With __ctrl
            .SortingImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' Applies the 5-pixel spacings to both the header sorting image and the loading panel.
    ''' </summary>
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)

        Me.__BuildControl__control68(__ctrl.Header)
        Me.__BuildControl__control69(__ctrl.LoadingPanel)

    End Sub
    ''' <summary>
    ''' Progress bars in grid editors are 21 pixels high, the same number of pixels as the data
    ''' view's item spacing.
    ''' </summary>
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)

        With __ctrl
            .Height = New System.Web.UI.WebControls.Unit(21.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With

    End Sub
    ''' <summary>
    ''' Zero button-edit cell spacing and zero horizontal spin-button spacing match the zero Spacing
    ''' given to the standalone editors above.
    ''' </summary>
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)

        __ctrl.ButtonEditCellSpacing = 0
        __ctrl.SpinButtonsHorizontalSpacing = 0
        Me.__BuildControl__control71(__ctrl.ProgressBar)

    End Sub
End Class
End Namespace

' Holds theme setup routines that give DevExpress web controls the BlackGlass look. Each function
' that takes a Control casts it to one control type, sets the shared style sheet paths and the
' "BlackGlass" postfix, then returns the same instance. It hands nested objects such as Styles,
' Images, ValidationSettings or LevelProperties to small subs that change those objects in place.
' No state is kept between calls. The only required order is in the site map routine, which clears
' its level collection before refilling it.
Imports System.Web.UI

Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxClasses
Namespace ASP
Partial Public Class BlackGlass
    Inherits System.Web.UI.PageTheme

    
    ''' <summary>
    ''' Called only by 243 on a new level's Image, so it affects that level alone. Its only work is
    ''' to pass the image's SpriteProperties on to 245, which applies whatever sprite settings that
    ''' level gets.
    ''' </summary>
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control245(__ctrl.SpriteProperties)
    End Sub

    ''' <summary>
    ''' Makes a new LevelProperties on each call, so every collection that receives one owns a
    ''' separate instance. Only its Image is configured; all other level settings keep the library
    ''' defaults.
    ''' </summary>
    Private Function __BuildControl__control243() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Me.__BuildControl__control244(__ctrl.Image)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The order of the four Add calls fixes their positions 0 to 3 in the collection. Each entry
    ''' comes from its own builder, and 243 is the last. The collection is not cleared here. Correct
    ''' results depend on the caller clearing it first; otherwise these four are appended after any
    ''' levels already present.
    ''' </summary>
    Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim levelProperties1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties1 = Me.__BuildControl__control231
        __ctrl.Add(levelProperties1)
        Dim levelProperties2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties2 = Me.__BuildControl__control233
        __ctrl.Add(levelProperties2)
        Dim levelProperties3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties3 = Me.__BuildControl__control238
        __ctrl.Add(levelProperties3)
        Dim levelProperties4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties4 = Me.__BuildControl__control243
        __ctrl.Add(levelProperties4)
    End Sub

    Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
        ' The three-argument FromArgb makes an opaque color with red 208, green 218 and blue 226.
        ' It applies only to the current node under the default level settings.
        __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(208, Byte), CType(218, Byte), CType(226, Byte))
    End Sub

    Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)
        ' The integer 3 is cast to the enum, so the bullet style is whichever NodeBulletStyle
        ' member has the underlying value 3. Editing the number silently selects a different
        ' member.
        __ctrl.BulletStyle = CType(3, DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle)
        ' Pixel units render as an absolute length, here 3px between nodes, so the spacing does
        ' not grow with font size.
        __ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control247(__ctrl.CurrentNodeStyle)
    End Sub

    Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Only the bottom padding of site map columns is set, to 10px. The other sides keep their
        ' defaults.
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnStyle)
        Me.__BuildControl__control249(__ctrl.Paddings)
    End Sub

    ''' <summary>
    ''' Entry point for the site map control. The CType cast throws InvalidCastException if the
    ''' control is of another type. The sequence is: set the paths and postfix, rebuild the levels,
    ''' then apply the default-level and column settings.
    ''' </summary>
    Private Function __BuildControl__control229(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
        __ctrl = CType(ctrl, DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        ' The path is a format template with a {0} slot. The same two templates are repeated in
        ' almost every entry method here, so a change to the folder layout must be made in each of
        ' them.
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssPostfix = "BlackGlass"
        ' Clearing first makes the rebuild independent of levels already on the control. Without
        ' it, running this twice on one control would leave eight levels instead of four.
        __ctrl.LevelProperties.Clear()
        Me.__BuildControl__control230(__ctrl.LevelProperties)
        Me.__BuildControl__control246(__ctrl.DefaultLevelProperties)
        Me.__BuildControl__control248(__ctrl.ColumnStyle)
        ' Returns the instance that was passed in, now configured, typed back as Control. No new
        ' control is created.
        Return __ctrl
    End Function

    Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This spell-checker loading image sits in its own SpellChecker folder, separate from the
        ' Web and Editors loading images used further down.
        __ctrl.Url = "~/App_Themes/BlackGlass/SpellChecker/Loading.gif"
    End Sub

    ''' <summary>
    ''' The spell checker gets the three shared path and postfix settings plus one nested change,
    ''' its loading panel image.
    ''' </summary>
    Private Function __BuildControl__control250(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
        __ctrl = CType(ctrl, DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control251(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The spin editor needs no nested objects. The three assignments are independent, so their
    ''' order has no effect.
    ''' </summary>
    Private Function __BuildControl__control252(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        ' For the splitter, the sprite path is set on its Images object, not on the control. The
        ' control itself gets only the postfix and the style sheet path.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
    End Sub

    Private Function __BuildControl__control253(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter
        __ctrl = CType(ctrl, DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.__BuildControl__control254(__ctrl.Images)
        Return __ctrl
    End Function

    Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        ' These three settings together give a 1px solid border with the opaque color red 78,
        ' green 79, blue 81. Leaving out the style or the width would leave the border at its
        ' default.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(78, Byte), CType(79, Byte), CType(81, Byte))
    End Sub

    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control257(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' The tab control needs one nested change beyond the shared settings: a border on its content
    ''' area, set through 256 and 257.
    ''' </summary>
    Private Function __BuildControl__control255(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl
        __ctrl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control256(__ctrl.ContentStyle)
        Return __ctrl
    End Function

    Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' 4px of left padding separates the error text from the error image in the text box's
        ' error frame.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' The 4px image spacing combines with the 4px text padding set by 261, so the gap next to
        ' the error image comes from both values.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control261(__ctrl.ErrorTextPaddings)
    End Sub

    Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control260(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' The text box is configured through a three-level chain: ValidationSettings, then
    ''' ErrorFrameStyle, then ErrorTextPaddings. Unlike the token box and month editor, it leaves
    ''' ErrorText unchanged.
    ''' </summary>
    Private Function __BuildControl__control258(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control259(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The time editor gets only the shared path and postfix settings, with nothing nested.
    ''' </summary>
    Private Function __BuildControl__control262(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Sets zero left padding on title index columns, so column content starts at the column
        ' edge.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        Me.__BuildControl__control266(__ctrl.Paddings)
    End Sub

    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        ' The caption is emitted as markup. The two &nbsp; entities keep a visible gap after the
        ' colon that plain spaces would lose to whitespace collapsing.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        ' As with the bullet style, the integer 0 is cast to FilterBoxPosition, so the position is
        ' whichever member has the underlying value 0.
        __ctrl.HorizontalPosition = CType(0, DevExpress.Web.ASPxTitleIndex.FilterBoxPosition)
    End Sub

    Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
        ' Aligns the index panel contents to the left. 180 gives the back-to-top link the same
        ' alignment.
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
    End Sub

    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
    End Sub

    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        ' Puts 1px between items within a title index group. The larger 70px gap between whole
        ' groups is set in 202.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        ' A zero-pixel height on the separator style means the index panel separator takes up no
        ' vertical space.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanel)
        ' The separator is a carriage return followed by a line feed, built from ChrW(13) and
        ' ChrW(10). The empty strings around them add nothing to the result.
        __ctrl.Separator = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
    End Sub

    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        ' Disabled title index text gets an opaque gray with red, green and blue all 159.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(159, Byte), CType(159, Byte), CType(159, Byte))
    End Sub

    ''' <summary>
    ''' The title index has the most settings of any control here. It gets 70px between groups, 19px
    ''' around the filter box and 4px around the index panel, then nine helper calls that each touch
    ''' one sub-object. The calls are independent, so their order does not matter.
    ''' </summary>
    Private Function __BuildControl__control263(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        __ctrl = CType(ctrl, DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(70, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(19, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control264(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control265(__ctrl.ColumnStyle)
        Me.__BuildControl__control267(__ctrl.FilterBox)
        Me.__BuildControl__control268(__ctrl.IndexPanelStyle)
        Me.__BuildControl__control269(__ctrl.BackToTopStyle)
        Me.__BuildControl__control270(__ctrl.GroupContentStyle)
        Me.__BuildControl__control271(__ctrl.IndexPanelSeparatorStyle)
        Me.__BuildControl__control272(__ctrl.IndexPanel)
        Me.__BuildControl__control273(__ctrl.DisabledStyle)
        Return __ctrl
    End Function

    Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control277(__ctrl.ErrorTextPaddings)
    End Sub

    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' Sets fixed English text for ErrorText, unlike the text box setup, which keeps the
        ' default text.
        __ctrl.ErrorText = "Error has occurred"
        Me.__BuildControl__control276(__ctrl.ErrorFrameStyle)
    End Sub

    Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' The token box repeats the text box's error-frame layout through its own copies (275 to 277)
    ''' and adds ErrorText and the Editors loading image. Changing one copy does not change the
    ''' other.
    ''' </summary>
    Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control275(__ctrl.ValidationSettings)
        Me.__BuildControl__control278(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    Private Function __BuildControl__control279(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        ' Aligns the tree list customization window content to the top of its popup.
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top
    End Sub

    ''' <summary>
    ''' For the tree list, the style sheet path and postfix are set on the Styles object, and the
    ''' sprite path on Images (272). None of these are set on the control itself.
    ''' </summary>
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control282(__ctrl.CustomizationWindowContent)
    End Sub

    Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/TreeList/Loading.gif"
    End Sub

    Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control284(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        ' Making the first-page button visible. 281 does the same for the last-page button, so
        ' both appear in the tree list pager.
        __ctrl.Visible = True
    End Sub

    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = True
    End Sub

    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        ' The plain "{0}" format shows the current page number as just the number, with no
        ' surrounding text.
        __ctrl.CurrentPageNumberFormat = "{0}"
        Me.__BuildControl__control286(__ctrl.FirstPageButton)
        Me.__BuildControl__control287(__ctrl.LastPageButton)
    End Sub

    ''' <summary>
    ''' The tree list entry point sets nothing on the control directly. All of its settings go
    ''' through Styles, Images and SettingsPager.
    ''' </summary>
    Private Function __BuildControl__control280(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
        __ctrl = CType(ctrl, DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control281(__ctrl.Styles)
        Me.__BuildControl__control283(__ctrl.Images)
        Me.__BuildControl__control285(__ctrl.SettingsPager)
        Return __ctrl
    End Function

    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
    End Sub

    Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The general loading panel image. 309 sets a separate image for nodes loading one at a
        ' time, so the two can differ.
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/tvNodeLoading.gif"
    End Sub

    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control291(__ctrl.LoadingPanel)
        Me.__BuildControl__control292(__ctrl.NodeLoadingPanel)
    End Sub

    ''' <summary>
    ''' The tree view follows the tree list pattern: paths and postfix on Styles, the sprite path
    ''' and both loading images on Images.
    ''' </summary>
    Private Function __BuildControl__control288(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
        __ctrl = CType(ctrl, DevExpress.Web.ASPxTreeView.ASPxTreeView)
        Me.__BuildControl__control289(__ctrl.Styles)
        Me.__BuildControl__control290(__ctrl.Images)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The upload control gets only the shared path and postfix settings.
    ''' </summary>
    Private Function __BuildControl__control293(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl = CType(ctrl, DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The validation summary gets no sprite path, only the style sheet path and postfix.
    ''' </summary>
    Private Function __BuildControl__control294(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control298(__ctrl.ErrorTextPaddings)
    End Sub

    Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
        Me.__BuildControl__control297(__ctrl.ErrorFrameStyle)
    End Sub

    Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' The scheduler's month editor is set up exactly like the token box: the shared paths, the
    ''' "Error has occurred" text, the 4px error-frame spacing and padding, and the Editors loading
    ''' image. Each of these comes from its own helper copy (296 to 299).
    ''' </summary>
    Private Function __BuildControl__control295(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control296(__ctrl.ValidationSettings)
        Me.__BuildControl__control299(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets only ErrorText on the ValidationSettings it receives and leaves the error frame style
    ''' untouched, unlike 275 and 296, which style the frame as well.
    ''' </summary>
    Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
    End Sub

End Class
End Namespace

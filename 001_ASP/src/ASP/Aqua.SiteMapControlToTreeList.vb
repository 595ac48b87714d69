' Applies the Aqua theme's settings to DevExpress web controls. Each Function takes a plain
' Control, casts it to one concrete DevExpress type, writes stylesheet paths and appearance values
' onto it, and returns that same instance. Chains of Subs each configure one sub-object reached
' through a property of that control, such as paddings, borders, images, styles or level
' collections. Settings flow from the top Function down its chain, and nothing is stored between
' calls. Most controls get the same three values: a styles.css path and a sprite.css path under
' ~/App_Themes/Aqua, each with a {0} folder placeholder, and the CSS postfix Aqua.
Namespace ASP
Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme

#Region "#PageControls"
    ''' <summary>
    ''' Appends five LevelProperties objects, each built by its own builder method, in a fixed
    ''' sequence. Add appends to the end, so the first one built lands at index 0 and the fifth at
    ''' index 4 only if the collection was empty on entry. The site-map builder below ensures this
    ''' by clearing the collection first. Calling this on a non-empty collection would leave the
    ''' older entries ahead of these five.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim levelProperties1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control228()
        __ctrl.Add(levelProperties1)
        Dim levelProperties2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control231()
        __ctrl.Add(levelProperties2)
        Dim levelProperties3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control234()
        __ctrl.Add(levelProperties3)
        Dim levelProperties4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control237()
        __ctrl.Add(levelProperties4)
        Dim levelProperties5 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control240()
        __ctrl.Add(levelProperties5)
    End Sub
    ''' <summary>
    ''' CType makes a control of any other type raise InvalidCastException before any property is
    ''' set. The same instance comes back configured; no new control is created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control220(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl, DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        ' The default level settings and the column separator style are applied first, then the
        ' per-level collection is rebuilt.
        Me.__BuildControl__control221(__ctrl.DefaultLevelProperties)
        Me.__BuildControl__control225(__ctrl.ColumnSeparatorStyle)
        ' Clear removes any level entries the control already holds. The five added next are then
        ' the only entries, and running this builder again on the same control does not duplicate
        ' them.
        __ctrl.LevelProperties.Clear()
        Me.__BuildControl__control227(__ctrl.LevelProperties)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' Points the spell checker's loading-panel image at a GIF in the theme's SpellChecker folder,
    ''' using an app-relative (~) path rather than a physical file path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/SpellChecker/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control243(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl, DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' The loading image is placed to the right of the loading-panel content. The image itself
        ' is configured on the next line through its ImageProperties sub-object.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        Me.__BuildControl__control244(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The spin editor gets only the three shared theme values, with no per-part styling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control245(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' For the splitter, the sprite stylesheet path is set on its Images object rather than on the
    ''' control itself, unlike most builders here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control246(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl, DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        Me.__BuildControl__control247(__ctrl.Images)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' Sets a 2px all-sides padding plus 5px on the left and right, so the horizontal sides carry
    ''' values distinct from the general padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            .Padding = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingRight = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With
    End Sub
    ''' <summary>
    ''' Gives the tab content a 1px solid border. Each colour component is written as an Integer
    ''' literal, narrowed to Byte and widened back to Integer, which keeps it within 0 to 255.
    ''' Color.FromArgb then reads the three values as red, green and blue with full opacity.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        With __ctrl
            .BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            .BorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer))
        End With
    End Sub
    ''' <summary>
    ''' The content style's border is not set here; it is delegated to the border builder above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control251(__ctrl.Border)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control248(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        ' A 3px gap separates neighbouring tabs. The tab paddings and content border are
        ' configured after the shared theme values.
        __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control249(__ctrl.Paddings)
        Me.__BuildControl__control250(__ctrl.ContentStyle)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' The text box's error frame uses 4px between the error image and the text, and 4px left
    ''' padding on the error text. It reaches them through ValidationSettings, then ErrorFrameStyle,
    ''' then ErrorTextPaddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' Inside the With block the target is still named explicitly as __ctrl. It is the same
            ' object, so these paddings belong to this error frame style.
            Me.__BuildControl__control255(__ctrl.ErrorTextPaddings)
        End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control254(__ctrl.ErrorFrameStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control252(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' Validation appearance is the only styling beyond the shared theme values that the text
        ' box receives.
        Me.__BuildControl__control253(__ctrl.ValidationSettings)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The time editor, like the spin editor and track bar, receives only the shared sprite path,
    ''' styles path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control256(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The back-to-top image is drawn from a sprite through a CSS class instead of from a URL. Its
    ''' look therefore depends on the rule for this class in the sprite stylesheet, not on an image
    ''' path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_tiBackToTop_Aqua"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control259(__ctrl.SpriteProperties)
    End Sub
    ''' <summary>
    ''' The loading image for the title index comes from the shared Web folder. The tree view
    ''' builder further down uses the same URL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Besides positioning, this clears the filter box's info text and anchors the box to the right
    ''' side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        With __ctrl
            .InfoText = ""
            .HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Right
        End With
    End Sub
    ''' <summary>
    ''' Removes the left padding of index columns by setting it to 0px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        Me.__BuildControl__control263(__ctrl.Paddings)
    End Sub
    ''' <summary>
    ''' A 0px height collapses the separator under the index panel. Together with the 0px
    ''' IndexPanelSpacing set on the control, this leaves no vertical gap there.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Index panel paddings are 0px on top, 8px at the bottom and 60px on each side, so the panel
    ''' content is inset horizontally far more than vertically.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            .PaddingBottom = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingRight = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingTop = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With
    End Sub
    ''' <summary>
    ''' The index panel uses 22px line spacing and a 10.5pt font. The font size is a FontUnit
    ''' wrapping a point-based Unit, unlike the pixel units used everywhere else in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
        With __ctrl
            .LineSpacing = New System.Web.UI.WebControls.Unit(22.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(10.5R, System.Web.UI.WebControls.UnitType.Point))
            Me.__BuildControl__control266(__ctrl.Paddings)
        End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(7.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
        With __ctrl
            .Font.Bold = False
            .Font.Underline = False
        End With
    End Sub
    ''' <summary>
    ''' Item style sets a 7px bottom padding on each item. The current item's font is set to neither
    ''' bold nor underlined.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        Me.__BuildControl__control268(__ctrl.Paddings)
        Me.__BuildControl__control269(__ctrl.CurrentItemStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Column separators are 15px wide with 9px padding on every side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
        With __ctrl
            .Width = New System.Web.UI.WebControls.Unit(15.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control271(__ctrl.Paddings)
        End With
    End Sub
    ''' <summary>
    ''' Group content paddings are 9px on top, 7px at the bottom and 0px on the left; the right side
    ''' is not set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        With __ctrl
            .PaddingBottom = New System.Web.UI.WebControls.Unit(7.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingLeft = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            .PaddingTop = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With
    End Sub
    ''' <summary>
    ''' The group content's bottom border is 2px solid, with its colour built from three
    ''' byte-bounded components in the same way as the tab border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control274(ByVal __ctrl As DevExpress.Web.ASPxClasses.Border)
        With __ctrl
            .BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(248, Byte), Integer))
            .BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            .BorderWidth = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End With
    End Sub
    ''' <summary>
    ''' Item spacing is 0px, so entries within a group are separated only by the 7px bottom padding
    ''' from the item style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        With __ctrl
            .ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control273(__ctrl.Paddings)
            Me.__BuildControl__control274(__ctrl.BorderBottom)
        End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' The back-to-top link gets a 2px padding on every side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        Me.__BuildControl__control276(__ctrl.Paddings)
    End Sub
    ''' <summary>
    ''' Disabled text colour is built from three byte-bounded red, green and blue components.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(186, Byte), Integer))
    End Sub
    ''' <summary>
    ''' The title index has the longest chain in this file. It sets the shared theme values and four
    ''' spacings, then passes eleven sub-objects to their own builders in a fixed order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control257(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl, DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' Spacing is 30px around the filter box, 50px between groups, 0px around the index panel
        ' and 3px around the back-to-top link.
        __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        __ctrl.BackToTopSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The sub-object builders each write separate properties, so each one can be changed
        ' without touching the others.
        Me.__BuildControl__control258(__ctrl.BackToTopImage)
        Me.__BuildControl__control260(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control261(__ctrl.FilterBox)
        Me.__BuildControl__control262(__ctrl.ColumnStyle)
        Me.__BuildControl__control264(__ctrl.IndexPanelSeparatorStyle)
        Me.__BuildControl__control265(__ctrl.IndexPanelStyle)
        Me.__BuildControl__control267(__ctrl.ItemStyle)
        Me.__BuildControl__control270(__ctrl.ColumnSeparatorStyle)
        Me.__BuildControl__control272(__ctrl.GroupContentStyle)
        Me.__BuildControl__control275(__ctrl.BackToTopStyle)
        Me.__BuildControl__control277(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The token box repeats the text box's error frame values, 4px image spacing and 4px left
    ''' error-text padding, in its own methods. Changing these values for both editors means editing
    ''' both chains.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        With __ctrl
            .ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control281(__ctrl.ErrorTextPaddings)
        End With
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control280(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' Unlike the title index, which uses the Web folder, the token box's loading image comes from
    ''' the theme's Editors folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control278(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' The token box shows its loading image to the right, as the spell checker and title index
        ' do.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        Me.__BuildControl__control279(__ctrl.ValidationSettings)
        Me.__BuildControl__control282(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The track bar gets only the three shared theme values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control283(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top
    End Sub
    ''' <summary>
    ''' For the tree list, the styles path and postfix are set on its Styles object, not on the
    ''' control. The customization window content is also aligned to the top here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Me.__BuildControl__control286(__ctrl.CustomizationWindowContent)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/TreeList/Loading.gif"
    End Sub
    ''' <summary>
    ''' The sprite stylesheet path is set on the tree list's Images object, together with its
    ''' loading-panel image URL from the TreeList folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control288(__ctrl.LoadingPanel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsLoadingPanel)
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub
    ''' <summary>
    ''' "{0}" is a composite-format string, so the current page indicator shows the bare page number
    ''' with no surrounding text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    ''' <summary>
    ''' None of the theme paths are set on the tree list itself. Styles, images, loading-panel
    ''' position and pager format are each written through their own settings object, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control284(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl, DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control285(__ctrl.Styles)
        Me.__BuildControl__control287(__ctrl.Images)
        Me.__BuildControl__control289(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control290(__ctrl.SettingsPager)
        Return __ctrl
    End Function
#End Region

#Region "#PageControls"
    ''' <summary>
    ''' The tree view's postfix and styles path go onto its Styles object, as they do for the tree
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
    End Sub
    ''' <summary>
    ''' This loading image points at the same Web/Loading.gif as the title index's loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control294(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Points to a separate node-loading GIF, tvNodeLoading.gif, in the same Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control295(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Web/tvNodeLoading.gif"
    End Sub
#End Region

End Class
End Namespace

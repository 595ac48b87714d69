' Applies the Office2010Blue theme to a set of DevExpress web controls, from the site map control
' through the validation summary. Each Function takes a System.Web.UI.Control, casts it to one
' control type, and sets the theme's CSS and sprite paths and the "Office2010Blue" postfix. It
' then passes sub-objects such as paddings, styles, images and settings to small Subs, which set
' pixel sizes, colors, fonts and image URLs, and it returns the same instance. The Subs share no
' state and write only to the object they receive. Because each Function uses CType, a control of
' any other type raises InvalidCastException instead of being skipped.
Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Gives the site map column separator 1 px of padding on the right and 0 px on the left, and
    ''' leaves top and bottom unset. The DebuggerNonUserCode attribute, here and on every member
    ''' below, makes the debugger step over these builders by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(1!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Only forwards the separator style's Paddings object to the 1 px right / 0 px left builder,
    ''' so that padding rule lives in one place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
        Me.__BuildControl__control235(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Themes a site map control: CSS and sprite paths, postfix, level properties and column
    ''' separator, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        ' The "{0}" is left as a format placeholder. This class never fills it, so the same string
        ' is repeated as-is for every control below.
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' Empties LevelProperties before it is handed to the level builder, so whatever that call
        ' adds replaces the existing entries instead of following them.
        __ctrl.LevelProperties.Clear
        Me.__BuildControl__control217(__ctrl.LevelProperties)
        Me.__BuildControl__control234(__ctrl.ColumnSeparatorStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Spell checker loading panel: 5 px of image spacing. The same 5 px value is used by every
    ''' loading-panel style in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control237(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Points the spell checker's loading image at its own SpellChecker folder. The title index and
    ''' tree view use the Web folder instead, and the token box uses Editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/SpellChecker/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Themes the spell checker: paths, postfix, then the loading panel's style and image. The
    ''' style and image builders are independent, so their order does not matter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Me.__BuildControl__control237(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control238(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a spin edit. It is one of three editors here, with the time edit and token box, that
    ''' also force Spacing to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' Spacing 0 removes the gap the editor would otherwise leave between its parts. The plain
        ' text box and track bar leave Spacing at its default.
        __ctrl.Spacing = 0
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The splitter takes its sprite path on its Images object, not on the control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Themes a splitter. The CSS path and postfix go on the control, and the sprite path is set
    ''' through the Images builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control240(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        Me.__BuildControl__control241(__ctrl.Images)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Tab control paddings. Padding sets a 2 px base first, then left and right are set to 5 px
    ''' afterwards, so the result is 2 px top and bottom and 5 px left and right. Swapping the order
    ''' could let the base value overwrite the sides.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(2!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' A 1 px solid border. FromArgb with three arguments yields a fully opaque color, so the
    ''' border is never translucent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control245(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(133, 158, 191)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Applies the 1 px solid border to the tab content area through its Border wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control245(__ctrl.Border)
    End Sub
    
    ''' <summary>
    ''' Themes a tab control. TabSpacing of 0 px places tabs edge to edge, and the control then gets
    ''' the padding and content border builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control242(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control243(__ctrl.Paddings)
        Me.__BuildControl__control244(__ctrl.ContentStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a plain text box with only the three path and postfix settings, and no spacing or
    ''' sub-object changes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a time edit exactly like the spin edit: same paths, same postfix and Spacing 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.Spacing = 0
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Places the title index filter box on the right with a caption whose spacing is kept as HTML
    ''' entities.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        ' The two &nbsp; entities keep a gap after the caption that plain spaces would collapse to
        ' one in HTML. They rely on the caption being written out as markup.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Right
    End Sub
    
    ''' <summary>
    ''' Index panel items use Tahoma at 11 points. The size is built from a Unit in points, not
    ''' pixels, and wrapped in a FontUnit because Font.Size takes that type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
        __ctrl.Font.Names = New String() {"Tahoma"}
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(11!, System.Web.UI.WebControls.UnitType.Point))
    End Sub
    
    ''' <summary>
    ''' The index panel separator is drawn as a 1 px tall block whose background color forms the
    ''' line, so it needs both Height and BackColor to be visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BackColor = System.Drawing.Color.FromArgb(139, 160, 188)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub
    
    ''' <summary>
    ''' Title index item paddings: 3 px top and 2 px bottom add 5 px of height to each item, with 0
    ''' px left and 8 px right.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(2!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(8!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Hands the item style's Paddings to the 3/2/0/8 px builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        Me.__BuildControl__control254(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Column paddings of 10 px on each side. Between two adjacent columns this gives 10 + 10 = 20
    ''' px from one column's text to the next.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(10!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(10!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Forwards the column style's Paddings to the 10 px left and right builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        Me.__BuildControl__control256(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Padding of 0 px on all sides, so the column separator adds no space beyond the 20 px the
    ''' columns already provide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Forwards the column separator style's Paddings to the zero-padding builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
        Me.__BuildControl__control258(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' The back-to-top image comes from a sprite CSS class, not a URL. The class name ends in the
    ''' same "Office2010Blue" postfix that the control uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_tiBackToTop_Office2010Blue"
    End Sub
    
    ''' <summary>
    ''' Routes the back-to-top image's SpriteProperties to the CSS class builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control260(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Back-to-top image spacing is 3 px, tighter than the 5 px used by the loading panels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(3!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Title index loading image from the Web folder. The tree view's loading panel uses the same
    ''' file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the disabled text color on the title index. Other properties of the disabled style are
    ''' left unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(178, 183, 189)
    End Sub
    
    ''' <summary>
    ''' Themes the title index, the largest builder here. It sets the image folder, paths, postfix,
    ''' and 16 px filter-box and 22 px group spacing, then runs twelve sub-builders for filter box,
    ''' index panel, groups, items, columns, back-to-top, loading panel and disabled state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' ImageFolder keeps the "{0}" placeholder and ends in a slash, unlike the two file paths
        ' that follow.
        __ctrl.ImageFolder = "~/App_Themes/Office2010Blue/{0}/"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(16!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(22!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control249(__ctrl.FilterBox)
        Me.__BuildControl__control250(__ctrl.IndexPanelItemStyle)
        Me.__BuildControl__control251(__ctrl.IndexPanelSeparatorStyle)
        Me.__BuildControl__control252(__ctrl.GroupContentStyle)
        Me.__BuildControl__control253(__ctrl.ItemStyle)
        Me.__BuildControl__control255(__ctrl.ColumnStyle)
        Me.__BuildControl__control257(__ctrl.ColumnSeparatorStyle)
        Me.__BuildControl__control259(__ctrl.BackToTopImage)
        Me.__BuildControl__control261(__ctrl.BackToTopStyle)
        Me.__BuildControl__control262(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control263(__ctrl.LoadingPanelImage)
        ' Reaches DisabledStyle through the ASPxWebControl type, so the member declared on that
        ' base type is the one configured, whatever the title index itself declares under that
        ' name.
        Me.__BuildControl__control264(CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).DisabledStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Token box loading panel: 5 px of image spacing, like the other loading panels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The token box takes its loading image from the Editors folder, not Web or SpellChecker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Themes a token box: paths, postfix, Spacing 0, then its loading panel style and image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.Spacing = 0
        Me.__BuildControl__control266(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control267(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a track bar with only paths and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Tree list loading panel: the usual 5 px image spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' DefaultBoolean has a Default state as well as True and False. Setting True turns the
    ''' alternating-node style on explicitly instead of leaving the choice to the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListAlternatingNodeStyle)
        __ctrl.Enabled = DevExpress.Utils.DefaultBoolean.True
    End Sub
    
    ''' <summary>
    ''' The tree list takes its CSS path and postfix on its Styles object. This builder sets those
    ''' and then configures the loading panel and alternating-node styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        Me.__BuildControl__control271(__ctrl.LoadingPanel)
        Me.__BuildControl__control272(__ctrl.AlternatingNode)
    End Sub
    
    ''' <summary>
    ''' Cell spacing of 0 for button editors inside the tree list, matching the Spacing 0 used on
    ''' standalone editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
        __ctrl.ButtonEditCellSpacing = 0
    End Sub
    
    ''' <summary>
    ''' Pager page-number text color. The summary below gets a different color, so the two can be
    ''' told apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(62, 72, 70)
    End Sub
    
    ''' <summary>
    ''' Pager summary text color.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(30, 57, 91)
    End Sub
    
    ''' <summary>
    ''' Colors the tree list pager's page numbers and summary through two separate builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control274(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyles)
        Me.__BuildControl__control275(__ctrl.PageNumber)
        Me.__BuildControl__control276(__ctrl.Summary)
    End Sub
    
    ''' <summary>
    ''' The tree list loading image comes from its own TreeList folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/TreeList/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' The tree list takes its sprite path on Images, next to the loading panel image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Me.__BuildControl__control278(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Hides the grid lines on the outer edges of the tree list, leaving those between cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
        __ctrl.SuppressOuterGridLines = True
    End Sub
    
    ''' <summary>
    ''' A format holding only the placeholder shows the current page as a bare number, so page 3
    ''' renders as "3".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    ''' <summary>
    ''' Themes a tree list without setting anything on the control itself. Paths and postfix go
    ''' through Styles and Images, and editor styles, pager styles, settings and pager settings each
    ''' get their own builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control270(__ctrl.Styles)
        Me.__BuildControl__control273(__ctrl.StylesEditors)
        Me.__BuildControl__control274(__ctrl.StylesPager)
        Me.__BuildControl__control277(__ctrl.Images)
        Me.__BuildControl__control279(__ctrl.Settings)
        Me.__BuildControl__control280(__ctrl.SettingsPager)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Tree view CSS path and postfix are set on its Styles object rather than on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Loading image for the whole tree view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' A separate image shown while a single node loads, distinct from the whole-control loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the tree view sprite path and its two loading images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Me.__BuildControl__control284(__ctrl.LoadingPanel)
        Me.__BuildControl__control285(__ctrl.NodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Themes a tree view only through its Styles and Images objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control281(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        Me.__BuildControl__control282(__ctrl.Styles)
        Me.__BuildControl__control283(__ctrl.Images)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes an upload control with only paths and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The validation summary gets a CSS path and postfix but no sprite path, unlike most controls
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control287(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Loading panel style with the same 5 px image spacing as the others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Loading image URL in the Web folder, the same file the title index and tree view use.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
End Class
End Namespace

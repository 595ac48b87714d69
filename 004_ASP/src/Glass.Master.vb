' Applies fixed "Glass" theme settings to DevExpress web controls inside an ASP.NET PageTheme.
' Each function that takes a Control casts it with CType to one DevExpress type, sets its CSS file
' paths and the "Glass" CSS postfix, and returns the same instance. It passes nested objects such
' as styles, images, paddings and collections to helper Subs, which change them in place.
' Collection builders clear the target collection first and then add newly built items in a fixed
' order, so the order of the Add calls is the order of the items. No state is kept between calls,
' because every builder writes only to the object it is given or creates.
Namespace ASP
Partial Public Class Glass
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Builds a new scheduler color schema from six opaque colors. Cell and CellLight fill the
    ''' cell, and the other four are border shades. Here the light shade is brighter on every
    ''' channel than the base: Cell is (167,236,236) and CellLight is (200,243,243).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema
        ' FromArgb with three Integer arguments gives alpha 255. Each inner CType makes the
        ' literal a Byte and the outer one widens it back to Integer, so a constant outside 0–255
        ' would fail to compile instead of being cut down.
        __ctrl.Cell = System.Drawing.Color.FromArgb(CType(CType(167,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(236,Byte),Integer))
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(148,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(156,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(243,Byte),Integer), CType(CType(243,Byte),Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(178,Byte),Integer), CType(CType(231,Byte),Integer), CType(CType(231,Byte),Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(161,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(230,Byte),Integer))
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds a second schema with the same six properties and a different set of colors. Each call
    ''' returns a new instance, so no two schedulers share one schema object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control237() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = System.Drawing.Color.FromArgb(CType(CType(211,Byte),Integer), CType(CType(201,Byte),Integer), CType(CType(231,Byte),Integer))
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(202,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(221,Byte),Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(186,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(205,Byte),Integer))
        ' CellLight (224,216,237) is brighter than Cell (211,201,231) on every channel, which
        ' matches the relation between these two properties in the other schemas.
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(216,Byte),Integer), CType(CType(237,Byte),Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(203,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(233,Byte),Integer))
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds a gray schema: Cell uses the named color Gainsboro, and the other five colors have
    ''' equal red, green and blue values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control238() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = System.Drawing.Color.Gainsboro
        ' The border grays step down from CellLight 228 through CellLightBorder 213, CellBorder
        ' 202 and CellLightBorderDark 200 to CellBorderDark 189, so the "Dark" borders are the
        ' darkest values.
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(202,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(202,Byte),Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(189,Byte),Integer), CType(CType(189,Byte),Integer), CType(CType(189,Byte),Integer))
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(213,Byte),Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the scheduler's resource color schema collection with twelve schemas, one from each
    ''' builder from control227 to control238. Each is added right after it is built, so the first
    ''' built is at index 0 and control238's schema is last.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.XtraScheduler.SchedulerColorSchemaCollection)
        Dim control227 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control227()
        __ctrl.Add(control227)
        Dim control228 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control228()
        __ctrl.Add(control228)
        Dim control229 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control229()
        __ctrl.Add(control229)
        Dim control230 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control230()
        __ctrl.Add(control230)
        Dim control231 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control231()
        __ctrl.Add(control231)
        Dim control232 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control232()
        __ctrl.Add(control232)
        Dim control233 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control233()
        __ctrl.Add(control233)
        Dim control234 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control234()
        __ctrl.Add(control234)
        Dim control235 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control235()
        __ctrl.Add(control235)
        ' The last three Add calls use the three schema builders shown above, which makes them
        ' entries 10, 11 and 12 of the collection.
        Dim control236 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control236()
        __ctrl.Add(control236)
        Dim control237 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control237()
        __ctrl.Add(control237)
        Dim control238 As DevExpress.XtraScheduler.SchedulerColorSchema = __BuildControl__control238()
        __ctrl.Add(control238)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a scheduler. The cast throws InvalidCastException if the control is not
    ''' an ASPxScheduler. Styles and Images are existing sub-objects that their builders change in
    ''' place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control211(__ctrl.Styles)
        Me.__BuildControl__control224(__ctrl.Images)
        ' Clear has to run before the refill below. Without it, the twelve theme schemas would be
        ' appended after any schemas the control already holds, and the same index would then
        ' point to a different color set.
        __ctrl.ResourceColorSchemas.Clear
        Me.__BuildControl__control226(__ctrl.ResourceColorSchemas)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets three of the four paddings for the child nodes of the first site map level, all in
    ''' pixels: top 7, bottom 5 and left 22. The right padding is not set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(7)
        __ctrl.PaddingBottom = System.Web.UI.WebControls.Unit.Pixel(5)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(22)
    End Sub
    
    ''' <summary>
    ''' Builds the first level's properties. Bullets are turned off, and ChildNodesPaddings is
    ''' filled in place by the padding helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control241() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
        Me.__BuildControl__control242(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets only the left padding of the second level's children, to 19 pixels, which is 3 less
    ''' than the first level's 22.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(19)
    End Sub
    
    ''' <summary>
    ''' Builds the second level's properties: no bullets, 7 pixels between nodes, and the left child
    ''' padding from control244.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control243() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
        __ctrl.NodeSpacing = System.Web.UI.WebControls.Unit.Pixel(7)
        Me.__BuildControl__control244(__ctrl.ChildNodesPaddings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the third level's properties, which set only a 4-pixel node spacing. The bullet style
    ''' and paddings are left at their defaults.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control245() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        __ctrl.NodeSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Adds the three level definitions in order, 241, 243 and then 245, so their indices are 0, 1
    ''' and 2. Changing the order of the Add calls moves settings between levels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim control241 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control241()
        __ctrl.Add(control241)
        Dim control243 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control243()
        __ctrl.Add(control243)
        Dim control245 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control245()
        __ctrl.Add(control245)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a site map control. The cast fails for any other control type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        ' The literal "{0}" is stored as written. Nothing here substitutes it, so the path keeps
        ' the placeholder in the property.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The existing level definitions are cleared so that the collection holds only the three
        ' levels added by control240.
        __ctrl.LevelProperties.Clear
        Me.__BuildControl__control240(__ctrl.LevelProperties)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Points the spell checker's loading panel image at a GIF under the SpellChecker folder of the
    ''' theme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/SpellChecker/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a spell checker: the CSS path, the sprite CSS path, the postfix, and
    ''' the loading image set through control247.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control247(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Applies the theme to a spin editor. It sets only the sprite CSS path, the CSS path and the
    ''' postfix, and has no nested objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' For the splitter, the sprite CSS path is set on its Images object and not on the control
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a splitter: the postfix and CSS path on the control, and the sprite
    ''' path through control250.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control249(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Me.__BuildControl__control250(__ctrl.Images)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Removes a border by setting its style to None. It is used for the tab content's top border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxClasses.Border)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
    End Sub
    
    ''' <summary>
    ''' Changes only the top border of the tab content style. The other borders keep the values they
    ''' had.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control253(__ctrl.BorderTop)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a tab control. It sets zero spacing between tabs, no top border on the
    ''' content area, and zero left padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.TabSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
        Me.__BuildControl__control252(__ctrl.ContentStyle)
        Me.__BuildControl__control254(__ctrl.Paddings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Left padding of 4 pixels for the text box error message.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    ''' <summary>
    ''' Puts 4 pixels between the error image and the text, and 4 pixels of left padding before the
    ''' error text, so there is the same gap on both sides of the image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control258(__ctrl.ErrorTextPaddings)
    End Sub
    
    ''' <summary>
    ''' Passes the error frame style on. The chain from the text box goes 255, 256, 257 and then
    ''' 258, each step reaching one level deeper into the validation settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control257(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a text box: the CSS paths, the postfix, and the error frame layout
    ''' through ValidationSettings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Me.__BuildControl__control256(__ctrl.ValidationSettings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Applies the theme to a time editor with only the sprite CSS path, the CSS path and the
    ''' postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The back-to-top image is drawn from a CSS sprite class and not from an image URL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_tiBackToTop_Glass"
    End Sub
    
    ''' <summary>
    ''' Reaches the sprite settings through the image's SpriteProperties, so the class name is the
    ''' only image setting applied here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control262(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Points the title index's loading panel image at a GIF in the Web folder of the theme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Returns a column with all default settings. control266 builds an identical second column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Return New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Return New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
    End Function
    
    ''' <summary>
    ''' Adds the two default columns in order. Together with the Clear in control260, this leaves
    ''' the title index with exactly two columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumnCollection)
        Dim control265 As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = __BuildControl__control265()
        __ctrl.Add(control265)
        Dim control266 As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = __BuildControl__control266()
        __ctrl.Add(control266)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        ' The two &nbsp; entities keep a visible gap after the colon that ordinary spaces would
        ' collapse to one in HTML.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        ' Places the filter box on the left.
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
    End Sub
    
    ''' <summary>
    ''' Removes the left padding of each title index column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        Me.__BuildControl__control269(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Aligns the index panel content to the left.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
    End Sub
    
    ''' <summary>
    ''' Sets 2 pixels between items inside each group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        __ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
    End Sub
    
    ''' <summary>
    ''' A height of 0 pixels for the index panel separator keeps it from taking up any vertical
    ''' space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(0)
    End Sub
    
    ''' <summary>
    ''' Sets the text color for the disabled state of the title index. It is an opaque color built
    ''' the same way as the scheduler colors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(161,Byte),Integer), CType(CType(164,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a title index. Scalar settings come first, then the nested images,
    ''' columns, filter box and styles. Columns is the only collection, so it is the only part that
    ''' is cleared before being filled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        __ctrl.BackToTopSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' ImageFolder uses the same unformatted "{0}" placeholder as the two CSS paths.
        __ctrl.ImageFolder = "~/App_Themes/Glass/{0}/"
        ' Sets 12 pixels of spacing for the filter box, against 2 pixels for the back-to-top
        ' spacing set above.
        __ctrl.FilterBoxSpacing = System.Web.UI.WebControls.Unit.Pixel(12)
        __ctrl.CssPostfix = "Glass"
        Me.__BuildControl__control261(__ctrl.BackToTopImage)
        Me.__BuildControl__control263(__ctrl.LoadingPanelImage)
        ' Without this Clear, the two default columns would be added after any columns already
        ' defined.
        __ctrl.Columns.Clear
        Me.__BuildControl__control264(__ctrl.Columns)
        Me.__BuildControl__control267(__ctrl.FilterBox)
        Me.__BuildControl__control268(__ctrl.ColumnStyle)
        Me.__BuildControl__control270(__ctrl.IndexPanelStyle)
        Me.__BuildControl__control271(__ctrl.GroupContentStyle)
        Me.__BuildControl__control272(__ctrl.IndexPanelSeparatorStyle)
        Me.__BuildControl__control273(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Left padding of 4 pixels for the token box error text. It is a separate helper with the same
    ''' value as control258.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    ''' <summary>
    ''' Repeats the text box error frame layout for the token box. Because control276 and control277
    ''' are separate from control257 and control258, changing one editor's spacing leaves the other
    ''' unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control277(__ctrl.ErrorTextPaddings)
    End Sub
    
    ''' <summary>
    ''' Passes the token box's error frame style to control276.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control276(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' Points the token box loading image at a GIF in the Editors folder of the theme. This folder
    ''' is not the one used by the spell checker or the title index.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a token box: the CSS paths, the postfix, the validation error layout
    ''' and the loading panel image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Me.__BuildControl__control275(__ctrl.ValidationSettings)
        Me.__BuildControl__control278(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Applies the theme to a track bar with only the sprite CSS path, the CSS path and the
    ''' postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control279(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' For the tree list, the CSS path and postfix are set on its Styles object and not on the
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/TreeList/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the tree list's sprite CSS path on its Images object and gives the loading panel a GIF
    ''' in the TreeList folder through control283.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control283(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Applies the theme to a tree list only through its Styles and Images sub-objects. The cast
    ''' throws if the control is of another type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control280(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control281(__ctrl.Styles)
        Me.__BuildControl__control282(__ctrl.Images)
        Return __ctrl
    End Function
    
End Class
End Namespace

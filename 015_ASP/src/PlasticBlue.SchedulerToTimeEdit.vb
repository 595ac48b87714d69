Namespace ASP
Partial Public Class PlasticBlue

    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control238() As Global.DevExpress.XtraScheduler.SchedulerColorSchema

        ' Each call creates a new schema, so no two schedulers share one instance, and changing
        ' one at run time leaves the others alone.
        Dim __ctrl As New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' FromArgb with three arguments gives an opaque colour (alpha 255). Casting each literal
        ' to Byte makes a value outside 0 to 255 fail at compile time. Example: 167, 236, 236 is
        ' #A7ECEC.
        __ctrl.Cell = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(211, Byte), Integer))
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(230, Byte), Integer))
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control239() As Global.DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' In all three schemas shown, CellLight is lighter than Cell in every channel. Here 224,
        ' 216, 237 against 211, 201, 231 keeps the light cells visibly paler.
        __ctrl.Cell = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(231, Byte), Integer))
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer))
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(232, Byte), Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(233, Byte), Integer))
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control240() As Global.DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Gainsboro is 220, 220, 220. The border shades beneath it step down to 202 and 189, and
        ' the light cell steps up to 228, which keeps this grey schema in the same pattern as the
        ' coloured ones.
        __ctrl.Cell = System.Drawing.Color.Gainsboro
        __ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        __ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        __ctrl.CellLight = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        __ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        __ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Return __ctrl

    End Function

    '''<summary>
    '''Creates an instance of collection based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control228(ByVal __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchemaCollection)

        ' Items are added in the same sequence their builders are numbered, 229 to 240, so each
        ' schema's position in the collection follows that numbering.
        Dim item1 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control229()
        __ctrl.Add(item1)
        Dim item2 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control230()
        __ctrl.Add(item2)
        Dim item3 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control231()
        __ctrl.Add(item3)
        Dim item4 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control232()
        __ctrl.Add(item4)
        Dim item5 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control233()
        __ctrl.Add(item5)
        Dim item6 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control234()
        __ctrl.Add(item6)
        Dim item7 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control235()
        __ctrl.Add(item7)
        Dim item8 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control236()
        __ctrl.Add(item8)
        Dim item9 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control237()
        __ctrl.Add(item9)
        Dim item10 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control238()
        __ctrl.Add(item10)
        Dim item11 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control239()
        __ctrl.Add(item11)
        ' The grey schema goes in last, at position twelve.
        Dim item12 As Global.DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control240()
        __ctrl.Add(item12)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control214(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' CType throws InvalidCastException if the control passed in is not an ASPxScheduler. The
        ' same holds for every builder here that casts its argument.
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control215(__ctrl.Styles)
        Me.__BuildControl__control226(__ctrl.Images)
        ' Clearing first means the collection ends up holding exactly the twelve schemas added
        ' below, not those plus whatever was already in it. The order of the Add calls then fixes
        ' each schema's position.
        __ctrl.ResourceColorSchemas.Clear()
        Me.__BuildControl__control228(__ctrl.ResourceColorSchemas)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control244(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' The top padding is 10 px against 8 px on the other three sides, so first-level child
        ' nodes sit slightly lower than they are indented.
        __ctrl.PaddingTop = New Global.System.Web.UI.WebControls.Unit(10, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control243() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties

        Dim __ctrl As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' This first-level entry sets only child node paddings. Its image is left at whatever the
        ' control supplies.
        Me.__BuildControl__control244(__ctrl.ChildNodesPaddings)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control247(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)

        ' This class name must exist in the sprite.css that SpriteCssFilePath points to. Otherwise
        ' the bullet renders without an image.
        __ctrl.CssClass = "dxWeb_smSecondLevelBullet_PlasticBlue"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control246(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        Me.__BuildControl__control247(__ctrl.SpriteProperties)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control245() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties

        Dim __ctrl As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Me.__BuildControl__control246(__ctrl.Image)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control250(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)

        __ctrl.CssClass = "dxWeb_smThirdLevelBullet_PlasticBlue"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control249(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        Me.__BuildControl__control250(__ctrl.SpriteProperties)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control248() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties

        Dim __ctrl As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Me.__BuildControl__control249(__ctrl.Image)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control253(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)

        ' The third, fourth and fifth levels use the same bullet class on purpose. Each level
        ' still builds its own ImageProperties, so changing one level's bullet leaves the others
        ' alone.
        __ctrl.CssClass = "dxWeb_smThirdLevelBullet_PlasticBlue"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control252(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        Me.__BuildControl__control253(__ctrl.SpriteProperties)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control251() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties

        Dim __ctrl As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Me.__BuildControl__control252(__ctrl.Image)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control256(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)

        __ctrl.CssClass = "dxWeb_smThirdLevelBullet_PlasticBlue"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control255(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        Me.__BuildControl__control256(__ctrl.SpriteProperties)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control254() As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties

        Dim __ctrl As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Me.__BuildControl__control255(__ctrl.Image)
        Return __ctrl

    End Function

    '''<summary>
    '''Creates an instance of collection based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control242(ByVal __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)

        ' The first level gets only child paddings and no bullet image. The second level gets the
        ' second-level bullet, and the third to fifth levels all share the third-level bullet.
        Dim item1 As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control243()
        __ctrl.Add(item1)
        Dim item2 As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control245()
        __ctrl.Add(item2)
        Dim item3 As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control248()
        __ctrl.Add(item3)
        Dim item4 As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control251()
        __ctrl.Add(item4)
        Dim item5 As Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control254()
        __ctrl.Add(item5)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control258(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        __ctrl.PaddingTop = New Global.System.Web.UI.WebControls.Unit(6, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The bottom padding is set to 0 explicitly rather than left unset, so nested nodes sit
        ' directly above the next sibling at the parent level.
        __ctrl.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control259(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)

        ' The current node is shown by weight alone. Underline is switched off so that bold is the
        ' only cue.
        __ctrl.Font.Underline = False
        __ctrl.Font.Bold = True

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control257(ByVal __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)

        __ctrl.NodeSpacing = New Global.System.Web.UI.WebControls.Unit(6, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control258(__ctrl.ChildNodesPaddings)
        Me.__BuildControl__control259(__ctrl.CurrentNodeStyle)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control241(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl, Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        ' The {0} in the path is a placeholder that the control fills in. This lets one pattern
        ' serve every control in the theme, each resolving to its own subfolder under PlasticBlue.
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        ' This postfix must match the suffix of every class name the theme uses, such as
        ' dxWeb_smSecondLevelBullet_PlasticBlue. If either side is renamed alone, the styles stop
        ' applying.
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        ' Clearing first means the site map ends up with exactly the five level entries added
        ' next. Their position in the collection is the node level each one styles, so reordering
        ' the Add calls moves bullets and paddings to other levels.
        __ctrl.LevelProperties.Clear()
        Me.__BuildControl__control242(__ctrl.LevelProperties)
        Me.__BuildControl__control257(__ctrl.DefaultLevelProperties)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control261(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' The tilde is resolved against the application root, so the path stays valid wherever the
        ' page sits in the site.
        __ctrl.Url = "~/App_Themes/PlasticBlue/SpellChecker/Loading.gif"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control260(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl, Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Me.__BuildControl__control261(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control262(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control264(ByVal __ctrl As Global.DevExpress.Web.ASPxSplitter.SplitterImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control263(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl, Global.DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        ' The splitter sets no sprite path of its own. Its sprite path is set on its Images object
        ' instead, and any change to the sprite location must be made there too.
        Me.__BuildControl__control264(__ctrl.Images)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control266(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New Global.System.Web.UI.WebControls.Unit(3, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The bottom padding is not set here, so it keeps whatever value it had before. Only the
        ' left, top and right sides are themed.
        __ctrl.PaddingRight = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control265(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl, Global.DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Me.__BuildControl__control266(__ctrl.Paddings)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control270(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' Only the left padding is set. It separates the error text from the error image, in step
        ' with the 4 px ImageSpacing set just before.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control269(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' ImageSpacing and the text's left padding are both 4 px, which puts about 8 px between
        ' the error icon and its message.
        Me.__BuildControl__control270(__ctrl.ErrorTextPaddings)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control268(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)

        Me.__BuildControl__control269(__ctrl.ErrorFrameStyle)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control267(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        Me.__BuildControl__control268(__ctrl.ValidationSettings)
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Function __BuildControl__control271(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        Return __ctrl

    End Function

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control274(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties)

        __ctrl.CssClass = "dxWeb_tiBackToTop_PlasticBlue"

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control273(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        Me.__BuildControl__control274(__ctrl.SpriteProperties)

    End Sub

    '''<summary>
    '''Builds an instance of control based on the information provided
    ''' </summary>
    Private Sub __BuildControl__control275(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' This GIF sits under Web, unlike the spell checker's loading image, which sits under
        ' SpellChecker. The two files are separate, and both must exist.
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/tiLoading.gif"

    End Sub

    Private Sub __BuildControl__control277(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
        ' Unlike the site map's current node, the title index's current item is neither bold nor
        ' underlined, so it looks the same as the other items.
        __ctrl.Font.Underline = False
        __ctrl.Font.Bold = False
    End Sub

    Private Sub __BuildControl__control276(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        Me.__BuildControl__control277(__ctrl.CurrentItemStyle)
    End Sub

    Private Sub __BuildControl__control278(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.FilterBox)
        __ctrl.InfoText = ""
    End Sub

    Private Sub __BuildControl__control280(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Border)
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
    End Sub

    Private Sub __BuildControl__control279(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        ' The 16 px size is given as a pixel Unit wrapped in a FontUnit, so the index letters keep
        ' a fixed size rather than scaling with the page font.
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(16, Global.System.Web.UI.WebControls.UnitType.Pixel))
        ' Turning off the bottom border, together with the zero-height separator style, leaves the
        ' index panel with no visible line beneath it.
        Me.__BuildControl__control280(__ctrl.BorderBottom)
    End Sub

    Private Sub __BuildControl__control281(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackToTopStyle)
        ' Right alignment together with 4 px image spacing places the back-to-top link at the
        ' right edge, with its arrow close to its text.
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control283(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' 18 px of top padding separates each group from the one above it. The right padding is
        ' not set and keeps whatever value it had before.
        __ctrl.PaddingTop = New Global.System.Web.UI.WebControls.Unit(18, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control282(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        ' Zero item spacing stacks group items with no gap. Spacing between items then comes only
        ' from their own styles.
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Font.Underline = False
        __ctrl.Font.Bold = False
        Me.__BuildControl__control283(__ctrl.Paddings)
    End Sub

    Private Sub __BuildControl__control284(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        ' A height of 0 pixels keeps the separator row from adding vertical space between the
        ' index panel and the groups.
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control285(ByVal __ctrl As Global.DevExpress.Web.ASPxTitleIndex.IndexPanel)
        ' The separator is written as an HTML entity followed by a bar. The non-breaking space
        ' keeps each bar on the same line as the letter before it.
        __ctrl.Separator = "&nbsp;|"
    End Sub

    Private Sub __BuildControl__control286(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' 6 px separates the loading image from its text in the loading panel.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(6, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control287(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.DisabledStyle)
        ' A mid grey of 184, 184, 184 (#B8B8B8) marks disabled text. It stays readable but stands
        ' apart from enabled text.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer))
    End Sub

End Class
End Namespace

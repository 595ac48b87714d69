' Applies a fixed iOS-styled look to DevExpress web controls as part of a page theme: the
' scheduler, its popup menu, the site map, the spell checker, the spin editor, the splitter and
' two tab control setups. Each function that takes a Control converts it to one concrete
' DevExpress type, sets its stylesheet paths, CSS postfix and layout values, and hands nested
' objects such as padding sets, image properties and collections to small helper routines before
' returning the same instance. Helpers either fill an object they are given or build a new object
' for a parent to add to a collection. No state is kept between calls. Where a collection is
' rebuilt, the parent clears it first, so the order in which the helper adds entries becomes the
' collection's index order.
Option Infer Off

Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls

#Region "Dev Express Controls"
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxSiteMapControl
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.XtraScheduler
Imports DevExpress.Web.ASPxScheduler.Internal
#End Region


Namespace ASP
Partial Public Class iOS
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Builds a new schema on each call, so every schema added to the scheduler is its own object.
    ''' The six colors follow one step pattern from Cell (239,233,247): CellBorder is about 12 lower
    ''' per channel (227,221,234), CellBorderDark about 22 lower (217,212,224), and CellLight about
    ''' 8 higher (247,241,255). The two light borders step down from CellLight in the same way, to
    ''' (234,228,242) and (224,219,232).
    ''' </summary>
    Private Function __BuildControl__control223() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' The CType to Byte calls select the red-green-blue overload of FromArgb, which gives a
        ' fully opaque color. Each literal must stay within 0 to 255.
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(239, Byte), CType(233, Byte), CType(247, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(227, Byte), CType(221, Byte), CType(234, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(217, Byte), CType(212, Byte), CType(224, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(247, Byte), CType(241, Byte), CType(255, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(234, Byte), CType(228, Byte), CType(242, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(224, Byte), CType(219, Byte), CType(232, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Uses the same six-field layout and step pattern as the schema built by control223, but from
    ''' a base Cell of (221,246,226). Both border colors are darker than the cell, and the light
    ''' cell is about 8 brighter per channel, here (228,254,234).
    ''' </summary>
    Private Function __BuildControl__control224() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(221, Byte), CType(246, Byte), CType(226, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(209, Byte), CType(233, Byte), CType(215, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(200, Byte), CType(223, Byte), CType(205, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(228, Byte), CType(254, Byte), CType(234, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(216, Byte), CType(241, Byte), CType(222, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(207, Byte), CType(231, Byte), CType(212, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (247,231,239). Adding the usual 8 to the red channel for CellLight lands exactly
    ''' on 255, the Byte ceiling, so this light variant cannot be brightened further in red.
    ''' </summary>
    Private Function __BuildControl__control225() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(247, Byte), CType(231, Byte), CType(239, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(234, Byte), CType(219, Byte), CType(227, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(224, Byte), CType(210, Byte), CType(217, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(255, Byte), CType(239, Byte), CType(247, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(242, Byte), CType(227, Byte), CType(234, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(232, Byte), CType(217, Byte), CType(224, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (239,236,227). The light cell goes up by 8 per channel to (247,244,235), and each
    ''' border is darker than the cell it frames.
    ''' </summary>
    Private Function __BuildControl__control226() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(239, Byte), CType(236, Byte), CType(227, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(227, Byte), CType(224, Byte), CType(216, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(217, Byte), CType(214, Byte), CType(206, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(247, Byte), CType(244, Byte), CType(235, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(234, Byte), CType(231, Byte), CType(223, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(224, Byte), CType(222, Byte), CType(213, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (247,233,231). As in control225, the light cell's red channel reaches 255, so any
    ''' larger step would overflow the Byte range.
    ''' </summary>
    Private Function __BuildControl__control227() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(247, Byte), CType(233, Byte), CType(231, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(234, Byte), CType(221, Byte), CType(219, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(224, Byte), CType(212, Byte), CType(210, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(255, Byte), CType(241, Byte), CType(239, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(242, Byte), CType(228, Byte), CType(227, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(232, Byte), CType(219, Byte), CType(217, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (223,242,244). The light cell is (230,250,252), so in this schema the step up is 7
    ''' or 8 per channel rather than a uniform 8.
    ''' </summary>
    Private Function __BuildControl__control228() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(223, Byte), CType(242, Byte), CType(244, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(211, Byte), CType(230, Byte), CType(231, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(202, Byte), CType(219, Byte), CType(221, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(230, Byte), CType(250, Byte), CType(252, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(218, Byte), CType(237, Byte), CType(239, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(209, Byte), CType(227, Byte), CType(229, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (228,244,219). The dark borders are about 21 below the cell per channel, for
    ''' example 207 for red.
    ''' </summary>
    Private Function __BuildControl__control229() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(228, Byte), CType(244, Byte), CType(219, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(217, Byte), CType(231, Byte), CType(207, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(207, Byte), CType(221, Byte), CType(198, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(236, Byte), CType(252, Byte), CType(226, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(224, Byte), CType(239, Byte), CType(214, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(214, Byte), CType(229, Byte), CType(205, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Base Cell (237,239,214). CellLightBorderDark (222,224,201) ends up slightly darker than the
    ''' plain Cell, as it does in the other schemas.
    ''' </summary>
    Private Function __BuildControl__control230() As DevExpress.XtraScheduler.SchedulerColorSchema
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ctrl.Cell = System.Drawing.Color.FromArgb(CType(237, Byte), CType(239, Byte), CType(214, Byte))
        ctrl.CellBorder = System.Drawing.Color.FromArgb(CType(225, Byte), CType(227, Byte), CType(203, Byte))
        ctrl.CellBorderDark = System.Drawing.Color.FromArgb(CType(215, Byte), CType(217, Byte), CType(194, Byte))
        ctrl.CellLight = System.Drawing.Color.FromArgb(CType(245, Byte), CType(247, Byte), CType(221, Byte))
        ctrl.CellLightBorder = System.Drawing.Color.FromArgb(CType(232, Byte), CType(234, Byte), CType(209, Byte))
        ctrl.CellLightBorderDark = System.Drawing.Color.FromArgb(CType(222, Byte), CType(224, Byte), CType(201, Byte))
        Return ctrl
    End Function
    ''' <summary>
    ''' Adds twelve schemas in a fixed order, from the result of control219 at index 0 to that of
    ''' control230 at index 11, so the schema built by control223 lands at index 4. Reordering these
    ''' calls changes which index each color set occupies. This routine does not empty the
    ''' collection itself; its caller does that beforehand.
    ''' </summary>
    Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.XtraScheduler.SchedulerColorSchemaCollection)
        Dim ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        ctrl = __BuildControl__control219()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control220()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control221()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control222()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control223()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control224()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control225()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control226()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control227()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control228()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control229()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control230()
        __ctrl.Add(ctrl)
    End Sub
    ''' <summary>
    ''' Sets up the scheduler. It converts the control, passes the style and image objects to
    ''' control214 and control216, and then rebuilds the resource color schemas. If the control is
    ''' not an ASPxScheduler, the implicit conversion throws InvalidCastException before any
    ''' property is set.
    ''' </summary>
    Private Function __BuildControl__control213(ByVal ctrl As Control) As Control
        Dim theScheduler As DevExpress.Web.ASPxScheduler.ASPxScheduler
        theScheduler = ctrl
        __BuildControl__control214(theScheduler.Styles)
        __BuildControl__control216(theScheduler.Images)
        ' Clearing first leaves the collection with exactly the twelve schemas added next, at
        ' indices 0 to 11. Without the clear, they would be appended after any existing entries
        ' and their indices would shift.
        theScheduler.ResourceColorSchemas.Clear()
        __BuildControl__control218(theScheduler.ResourceColorSchemas)
        Return theScheduler
    End Function
    Private Function __BuildControl__control231(ByVal ctrl As Control) As Control
        Dim popupEditForm As ASPxSchedulerPopupForm
        popupEditForm = ctrl
        Return popupEditForm
    End Function
    ''' <summary>
    ''' Gives the popup menu the shared iOS stylesheet and sprite paths and the "iOS" postfix. The
    ''' {0} inside each path is passed through unformatted.
    ''' </summary>
    Private Function __BuildControl__control232(ByVal ctrl As Control) As Control
        Dim popupMenu As ASPxSchedulerPopupMenu
        popupMenu = ctrl
        popupMenu.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        popupMenu.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        popupMenu.CssPostfix = "iOS"
        ' Submenus of this menu are drawn without a drop shadow.
        popupMenu.ShowSubMenuShadow = False
        Return popupMenu
    End Function
    ''' <summary>
    ''' Padding used for the site map's column separator: 1px on the right and none on the left. Top
    ''' and bottom are left unchanged.
    ''' </summary>
    Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingRight = new Unit(1, UnitType.Pixel)
        ctrl.PaddingLeft = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Only the separator's paddings are themed. The work is handed to control235.
    ''' </summary>
    Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
        __BuildControl__control235(__ctrl.Paddings)
    End Sub
    ''' <summary>
    ''' Gives the bullet image of the level at index 0 its sprite CSS class. Its image comes from
    ''' that class rather than from a URL.
    ''' </summary>
    Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_iOS"
    End Sub
    ''' <summary>
    ''' Child nodes of the level at index 0 start flush, with no left or top padding.
    ''' </summary>
    Private Sub __BuildControl__control239(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(0, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 0: the bullet sprite image with an 8px gap before the
    ''' text, and no child indent.
    ''' </summary>
    Private Function __BuildControl__control237() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ctrl.ImageSpacing = new Unit(8, UnitType.Pixel)
        __BuildControl__control238(ctrl.Image)
        __BuildControl__control239(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    ''' <summary>
    ''' Uses the same sprite class as control238, so levels 0 and 1 show the same bullet.
    ''' </summary>
    Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_iOS"
    End Sub
    ''' <summary>
    ''' Child nodes under level 1 are indented 40px, about twice the 21px used for the deeper
    ''' levels.
    ''' </summary>
    Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(40, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 1. It matches index 0 in image and spacing but has the
    ''' 40px child indent from control242.
    ''' </summary>
    Private Function __BuildControl__control240() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        ctrl.ImageSpacing = new Unit(8, UnitType.Pixel)
        __BuildControl__control241(ctrl.Image)
        __BuildControl__control242(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    ''' <summary>
    ''' Child indent of 21px with no top padding. It matches control246, control248 and control250,
    ''' but each level keeps its own routine, so changing one affects only that level.
    ''' </summary>
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(21, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 2. It sets no image or spacing, only the child-node
    ''' padding.
    ''' </summary>
    Private Function __BuildControl__control243() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        __BuildControl__control244(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(21, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 3. Its only setting is the 21px indent from control246.
    ''' </summary>
    Private Function __BuildControl__control245() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        __BuildControl__control246(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(21, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 4, with the same 21px indent.
    ''' </summary>
    Private Function __BuildControl__control247() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        __BuildControl__control248(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.PaddingLeft = new Unit(21, UnitType.Pixel)
        ctrl.PaddingTop = new Unit(0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Builds the settings for level index 5, the last entry in the level list.
    ''' </summary>
    Private Function __BuildControl__control249() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        __BuildControl__control250(ctrl.ChildNodesPaddings)
        Return ctrl
    End Function
    ''' <summary>
    ''' Adds six level entries. The position in this list is the level index: the results of
    ''' control237 and control240 become levels 0 and 1, and the next four become levels 2 to 5.
    ''' </summary>
    Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ctrl = __BuildControl__control237()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control240()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control243()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control245()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control247()
        __ctrl.Add(ctrl)
        ctrl = __BuildControl__control249()
        __ctrl.Add(ctrl)
    End Sub
    ''' <summary>
    ''' Sets up the site map control. It sets the shared stylesheet paths and postfix, then the
    ''' default level values, then the separator padding, and finally rebuilds the per-level list.
    ''' </summary>
    Private Function __BuildControl__control233(ByVal ctrl As Control) As Control
        Dim siteMapControl As ASPxSiteMapControl
        siteMapControl = ctrl
        siteMapControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        siteMapControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        siteMapControl.CssPostfix = "iOS"
        ' The defaults turn bullets off and put 2px between nodes.
        siteMapControl.DefaultLevelProperties.BulletStyle = NodeBulletStyle.None
        siteMapControl.DefaultLevelProperties.NodeSpacing = new Unit(2, UnitType.Pixel)
        __BuildControl__control234(siteMapControl.ColumnSeparatorStyle)
        ' Clears any existing level entries so that the six added by control236 sit at indices 0
        ' to 5 rather than after older ones.
        siteMapControl.LevelProperties.Clear()
        __BuildControl__control236(siteMapControl.LevelProperties)
        Return siteMapControl
    End Function
    ''' <summary>
    ''' A fixed path to the theme's loading image. Unlike the stylesheet paths, it has no {0}
    ''' placeholder.
    ''' </summary>
    Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/SpellChecker/Loading.gif"
    End Sub
    ''' <summary>
    ''' Sets up the spell checker. It uses the same three stylesheet settings as the other controls,
    ''' and its loading panel puts the image in the top position using the theme's Loading.gif.
    ''' </summary>
    Private Function __BuildControl__control251(ByVal ctrl As Control) As Control
        Dim spellChecker As ASPxSpellChecker
        spellChecker = ctrl
        spellChecker.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        spellChecker.CssPostfix = "iOS"
        spellChecker.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        spellChecker.LoadingPanelImagePosition = ImagePosition.Top
        __BuildControl__control252(spellChecker.LoadingPanelImage)
        Return spellChecker
    End Function
    ''' <summary>
    ''' With the normal increment buttons hidden and the large ones shown, the large buttons are the
    ''' only spin buttons left on the editor.
    ''' </summary>
    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxEditors.SpinButtons)
        __ctrl.ShowIncrementButtons = False
        __ctrl.ShowLargeIncrementButtons = True
    End Sub
    ''' <summary>
    ''' Sets up the spin editor. LargeIncrement is the Decimal literal 1D, so the only visible
    ''' buttons step by one: a value of 3 becomes 4 after one increase.
    ''' </summary>
    Private Function __BuildControl__control253(ByVal ctrl As Control) As Control
        Dim spinEdit As DevExpress.Web.ASPxEditors.ASPxSpinEdit
        spinEdit = ctrl
        spinEdit.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        spinEdit.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        spinEdit.CssPostfix = "iOS"
        spinEdit.LargeIncrement = 1D
        __BuildControl__control254(spinEdit.SpinButtons)
        Return spinEdit
    End Function
    ''' <summary>
    ''' The splitter's sprite file is set through its Images object, whereas the splitter itself
    ''' gets only the stylesheet path and postfix.
    ''' </summary>
    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
    End Sub
    ''' <summary>
    ''' Sets up the splitter. It sets the iOS postfix and stylesheet, gives the separator bar a 20px
    ''' size, and then sets the image sprite path.
    ''' </summary>
    Private Function __BuildControl__control255(ByVal ctrl As Control) As Control
        Dim splitter As DevExpress.Web.ASPxSplitter.ASPxSplitter
        splitter = ctrl
        splitter.CssPostfix = "iOS"
        splitter.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        splitter.SeparatorSize = new Unit(20, UnitType.Pixel)
        __BuildControl__control256(splitter.Images)
        Return splitter
    End Function
    ''' <summary>
    ''' Padding sets the value for all sides first, and then the left and right sides are set to
    ''' 5px. The resulting box is 2px at the top and bottom and 5px at the sides.
    ''' </summary>
    Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim ctrl As DevExpress.Web.ASPxClasses.Paddings
        ctrl = __ctrl
        ctrl.Padding = new Unit(2, UnitType.Pixel)
        ctrl.PaddingLeft = new Unit(5, UnitType.Pixel)
        ctrl.PaddingRight = new Unit(5, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' The first tab control setup: the "iOS" postfix plus the inner spacing from control258.
    ''' </summary>
    Private Function __BuildControl__control257(ByVal ctrl As Control) As Control
        Dim tabControl As ASPxTabControl
        tabControl = ctrl
        tabControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        tabControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        tabControl.CssPostfix = "iOS"
        __BuildControl__control258(tabControl.Paddings)
        Return tabControl
    End Function
    ''' <summary>
    ''' Centers the content inside each tab, in addition to TabAlign centering the row of tabs.
    ''' </summary>
    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxTabControl.TabStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Center
    End Sub
    ''' <summary>
    ''' The second tab control setup, styled as a bar. The "TabBar" postfix picks different class
    ''' names from the same stylesheet files that the "iOS" setups use. The control spans the full
    ''' width of its container, and its tabs are centered along the bottom edge.
    ''' </summary>
    Private Function __BuildControl__control259(ByVal ctrl As Control) As Control
        Dim tabControl As ASPxTabControl
        tabControl = ctrl
        tabControl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        tabControl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        tabControl.CssPostfix = "TabBar"
        tabControl.Width = new Unit(100, UnitType.Percentage)
        tabControl.TabAlign = TabAlign.Center
        tabControl.TabPosition = TabPosition.Bottom
        __BuildControl__control260(tabControl.TabStyle)
        Return tabControl
    End Function
End Class
End Namespace

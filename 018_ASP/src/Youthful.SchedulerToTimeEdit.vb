' Applies the Youthful theme's skin settings to DevExpress web controls: scheduler, site map,
' spell checker, spin edit, splitter, tab control, text box, time edit, and a set of title-index
' sub-styles. Each Function builder takes a plain Control, casts it with CType to the concrete
' DevExpress type, and sets its stylesheet paths and CSS postfix. It then passes nested style,
' image or padding objects to small Sub helpers, which each set a few values, and returns the same
' instance typed as Control. The helpers share no state. Each one writes only into the object it
' is given, so calls into different sub-objects can run in any order.
Imports System
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxTitleIndex
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxSiteMapControl
Imports DevExpress.Web.ASPxSpellChecker

Namespace ASP
	Partial Public Class [Youthful]
		Inherits System.Web.UI.PageTheme
		
		''' <summary>
		''' Sets zero pixels of spacing between the view selector buttons, while the view navigator
		''' below gets 3 pixels. Only ButtonSpacing is changed here.
		''' </summary>
		Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
			__ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
			__ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Three-argument FromArgb gives a fully opaque color. The inner CType to Byte keeps each
		''' constant in 0–255, so 229, 238 and 207 reach FromArgb unchanged as red, green and blue.
		''' </summary>
		Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceStyleBase)
			__ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(229,Byte),Integer), CType(CType(238,Byte),Integer), CType(CType(207,Byte),Integer))
		End Sub
		
		''' <summary>
		''' Reaches the RadioButtonList style inside FormEditors and gives it the background from
		''' control243. No other editor style is touched.
		''' </summary>
		Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
			Me.__BuildControl__control243(__ctrl.RadioButtonList)
		End Sub
		
		''' <summary>
		''' Configures the scheduler's Styles object. It sets the shared stylesheet path, postfix
		''' and selection color, then hands four nested style groups to their own helpers.
		''' control239 is called for ResourceNavigator, but its body is not in this class.
		''' </summary>
		Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
			' Every builder that sets CssFilePath uses this same pattern string, placeholder
			' included. A theme folder rename has to change all eight copies.
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			' Opaque selection color with RGB 244, 189, 23, built with the same byte-cast pattern
			' as control243.
			__ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(189,Byte),Integer), CType(CType(23,Byte),Integer))
			Me.__BuildControl__control239(__ctrl.ResourceNavigator)
			Me.__BuildControl__control240(__ctrl.ViewSelector)
			Me.__BuildControl__control241(__ctrl.ViewNavigator)
			Me.__BuildControl__control242(__ctrl.FormEditors)
		End Sub
		
		Private Sub __BuildControl__control245(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			__ctrl.Url = "~/App_Themes/Youthful/Scheduler/Loading.gif"
		End Sub
		
		''' <summary>
		''' The scheduler's images use the shared sprite stylesheet. The loading panel image alone
		''' is pointed at a fixed GIF inside the Scheduler subfolder.
		''' </summary>
		Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			Me.__BuildControl__control245(__ctrl.LoadingPanel)
		End Sub
		
		Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
			__ctrl.Text = ""
		End Sub
		
		''' <summary>
		''' Entry point for a scheduler skin. Styles, Images and OptionsLoadingPanel are filled in
		''' place on the cast control.
		''' </summary>
		Private Function __BuildControl__control237(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxScheduler.ASPxScheduler
			' CType throws InvalidCastException if ctrl is not an ASPxScheduler, so a caller must
			' pass the matching control type.
			ctl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
			Me.__BuildControl__control238(ctl.Styles)
			Me.__BuildControl__control244(ctl.Images)
			Me.__BuildControl__control246(ctl.OptionsLoadingPanel)
			' Assigning to the function name sets the return value. The caller gets back the very
			' object it passed in, now configured.
			__BuildControl__control237 = ctl
		End Function
		
		''' <summary>
		''' Child-node paddings for the default site map level: 8 px top and bottom, 22 px left.
		''' PaddingRight is not assigned and keeps whatever value it already had.
		''' </summary>
		Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(22, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
			__ctrl.Font.Underline = false
			__ctrl.Font.Bold = true
			__ctrl.ForeColor = System.Drawing.Color.Black
		End Sub
		
		''' <summary>
		''' Default level properties. They carry 7 px image spacing, 8 px node spacing, the child
		''' paddings above and a bold, non-underlined black current-node style.
		''' </summary>
		Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)
			__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
			Me.__BuildControl__control249(__ctrl.ChildNodesPaddings)
			Me.__BuildControl__control250(__ctrl.CurrentNodeStyle)
		End Sub
		
		Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxClasses.Border)
			__ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(27,Byte),Integer))
		End Sub
		
		''' <summary>
		''' The current node on the first explicit level gets foreground and bottom-border color RGB
		''' 244, 146, 27. Both use the same three values, so changing one without the other makes
		''' them differ.
		''' </summary>
		Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(27,Byte),Integer))
			Me.__BuildControl__control255(__ctrl.BorderBottom)
		End Sub
		
		''' <summary>
		''' Builds a new first-level LevelProperties. NodeSpacing is 0 px, child paddings are 20 px
		''' bottom, 0 left and 10 top, and the current-node style comes from control254.
		''' </summary>
		Private Function __BuildControl__control252() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			ctl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
			ctl.NodeSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
			Me.__BuildControl__control253(ctl.ChildNodesPaddings)
			Me.__BuildControl__control254(ctl.CurrentNodeStyle)
			Return ctl
		End Function
		
		Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
			__ctrl.CssClass = "dxWeb_smSecondLevelBullet_Youthful"
		End Sub
		
		Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			Me.__BuildControl__control258(__ctrl.SpriteProperties)
		End Sub
		
		Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Builds the second level. Its bullet image comes from the second-level sprite CSS class,
		''' and its child paddings are 5 px top and 0 bottom.
		''' </summary>
		Private Function __BuildControl__control256() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			ctl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
			Me.__BuildControl__control257(ctl.Image)
			Me.__BuildControl__control259(ctl.ChildNodesPaddings)
			Return ctl
		End Function
		
		Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
			__ctrl.CssClass = "dxWeb_smThirdLevelBullet_Youthful"
		End Sub
		
		Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			Me.__BuildControl__control262(__ctrl.SpriteProperties)
		End Sub
		
		''' <summary>
		''' Third level: only the bullet sprite class is set. control263 and control266 repeat this
		''' chain with the same class name but build separate objects, so levels 4 and 5 look like
		''' level 3 without sharing an instance.
		''' </summary>
		Private Function __BuildControl__control260() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			ctl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
			Me.__BuildControl__control261(ctl.Image)
			Return ctl
		End Function
		
		Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
			__ctrl.CssClass = "dxWeb_smThirdLevelBullet_Youthful"
		End Sub
		
		Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			Me.__BuildControl__control265(__ctrl.SpriteProperties)
		End Sub
		
		Private Function __BuildControl__control263() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			ctl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
			Me.__BuildControl__control264(ctl.Image)
			Return ctl
		End Function
		
		Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
			__ctrl.CssClass = "dxWeb_smThirdLevelBullet_Youthful"
		End Sub
		
		Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			Me.__BuildControl__control268(__ctrl.SpriteProperties)
		End Sub
		
		Private Function __BuildControl__control266() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			ctl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
			Me.__BuildControl__control267(ctl.Image)
			Return ctl
		End Function
		
		''' <summary>
		''' Fills the collection in order, so lvl1 through lvl5 land at indexes 0 to 4. A level
		''' added out of order would shift every later level's styling.
		''' </summary>
		Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
			Dim lvl1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			lvl1 = Me.__BuildControl__control252()
			__ctrl.Add(lvl1)
			Dim lvl2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			lvl2 = Me.__BuildControl__control256()
			__ctrl.Add(lvl2)
			Dim lvl3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			lvl3 = Me.__BuildControl__control260()
			__ctrl.Add(lvl3)
			Dim lvl4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			lvl4 = Me.__BuildControl__control263()
			__ctrl.Add(lvl4)
			Dim lvl5 As DevExpress.Web.ASPxSiteMapControl.LevelProperties
			lvl5 = Me.__BuildControl__control266()
			__ctrl.Add(lvl5)
		End Sub
		
		''' <summary>
		''' Entry point for a site map skin. It sets paths and postfix, configures the default
		''' level, then replaces the per-level list.
		''' </summary>
		Private Function __BuildControl__control247(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
			ctl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			ctl.CssPostfix = "Youthful"
			Me.__BuildControl__control248(ctl.DefaultLevelProperties)
			' Clear runs before control251 adds five entries. If the collection already held
			' items, the new levels would be appended after them instead of starting at the first
			' level.
			ctl.LevelProperties.Clear()
			Me.__BuildControl__control251(ctl.LevelProperties)
			__BuildControl__control247 = ctl
		End Function
		
		Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			__ctrl.Url = "~/App_Themes/Youthful/SpellChecker/Loading.gif"
		End Sub
		
		''' <summary>
		''' Spell checker skin: the shared CSS and sprite paths, a cleared loading-panel text, and a
		''' loading GIF from the SpellChecker subfolder.
		''' </summary>
		Private Function __BuildControl__control269(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
			ctl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.CssPostfix = "Youthful"
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			ctl.LoadingPanelText = ""
			Me.__BuildControl__control270(ctl.LoadingPanelImage)
			__BuildControl__control269 = ctl
		End Function
		
		''' <summary>
		''' Spin edit skin sets only the three shared path and postfix values. Nothing nested is
		''' configured.
		''' </summary>
		Private Function __BuildControl__control271(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxEditors.ASPxSpinEdit
			ctl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.CssPostfix = "Youthful"
			__BuildControl__control271 = ctl
		End Function
		
		''' <summary>
		''' For the splitter, the sprite path is set on its Images object rather than on the control
		''' itself, as the scheduler also does.
		''' </summary>
		Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
		End Sub
		
		''' <summary>
		''' Splitter skin: postfix and stylesheet path on the control, sprite path through
		''' control273.
		''' </summary>
		Private Function __BuildControl__control272(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxSplitter.ASPxSplitter
			ctl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
			ctl.CssPostfix = "Youthful"
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			Me.__BuildControl__control273(ctl.Images)
			__BuildControl__control272 = ctl
		End Function
		
		''' <summary>
		''' Tab control paddings are 5 px left and right. Top and bottom are left as they were.
		''' </summary>
		Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
			__ctrl.BorderColor = System.Drawing.Color.White
		End Sub
		
		''' <summary>
		''' Gives the tab content area a white border color through the Border wrapper.
		''' </summary>
		Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
			Me.__BuildControl__control277(__ctrl.Border)
		End Sub
		
		Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxTabControl.ASPxTabControl
			ctl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
			ctl.CssPostfix = "Youthful"
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			Me.__BuildControl__control275(ctl.Paddings)
			Me.__BuildControl__control276(ctl.ContentStyle)
			__BuildControl__control274 = ctl
		End Function
		
		Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' The text box error frame gets 4 px between its image and text, plus 4 px left padding on
		''' the error text. It is reached through ValidationSettings by control279.
		''' </summary>
		Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
			__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
			Me.__BuildControl__control281(__ctrl.ErrorTextPaddings)
		End Sub
		
		Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
			Me.__BuildControl__control280(__ctrl.ErrorFrameStyle)
		End Sub
		
		''' <summary>
		''' Text box skin: shared paths and postfix, then the validation error-frame chain.
		''' </summary>
		Private Function __BuildControl__control278(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxEditors.ASPxTextBox
			ctl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.CssPostfix = "Youthful"
			Me.__BuildControl__control279(ctl.ValidationSettings)
			__BuildControl__control278 = ctl
		End Function
		
		''' <summary>
		''' Time edit skin sets only the shared paths and postfix, the same as the spin edit.
		''' </summary>
		Private Function __BuildControl__control282(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim ctl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
			ctl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
			ctl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			ctl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			ctl.CssPostfix = "Youthful"
			__BuildControl__control282 = ctl
		End Function
		
		''' <summary>
		''' The helpers from here to the end each configure one title-index style object. Each
		''' writes only into the object it receives.
		''' </summary>
		Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
			__ctrl.InfoText = ""
		End Sub
		
		Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Column style paddings are 10 px left and 10 px top.
		''' </summary>
		Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
			Me.__BuildControl__control286(__ctrl.Paddings)
		End Sub
		
		''' <summary>
		''' Index panel separator: a 5 px tall bar with opaque background RGB 156, 197, 37.
		''' </summary>
		Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
			__ctrl.Height = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(156,Byte),Integer), CType(CType(197,Byte),Integer), CType(CType(37,Byte),Integer))
		End Sub
		
		''' <summary>
		''' The separator text is a space followed by a vertical bar.
		''' </summary>
		Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanel)
			__ctrl.Separator = " |"
		End Sub
		
		Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Index panel style: 23 px line spacing, a 12-point font and paddings of 14 top with 15 on
		''' the other sides.
		''' </summary>
		Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
			__ctrl.LineSpacing = New System.Web.UI.WebControls.Unit(23, System.Web.UI.WebControls.UnitType.Pixel)
			' FontUnit is built from a point-based Unit, so the size stays 12 pt rather than being
			' treated as pixels.
			__ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Point))
			Me.__BuildControl__control290(__ctrl.Paddings)
		End Sub
		
		Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
			__ctrl.Font.Bold = false
			__ctrl.Font.Underline = false
		End Sub
		
		''' <summary>
		''' Only the current item's font is changed: neither bold nor underlined.
		''' </summary>
		Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
			Me.__BuildControl__control292(__ctrl.CurrentItemStyle)
		End Sub
		
		''' <summary>
		''' Sets the single Padding value to 0 px instead of individual sides.
		''' </summary>
		Private Sub __BuildControl__control294(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Column separators are 15 px wide with zero padding from control294.
		''' </summary>
		Private Sub __BuildControl__control293(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
			__ctrl.Width = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
			Me.__BuildControl__control294(__ctrl.Paddings)
		End Sub
		
		Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(37, System.Web.UI.WebControls.UnitType.Pixel)
			__ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' Group content has no spacing between items, and paddings of 25 bottom, 37 left and 5
		''' top.
		''' </summary>
		Private Sub __BuildControl__control295(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
			__ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
			Me.__BuildControl__control296(__ctrl.Paddings)
		End Sub
		
		Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
			__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(38, System.Web.UI.WebControls.UnitType.Pixel)
		End Sub
		
		''' <summary>
		''' The back-to-top style gets only a 38 px left padding.
		''' </summary>
		Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
			Me.__BuildControl__control298(__ctrl.Paddings)
		End Sub
		
	End Class
End Namespace

' Applies the Office2010Silver look to a set of DevExpress web controls: site map, spell checker,
' spin edit, splitter, tab control, text box, time edit, title index, token box, track bar, tree
' list, tree view, upload control, validation summary and two scheduler editors. Each Function
' takes a plain Control, casts it with DirectCast to one concrete DevExpress type, and sets theme
' paths and the CSS postfix on it. It then passes that control's sub-objects, such as styles,
' images, paddings and settings, to small Subs that change them in place, and returns the same
' instance. The methods share no state.
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxSiteMapControl
Imports DevExpress.Web.ASPxEditors

Namespace ASP
Partial Public Class Office2010Silver
	Inherits System.Web.UI.PageTheme
	
	''' <summary>
	''' Because of DirectCast, a control of any other type raises InvalidCastException here instead
	''' of being skipped. Stylesheet and sprite paths carry a {0} placeholder rather than a fixed
	''' folder. The level settings and the column separator style are handed to
	''' __BuildControl__control208 and __BuildControl__control225.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control207(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim siteMap As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = DirectCast(ctrl, DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
		With siteMap
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssPostfix = "Office2010Silver"
		' Clearing first drops any level entries already on the control, so the collection
		' afterwards holds only what __BuildControl__control208 adds.
		.LevelProperties.Clear()
		__BuildControl__control208(siteMap.LevelProperties)
		__BuildControl__control225(siteMap.ColumnSeparatorStyle)
		End With
		Return siteMap
	End Function
	
	''' <summary>
	''' Sets the spell checker's loading panel image spacing to 5 pixels; separate but identical
	''' 5-pixel helpers exist for the title index, token box, tree list and month edit.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' The leading ~ makes the URL relative to the application root, and this image comes from the
	''' theme's SpellChecker folder rather than the Web folder used elsewhere.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control229(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/SpellChecker/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' Applies the same three theme paths as the other controls, then configures the loading
	''' panel's style and image. The two helper calls touch different sub-objects, so their order
	''' does not matter.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control227(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim spellChecker As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = DirectCast(ctrl, DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
		With spellChecker
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		__BuildControl__control228(spellChecker.LoadingPanelStyle)
		__BuildControl__control229(spellChecker.LoadingPanelImage)
		End With
		Return spellChecker
	End Function
	
	''' <summary>
	''' Spacing is set to 0 as a plain integer, unlike the Unit-typed spacings elsewhere; the time
	''' edit and token box use the same zero spacing.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control230(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim spinEdit As ASPxSpinEdit = DirectCast(ctrl, ASPxSpinEdit)
		With spinEdit
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.Spacing = 0
		End With
		Return spinEdit
	End Function
	
	''' <summary>
	''' Only the splitter's image collection receives the sprite stylesheet path; the splitter
	''' itself gets the stylesheet path and postfix in __BuildControl__control231.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control232(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
		With __ctrl
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		End With
	End Sub
	
	''' <summary>
	''' Unlike most controls here, the splitter does not get SpriteCssFilePath set directly;
	''' __BuildControl__control232 puts that path on splitter.Images instead.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control231(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim splitter As DevExpress.Web.ASPxSplitter.ASPxSplitter = DirectCast(ctrl, DevExpress.Web.ASPxSplitter.ASPxSplitter)
		With splitter
		.CssPostfix = "Office2010Silver"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		__BuildControl__control232(splitter.Images)
		End With
		Return splitter
	End Function
	
	''' <summary>
	''' Padding gives one value for all sides, and PaddingLeft and PaddingRight set the horizontal
	''' sides separately. Where side values win over the shared one, the tab control gets 2 pixels
	''' top and bottom and 5 pixels left and right.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		With __ctrl
		.Padding = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingLeft = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingRight = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' The three-argument Color.FromArgb overload builds a fully opaque color from the red, green
	''' and blue bytes. Together with Solid style and a 1-pixel width, this gives the tab content a
	''' single-line border.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
		With __ctrl
		' Each CType(…, Byte) keeps the literal inside the 0 to 255 range that FromArgb expects
		' for a channel.
		.BorderColor = System.Drawing.Color.FromArgb(CType(134,Byte),CType(139,Byte),CType(145,Byte))
		.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
		.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' Only the Border of the content style is changed; every other content style property keeps
	''' its value.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
		__BuildControl__control236(__ctrl.Border)
	End Sub
	
	''' <summary>
	''' Sets the theme paths, then zero tab spacing, the outer paddings from
	''' __BuildControl__control234 and the content border from __BuildControl__control235.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control233(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim contentTabControl As DevExpress.Web.ASPxTabControl.ASPxTabControl = DirectCast(ctrl, DevExpress.Web.ASPxTabControl.ASPxTabControl)
		With contentTabControl
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssPostfix = "Office2010Silver"
		' A 0-pixel TabSpacing leaves no gap between neighbouring tabs.
		.TabSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
		__BuildControl__control234(contentTabControl.Paddings)
		__BuildControl__control235(contentTabControl.ContentStyle)
		End With
		Return contentTabControl
	End Function
	
	''' <summary>
	''' The text box needs only the three theme paths; it has no loading panel or sub-style settings
	''' in this theme.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control237(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim textBox As ASPxTextBox = DirectCast(ctrl, ASPxTextBox)
		With textBox
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		End With
		Return textBox
	End Function
	
	''' <summary>
	''' Like the spin edit, the time edit gets zero integer Spacing in addition to the theme paths.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control238(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim timeEdit As ASPxTimeEdit = DirectCast(ctrl, ASPxTimeEdit)
		With timeEdit
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.Spacing = 0
		End With
		Return timeEdit
	End Function
	
	''' <summary>
	''' Sets the title index filter box's caption and puts the box on the left.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
		With __ctrl
		' The two &nbsp; entities keep a visible gap between the caption and the filter box,
		' because plain trailing spaces collapse in HTML.
		.Caption = "Filter:&nbsp;&nbsp;"
		.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
		End With
	End Sub
	
	''' <summary>
	''' Font.Names takes an array; this one-element array names Tahoma with no fallback font. The
	''' FontUnit wraps an 11-point Unit, so the index panel text is sized in points, not pixels.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
		With __ctrl
		.Font.Names = New String() {"Tahoma"}
		.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Point))
		End With
	End Sub
	
	''' <summary>
	''' A 1-pixel height filled with the back color makes the index panel separator draw as a thin
	''' horizontal line.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
		With __ctrl
		.Height = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.BackColor = System.Drawing.Color.FromArgb(CType(211,Byte),CType(215,Byte),CType(219,Byte))
		End With
	End Sub
	
	''' <summary>
	''' Sets only the background of group content to white, leaving the rest of that style as it is.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
		With __ctrl
		.BackColor = System.Drawing.Color.White
		End With
	End Sub
	
	''' <summary>
	''' Each side is set on its own, with no shared Padding value: 3 pixels top, 2 bottom and 8 on
	''' each side horizontally.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control245(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		With __ctrl
		.PaddingTop = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingBottom = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingLeft = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingRight = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' Passes only the item style's Paddings on to __BuildControl__control245; the item style has
	''' no other changes.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
		__BuildControl__control245(__ctrl.Paddings)
	End Sub
	
	''' <summary>
	''' Only the left and right padding are set to 10 pixels each; the top and bottom padding of
	''' columns keep their values.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		With __ctrl
		.PaddingLeft = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.PaddingRight = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' Passes the column style's Paddings to __BuildControl__control247.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
		__BuildControl__control247(__ctrl.Paddings)
	End Sub
	
	''' <summary>
	''' Zero padding on all sides, so the column separator adds no space of its own between columns.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		With __ctrl
		.Padding = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' Passes the column separator's Paddings to __BuildControl__control249.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
		__BuildControl__control249(__ctrl.Paddings)
	End Sub
	
	''' <summary>
	''' The back-to-top image is chosen by a sprite CSS class whose name ends in the theme postfix,
	''' not by an image URL.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
		With __ctrl
		.CssClass = "dxWeb_tiBackToTop_Office2010Silver"
		End With
	End Sub
	
	''' <summary>
	''' Sets only the back-to-top image's sprite properties; no Url is assigned, so the sprite class
	''' set in __BuildControl__control251 decides the picture.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__BuildControl__control251(__ctrl.SpriteProperties)
	End Sub
	
	''' <summary>
	''' Puts 3 pixels of image spacing on the back-to-top link, less than the 5 pixels used for
	''' loading panels.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' Sets the title index loading panel's image spacing to 5 pixels, matching the other loading
	''' panels here.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' The title index loading image comes from the shared Web folder of the theme.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' Sets only the fore color for the disabled state, using a fixed RGB value built from three
	''' bytes.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
		With __ctrl
		.ForeColor = System.Drawing.Color.FromArgb(CType(152,Byte),CType(152,Byte),CType(152,Byte))
		End With
	End Sub
	
	''' <summary>
	''' The title index is the most heavily configured control here. It gets an ImageFolder with the
	''' same {0} placeholder as the stylesheet paths, 16-pixel filter box spacing and 22-pixel group
	''' spacing. It then passes twelve sub-objects, from the filter box to the disabled style, to
	''' their own helpers. Each helper writes a different sub-object, so their order can change
	''' without changing the result.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control239(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim titleIndex As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = DirectCast(ctrl, DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
		With titleIndex
		.ImageFolder = "~/App_Themes/Office2010Silver/{0}/"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(16.0R, System.Web.UI.WebControls.UnitType.Pixel)
		.GroupSpacing = New System.Web.UI.WebControls.Unit(22.0R, System.Web.UI.WebControls.UnitType.Pixel)
		__BuildControl__control240(titleIndex.FilterBox)
		__BuildControl__control241(titleIndex.IndexPanelItemStyle)
		__BuildControl__control242(titleIndex.IndexPanelSeparatorStyle)
		__BuildControl__control243(titleIndex.GroupContentStyle)
		__BuildControl__control244(titleIndex.ItemStyle)
		__BuildControl__control246(titleIndex.ColumnStyle)
		__BuildControl__control248(titleIndex.ColumnSeparatorStyle)
		__BuildControl__control250(titleIndex.BackToTopImage)
		__BuildControl__control252(titleIndex.BackToTopStyle)
		__BuildControl__control253(titleIndex.LoadingPanelStyle)
		__BuildControl__control254(titleIndex.LoadingPanelImage)
		__BuildControl__control255(titleIndex.DisabledStyle)
		End With
		Return titleIndex
	End Function
	
	''' <summary>
	''' Sets the token box loading panel's image spacing to 5 pixels.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' The token box loading image comes from the Editors folder, not the Web folder used by the
	''' title index and tree view.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' Besides the theme paths, the token box gets zero Spacing and a styled loading panel and
	''' image.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control256(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim tokenBox As ASPxTokenBox = DirectCast(ctrl, ASPxTokenBox)
		With tokenBox
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.Spacing = 0
		__BuildControl__control257(tokenBox.LoadingPanelStyle)
		__BuildControl__control258(tokenBox.LoadingPanelImage)
		End With
		Return tokenBox
	End Function
	
	''' <summary>
	''' The track bar needs only the sprite path, stylesheet path and CSS postfix.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control259(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim trackBar As ASPxTrackBar = DirectCast(ctrl, ASPxTrackBar)
		With trackBar
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		End With
		Return trackBar
	End Function
	
	''' <summary>
	''' Sets the tree list loading panel style's image spacing to 5 pixels.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' DefaultBoolean is three-valued; True turns the alternating node style on explicitly instead
	''' of leaving it to the control's default.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListAlternatingNodeStyle)
		With __ctrl
		.Enabled = DevExpress.Utils.DefaultBoolean.[True]
		End With
	End Sub
	
	''' <summary>
	''' For the tree list, the stylesheet path and postfix go on the Styles object, not on the
	''' control. The sprite path goes on Images in __BuildControl__control265.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
		With __ctrl
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		__BuildControl__control262(__ctrl.LoadingPanel)
		__BuildControl__control263(__ctrl.AlternatingNode)
		End With
	End Sub
	
	''' <summary>
	''' Zero ButtonEditCellSpacing applies to the editors the tree list uses through StylesEditors,
	''' not to the tree list cells.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
		With __ctrl
		.ButtonEditCellSpacing = 0
		End With
	End Sub
	
	''' <summary>
	''' The tree list loading image comes from the theme's TreeList folder.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/TreeList/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' Puts the sprite stylesheet path and the loading image URL on the tree list image collection.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
		With __ctrl
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		__BuildControl__control266(__ctrl.LoadingPanel)
		End With
	End Sub
	
	''' <summary>
	''' SuppressOuterGridLines = True hides the grid lines along the tree list's outer edge.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
		With __ctrl
		.SuppressOuterGridLines = True
		End With
	End Sub
	
	''' <summary>
	''' The format "{0}" shows the current page as the bare number, with no surrounding text.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
		With __ctrl
		.CurrentPageNumberFormat = "{0}"
		End With
	End Sub
	
	''' <summary>
	''' Nothing is set on the tree list object itself; styles, editor styles, images, settings and
	''' pager settings are each configured through their own helper.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control260(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim treeList As DevExpress.Web.ASPxTreeList.ASPxTreeList = DirectCast(ctrl, DevExpress.Web.ASPxTreeList.ASPxTreeList)
		With treeList
		__BuildControl__control261(treeList.Styles)
		__BuildControl__control264(treeList.StylesEditors)
		__BuildControl__control265(treeList.Images)
		__BuildControl__control267(treeList.Settings)
		__BuildControl__control268(treeList.SettingsPager)
		End With
		Return treeList
	End Function
	
	''' <summary>
	''' Like the tree list, the tree view takes its stylesheet path and postfix on its Styles
	''' object.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
		With __ctrl
		.CssPostfix = "Office2010Silver"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		End With
	End Sub
	
	''' <summary>
	''' The whole-control loading image for the tree view uses the shared Web folder.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' A separate image, tvNodeLoading.gif, is used while a single node loads, so node loading and
	''' whole-control loading can look different.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/Web/tvNodeLoading.gif"
		End With
	End Sub
	
	''' <summary>
	''' Puts the sprite path on the tree view images and assigns both loading images.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
		With __ctrl
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		__BuildControl__control272(__ctrl.LoadingPanel)
		__BuildControl__control273(__ctrl.NodeLoadingPanel)
		End With
	End Sub
	
	''' <summary>
	''' All tree view settings go through Styles and Images; the control object gets nothing
	''' directly.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control269(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim treeView As DevExpress.Web.ASPxTreeView.ASPxTreeView = DirectCast(ctrl, DevExpress.Web.ASPxTreeView.ASPxTreeView)
		With treeView
		__BuildControl__control270(treeView.Styles)
		__BuildControl__control271(treeView.Images)
		End With
		Return treeView
	End Function
	
	''' <summary>
	''' The upload control gets the same three theme paths as the plain editors and no other
	''' settings.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim upload As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = DirectCast(ctrl, DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
		With upload
		.CssPostfix = "Office2010Silver"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		End With
		Return upload
	End Function
	
	''' <summary>
	''' Only the stylesheet path and postfix are set here; the validation summary gets no sprite
	''' path.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control275(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim validationSummary As ASPxValidationSummary = DirectCast(ctrl, ASPxValidationSummary)
		With validationSummary
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		End With
		Return validationSummary
	End Function
	
	''' <summary>
	''' Sets the month editor's loading panel image spacing to 5 pixels.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		With __ctrl
		.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
		End With
	End Sub
	
	''' <summary>
	''' The month editor loading image comes from the Web folder, the same as for the title index
	''' and tree view.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		With __ctrl
		.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
		End With
	End Sub
	
	''' <summary>
	''' The scheduler's month editor gets the three theme paths plus its loading panel style and
	''' image.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control276(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim monthEdit As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = DirectCast(ctrl, DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
		With monthEdit
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		__BuildControl__control277(monthEdit.LoadingPanelStyle)
		__BuildControl__control278(monthEdit.LoadingPanelImage)
		End With
		Return monthEdit
	End Function
	
	''' <summary>
	''' The recurrence type editor gets only the sprite path, stylesheet path and postfix, with no
	''' loading panel settings, unlike the month editor.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Private Function __BuildControl__control279(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
		Dim recurrenceTypeEdit As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = DirectCast(ctrl, DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
		With recurrenceTypeEdit
		.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
		.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
		.CssPostfix = "Office2010Silver"
		End With
		Return recurrenceTypeEdit
	End Function
End Class
End Namespace

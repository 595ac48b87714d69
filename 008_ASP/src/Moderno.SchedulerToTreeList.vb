' Applies the Moderno theme's fixed appearance settings to a set of DevExpress web controls: a
' scheduler, site map, spell checker, spin edit, splitter, tab control, text box, time edit, title
' index, token box, track bar and tree list. Each Function that takes a Control casts it to one
' control type, writes theme file paths, a CssPostfix and sizes onto it, and returns that same
' instance. Nested objects such as styles, paddings, images and validation settings are passed to
' small Subs that set only a few properties each, so one control's settings form a tree of calls
' rooted in its Function. No state is kept between calls, and every value written is a literal.
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors

Imports System.Drawing

Namespace ASP
    Partial Public Class Moderno
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' CType is used for the cast, so a control of any other type throws InvalidCastException
        ''' instead of returning. The same holds for every Function below that takes a Control. The
        ''' instance passed in is changed in place and handed back.
        ''' </summary>
        Private Function __BuildControl__control232(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxScheduler.ASPxScheduler
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
            
            ' Styles and Images are passed to helpers defined elsewhere in the class. This method
            ' sets nothing directly on the scheduler itself.
            Me.__BuildControl__control233(__ctrl.Styles)
            Me.__BuildControl__control240(__ctrl.Images)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Child-node paddings for the site map's default level are 16 pixels on the left and 8
        ''' above and below. The right side is not assigned here.
        ''' </summary>
        Private Sub __BuildControl__control244(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(16,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Only the right side of each node's padding is set, to 60 pixels. Other sides keep
        ''' whatever value the control already had.
        ''' </summary>
        Private Sub __BuildControl__control245(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(60,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Makes the current node bold at the default level. The first explicit level clears bold
        ''' in control249, but that acts on its Font object, not on this selected-node style.
        ''' </summary>
        Private Sub __BuildControl__control246(ByVal __ctrl as DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
            __ctrl.Font.Bold = true
        
        End Sub
        
        ''' <summary>
        ''' Default settings for site map levels are 10-pixel image spacing, 8-pixel node spacing
        ''' and no bullets. The two padding helpers and the current-node style are applied after
        ''' those three properties.
        ''' </summary>
        Private Sub __BuildControl__control243(ByVal __ctrl as DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
            Me.__BuildControl__control244(__ctrl.ChildNodesPaddings)
            Me.__BuildControl__control245(__ctrl.NodePaddings)
            Me.__BuildControl__control246(__ctrl.CurrentNodeStyle)
        End Sub
        
        Private Sub __BuildControl__control249(ByVal __ctrl as System.Web.UI.WebControls.FontInfo)
            __ctrl.Bold = false
        
        End Sub
        
        Private Sub __BuildControl__control250(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        Private Sub __BuildControl__control251(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Builds a new LevelProperties object instead of editing an existing one, so control247
        ''' can add it to the collection. Its node spacing is 20 pixels against the default level's
        ''' 8, its child nodes get a left padding of 0, and its nodes get a 1-pixel bottom padding.
        ''' </summary>
        Private Function __BuildControl__control248() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            __ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(20,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control249(__ctrl.Font)
            Me.__BuildControl__control250(__ctrl.ChildNodesPaddings)
            Me.__BuildControl__control251(__ctrl.NodePaddings)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Returns a fresh LevelProperties with nothing assigned. control253, control254 and
        ''' control255 are identical, so these four only fill collection positions 1 through 4.
        ''' </summary>
        Private Function __BuildControl__control252() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        
            Return __ctrl
        End Function
        
        Private Function __BuildControl__control253() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        
            Return __ctrl
        End Function
        
        Private Function __BuildControl__control254() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        
            Return __ctrl
        End Function
        
        Private Function __BuildControl__control255() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds five level entries in a fixed order, so position 0 holds the configured entry from
        ''' control248 and positions 1 to 4 hold bare ones. Reordering these calls would move the
        ''' 20-pixel spacing to a different position.
        ''' </summary>
        Private Sub __BuildControl__control247(ByVal __ctrl as DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
            Dim levelProperties1 as DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control248()
            __ctrl.Add(levelProperties1)
            Dim levelProperties2 as DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control252()
            __ctrl.Add(levelProperties2)
            Dim levelProperties3 as DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control253()
            __ctrl.Add(levelProperties3)
            Dim levelProperties4 as DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control254()
            __ctrl.Add(levelProperties4)
            Dim levelProperties5 as DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control255()
            __ctrl.Add(levelProperties5)
        End Sub
        
        Private Sub __BuildControl__control257(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Column separators are 8 pixels wide, and control257 zeroes all of their paddings through
        ''' the general Padding property.
        ''' </summary>
        Private Sub __BuildControl__control256(ByVal __ctrl as DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control257(__ctrl.Paddings)
        
        End Sub
        
        ''' <summary>
        ''' Steps run in this order: theme files, then the default level, then the level list, then
        ''' the column separator style.
        ''' </summary>
        Private Function __BuildControl__control242(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
            
            ' The CSS paths contain a {0} slot, and the same two templates repeat on nearly every
            ' control in this class. Changing the theme folder therefore means editing each
            ' occurrence.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            Me.__BuildControl__control243(__ctrl.DefaultLevelProperties)
            ' Clear runs before control247 adds its five entries. Without it, any entries already
            ' in the collection would stay in front and the configured entry would no longer sit
            ' at position 0. Running this method twice on the same control would also grow the
            ' list to ten.
            __ctrl.LevelProperties.Clear()
            Me.__BuildControl__control247(__ctrl.LevelProperties)
            Me.__BuildControl__control256(__ctrl.ColumnSeparatorStyle)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Points the spell checker's loading panel at an image in the theme's SpellChecker folder.
        ''' The title index, token box and tree list each take a loading image from their own folder
        ''' instead.
        ''' </summary>
        Private Sub __BuildControl__control259(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Moderno/SpellChecker/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' Sets the three theme strings, then the loading image. There are no sizes or styles for
        ''' the spell checker here.
        ''' </summary>
        Private Function __BuildControl__control258(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
            __ctrl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            Me.__BuildControl__control259(__ctrl.LoadingPanelImage)
        
            Return __ctrl
        End Function
        
        Private Function __BuildControl__control260(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxSpinEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
            
            ' Spacing is 0 for the spin edit, and the same is true for the time edit and token
            ' box. The text box and track bar do not set it.
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The splitter's styles object gets its own CssPostfix and CSS path, matching the values
        ''' written on the splitter itself in control261.
        ''' </summary>
        Private Sub __BuildControl__control262(ByVal __ctrl as DevExpress.Web.ASPxSplitter.SplitterStyles)
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        
        End Sub
        
        ''' <summary>
        ''' Only the sprite path is set on the splitter images. control261 writes no sprite path on
        ''' the splitter control.
        ''' </summary>
        Private Sub __BuildControl__control263(ByVal __ctrl as DevExpress.Web.ASPxSplitter.SplitterImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        
        End Sub
        
        Private Function __BuildControl__control261(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxSplitter.ASPxSplitter
            __ctrl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
            
            ' The separator bar between panes is 9 pixels wide.
            __ctrl.SeparatorSize = New System.Web.UI.WebControls.Unit(9,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            __ctrl.CssPostfix = "Moderno"
            Me.__BuildControl__control262(__ctrl.Styles)
            Me.__BuildControl__control263(__ctrl.Images)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' A general Padding of 2 pixels is set first, and then left and right get their own
        ''' 5-pixel values. Top and bottom receive only the general 2 pixels.
        ''' </summary>
        Private Sub __BuildControl__control265(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Gives the tab content area a solid 1-pixel border. FromArgb with three arguments builds
        ''' a fully opaque color from red, green and blue.
        ''' </summary>
        Private Sub __BuildControl__control267(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(174,202,240)
        
        End Sub
        
        Private Sub __BuildControl__control266(ByVal __ctrl as DevExpress.Web.ASPxTabControl.ContentStyle)
            Me.__BuildControl__control267(__ctrl.Border)
        End Sub
        
        ''' <summary>
        ''' Tabs are placed 3 pixels apart. The control's paddings and content border go through the
        ''' two helpers.
        ''' </summary>
        Private Function __BuildControl__control264(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxTabControl.ASPxTabControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
            
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control265(__ctrl.Paddings)
            Me.__BuildControl__control266(__ctrl.ContentStyle)
        
            Return __ctrl
        End Function
        
        Private Sub __BuildControl__control271(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' The error frame puts 4 pixels between its image and text, and control271 adds 4 pixels
        ''' of left padding to the error text. The token box repeats this chain in control286 and
        ''' control287, so a change in one does not reach the other.
        ''' </summary>
        Private Sub __BuildControl__control270(ByVal __ctrl as DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control271(__ctrl.ErrorTextPaddings)
        End Sub
        
        ''' <summary>
        ''' Only the error frame inside the validation settings is touched.
        ''' </summary>
        Private Sub __BuildControl__control269(ByVal __ctrl as DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control270(__ctrl.ErrorFrameStyle)
        End Sub
        
        ''' <summary>
        ''' The text box gets the theme strings plus the validation error frame layout, and no
        ''' Spacing value.
        ''' </summary>
        Private Function __BuildControl__control268(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTextBox
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            __ctrl.CssPostfix = "Moderno"
            Me.__BuildControl__control269(__ctrl.ValidationSettings)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets the same four properties as the spin edit in control260, and nothing nested.
        ''' </summary>
        Private Function __BuildControl__control272(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTimeEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
            
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        
            Return __ctrl
        End Function
        
        Private Sub __BuildControl__control274(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.FilterBox)
            __ctrl.InfoText = ""
        
        End Sub
        
        ''' <summary>
        ''' The title index loading image comes from the theme's Web folder.
        ''' </summary>
        Private Sub __BuildControl__control275(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' The separator height of 0 pairs with the IndexPanelSpacing of 0 set in control273.
        ''' </summary>
        Private Sub __BuildControl__control276(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        Private Sub __BuildControl__control278(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Zeroes every side of the group content padding through the general Padding property.
        ''' </summary>
        Private Sub __BuildControl__control277(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
            Me.__BuildControl__control278(__ctrl.Paddings)
        End Sub
        
        Private Sub __BuildControl__control280(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        ''' <summary>
        ''' Only the left padding of each column is zeroed.
        ''' </summary>
        Private Sub __BuildControl__control279(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.ColumnStyle)
            Me.__BuildControl__control280(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Turns off both bold and underline for the current item. This is the opposite of the site
        ''' map's default level, whose current node is bold.
        ''' </summary>
        Private Sub __BuildControl__control282(ByVal __ctrl as DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
            __ctrl.Font.Bold = false
            __ctrl.Font.Underline = false
        
        End Sub
        
        Private Sub __BuildControl__control281(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
            Me.__BuildControl__control282(__ctrl.CurrentItemStyle)
        End Sub
        
        ''' <summary>
        ''' Spacing is 0 for the index panel, 20 pixels for the filter box and 30 pixels between
        ''' groups. The six helpers that follow each touch a different sub-object, so their relative
        ''' order does not change the result.
        ''' </summary>
        Private Function __BuildControl__control273(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
            
            __ctrl.IndexPanelSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(20,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(30,System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            Me.__BuildControl__control274(__ctrl.FilterBox)
            Me.__BuildControl__control275(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control276(__ctrl.IndexPanelSeparatorStyle)
            Me.__BuildControl__control277(__ctrl.GroupContentStyle)
            Me.__BuildControl__control279(__ctrl.ColumnStyle)
            Me.__BuildControl__control281(__ctrl.ItemStyle)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The token box loading image comes from the theme's Editors folder.
        ''' </summary>
        Private Sub __BuildControl__control284(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
        
        End Sub
        
        Private Sub __BuildControl__control287(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
        
        End Sub
        
        Private Sub __BuildControl__control286(ByVal __ctrl as DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4,System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control287(__ctrl.ErrorTextPaddings)
        End Sub
        
        Private Sub __BuildControl__control285(ByVal __ctrl as DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control286(__ctrl.ErrorFrameStyle)
        End Sub
        
        ''' <summary>
        ''' The token box combines the spin-edit-style Spacing of 0 with a loading image and the
        ''' same validation error layout as the text box.
        ''' </summary>
        Private Function __BuildControl__control283(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTokenBox
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
            
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            Me.__BuildControl__control284(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control285(__ctrl.ValidationSettings)
        
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The track bar gets only the three theme strings and has no nested settings.
        ''' </summary>
        Private Function __BuildControl__control288(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTrackBar
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
            
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            __ctrl.CssPostfix = "Moderno"
        
            Return __ctrl
        End Function
        
        Private Sub __BuildControl__control290(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
            ' "{0}" is a composite format with no surrounding text, so the current page shows only
            ' its number. Page 3, for example, is rendered as 3.
            __ctrl.CurrentPageNumberFormat = "{0}"
        
        End Sub
        
        Private Sub __BuildControl__control292(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Moderno/TreeList/Loading.gif"
        
        End Sub
        
        ''' <summary>
        ''' The tree list's sprite path goes on its Images object, not on the control, since
        ''' control289 sets only CssFilePath and CssPostfix.
        ''' </summary>
        Private Sub __BuildControl__control291(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
            Me.__BuildControl__control292(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Content in the customization window is aligned to the top.
        ''' </summary>
        Private Sub __BuildControl__control294(ByVal __ctrl as DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
            __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top
        
        End Sub
        
        ''' <summary>
        ''' The styles object repeats the CssPostfix and CSS path written on the tree list itself,
        ''' then aligns the customization window content.
        ''' </summary>
        Private Sub __BuildControl__control293(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListStyles)
            __ctrl.CssPostfix = "Moderno"
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            Me.__BuildControl__control294(__ctrl.CustomizationWindowContent)
        End Sub
        
        ''' <summary>
        ''' The order is theme strings, then pager format, then images, then styles. Each helper
        ''' writes to a separate sub-object, so no later step overwrites an earlier one.
        ''' </summary>
        Private Function __BuildControl__control289(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl as DevExpress.Web.ASPxTreeList.ASPxTreeList
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
            
            __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
            __ctrl.CssPostfix = "Moderno"
            Me.__BuildControl__control290(__ctrl.SettingsPager)
            Me.__BuildControl__control291(__ctrl.Images)
            Me.__BuildControl__control293(__ctrl.Styles)
        
            Return __ctrl
        End Function
        
    End Class
End Namespace

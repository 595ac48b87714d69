' Applies the SoftOrange look to DevExpress web controls as part of an ASP.NET page theme. Each
' function takes a control, casts it to one DevExpress type, points its stylesheet and sprite
' paths at the theme folder, and returns the same instance. Nested settings objects, such as
' styles, image sets, paddings and loading panels, are passed to small subroutines. These set
' pixel sizes, colors, image URLs and sprite classes on the object they receive, and some call
' further subroutines for deeper objects. None of these methods write to fields, so a call depends
' only on its argument; where two subroutines set the same property, the later one decides. Option
' Strict Off allows implicit narrowing conversions and late binding anywhere in this class.
Option Strict Off
Option Explicit On

Imports DevExpress.Web
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxGridView.Rendering
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxCallbackPanel
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Utils
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraCharts.Web
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxScheduler.Internal
Imports DevExpress.XtraScheduler
Imports System.Drawing
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxRoundPanel
Imports DevExpress.Web.ASPxGridLookup
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxHeadline
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.XtraScheduler.Services
Imports System.Web

Namespace ASP
Partial Public Class SoftOrange
   Inherits System.Web.UI.PageTheme

#Region "#control61"
   ''' <summary>
   ''' Themes a document viewer. The control is set up before it is returned, so a caller that uses
   ''' the return value gets a configured viewer.
   ''' </summary>
   Private Function __BuildControl__control61(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      ' DirectCast does no conversion and throws InvalidCastException if the control is not an
      ' ASPxDocumentViewer, so this function only fits controls of that type.
      Dim _ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = DirectCast(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
      ' The {0} is not filled in here; the path keeps the placeholder and the "~/" app-relative
      ' form for the control to resolve. The same pattern recurs for every CssFilePath and
      ' SpriteCssFilePath below.
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      ' The postfix is the same "SoftOrange" text that ends the sprite class names used later,
      ' such as dxWeb_fmGvHeaderFilter_SoftOrange.
      _ctrl.CssPostfix = "SoftOrange"
      _ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      ' The splitter styles and the loading panel image are nested objects, so they are passed on
      ' for further setup rather than assigned here.
      __BuildControl__control62(_ctrl.StylesSplitter)
      __BuildControl__control63(_ctrl.LoadingPanelImage)
      Return _ctrl
   End Function
#End Region
#Region "#control67"
   ''' <summary>
   ''' Adds 4px of left padding only; the other padding sides are not touched.
   ''' </summary>
   Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
      __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control66"
   ''' <summary>
   ''' Sets 4px of spacing next to the error image, then sends the error text paddings to the
   ''' left-padding helper. The net result is a 4px gap before the image and a 4px indent on the
   ''' text.
   ''' </summary>
   Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
      __BuildControl__control67(__ctrl.ErrorTextPaddings)
   End Sub
#End Region
#Region "#control65"
   ''' <summary>
   ''' Validation settings hold no values of their own here; they only forward to the error frame
   ''' style.
   ''' </summary>
   Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
      __BuildControl__control66(__ctrl.ErrorFrameStyle)
   End Sub
#End Region
#Region "#control68"
   ''' <summary>
   ''' A pointer cursor and a fixed 11px width for the drop-down button. The Unit is built from a
   ''' Double literal, so 11.0R means 11 pixels.
   ''' </summary>
   Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
      __ctrl.Cursor = "pointer"
      __ctrl.Width = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control64"
   Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      ' The cast throws if the control is not an ASPxDropDownEdit.
      Dim _ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
      _ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      _ctrl.CssPostfix = "SoftOrange"
      ' Validation styling runs before button styling. The two write separate objects, so swapping
      ' the order gives the same result.
      __BuildControl__control65(_ctrl.ValidationSettings)
      __BuildControl__control68(_ctrl.ButtonStyle)
      Return _ctrl
   End Function
#End Region
#Region "#control70"
   ''' <summary>
   ''' The styles object gets the same stylesheet path and postfix as the controls themselves, so
   ''' file manager parts draw on the shared theme CSS.
   ''' </summary>
   Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
      __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      __ctrl.CssPostfix = "SoftOrange"
   End Sub
#End Region
#Region "#control71"
   ''' <summary>
   ''' Sets up the file manager's images: the shared sprite sheet plus two animated GIFs from the
   ''' theme's Web folder.
   ''' </summary>
   Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
      __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      ' LoadingPanel is reached through the ImagesBase view of the object. For an upcast like
      ' this, DirectCast only changes which members the compiler sees.
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
      ' The folder tree gets its own loading image, separate from the general loading panel set on
      ' the line above.
      __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/SoftOrange/Web/tvNodeLoading.gif"
   End Sub
#End Region
#Region "#control73"
   ''' <summary>
   ''' Selects a sprite region by CSS class instead of a URL. The class must exist in the sprite.css
   ''' resolved for this control, or the icon does not show.
   ''' </summary>
   Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_SoftOrange"
   End Sub
#End Region
#Region "#control74"
   Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_SoftOrange"
   End Sub
#End Region
#Region "#control75"
   Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_SoftOrange"
   End Sub
#End Region
#Region "#control76"
   Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_SoftOrange"
   End Sub
#End Region
#Region "#control72"
   ''' <summary>
   ''' Gives each of the four details-view header icons (active filter, filter, sort down, sort up)
   ''' its own sprite class through a one-line helper per icon.
   ''' </summary>
   Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
      __BuildControl__control73(__ctrl.HeaderActiveFilter)
      __BuildControl__control74(__ctrl.HeaderFilter)
      __BuildControl__control75(__ctrl.HeaderSortDown)
      __BuildControl__control76(__ctrl.HeaderSortUp)
   End Sub
#End Region
#Region "#control69"
   ''' <summary>
   ''' Applies the file manager's styles, then its images, then its details-view images. Each step
   ''' writes a different nested object, so their order does not matter.
   ''' </summary>
   Private Function __BuildControl__control69(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      Dim _ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = DirectCast(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
      __BuildControl__control70(_ctrl.Styles)
      __BuildControl__control71(_ctrl.Images)
      __BuildControl__control72(_ctrl.ImagesDetailsView)
      Return _ctrl
   End Function
#End Region
#Region "#control79"
   ''' <summary>
   ''' Sets the loading image by URL through the ImagePropertiesBase view, using the Editors folder
   ''' instead of a sprite class.
   ''' </summary>
   Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
   End Sub
#End Region
#Region "#control78"
   ''' <summary>
   ''' Points the filter control's images at the shared sprite sheet, then gives its loading panel
   ''' the Editors loading GIF.
   ''' </summary>
   Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      __BuildControl__control79(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
   End Sub
#End Region
#Region "#control80"
   ''' <summary>
   ''' Both properties are set through the StylesBase view of the filter control styles.
   ''' </summary>
   Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "SoftOrange"
   End Sub
#End Region
#Region "#control81"
   ''' <summary>
   ''' Places the loading panel's image to the right, relative to the panel's text.
   ''' </summary>
   Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
      __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
   End Sub
#End Region
#Region "#control77"
   ''' <summary>
   ''' Images are set up before styles and the loading panel, but each writes its own object, so the
   ''' order does not change the result.
   ''' </summary>
   Private Function __BuildControl__control77(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      Dim _ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
      __BuildControl__control78(_ctrl.Images)
      __BuildControl__control80(_ctrl.Styles)
      __BuildControl__control81(_ctrl.SettingsLoadingPanel)
      Return _ctrl
   End Function
#End Region
#Region "#control85"
   ''' <summary>
   ''' Makes group box captions bold and gray.
   ''' </summary>
   Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
      ' FromArgb with three values gives an opaque color with red, green and blue all at 160. The
      ' CType to Byte is within range, so it cannot overflow.
      __ctrl.ForeColor = Color.FromArgb(CType(160, Byte), CType(160, Byte), CType(160, Byte))
      ' Font is reached through the base WebControls Style, because bold is a font setting, not a
      ' caption-specific one.
      DirectCast(__ctrl, System.Web.UI.WebControls.Style).Font.Bold = True
   End Sub
#End Region
#Region "#control84"
   ''' <summary>
   ''' Forwards the form layout's group box style to its caption, which holds all the values set
   ''' here.
   ''' </summary>
   Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
      __BuildControl__control85(__ctrl.Caption)
   End Sub
#End Region
#Region "#control83"
   Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
      __BuildControl__control84(__ctrl.LayoutGroupBox)
   End Sub
#End Region
#Region "#control82"
   ''' <summary>
   ''' Themes a form layout. Its stylesheet settings come first; its group box captions are set
   ''' through a chain of three helpers.
   ''' </summary>
   Private Function __BuildControl__control82(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      Dim _ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = DirectCast(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
      _ctrl.CssPostfix = "SoftOrange"
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      __BuildControl__control83(_ctrl.Styles)
      Return _ctrl
   End Function
#End Region
#Region "#control88"
   ''' <summary>
   ''' Sets up paging for the grid inside the lookup's drop-down.
   ''' </summary>
   Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
      ' "{0}" is a format string with one placeholder, so the current page shows as just its
      ' number: page 3 renders as "3".
      __ctrl.CurrentPageNumberFormat = "{0}"
   End Sub
#End Region
#Region "#control89"
   ''' <summary>
   ''' Same image placement as the filter control's loading panel, applied here to the grid's
   ''' loading panel settings.
   ''' </summary>
   Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
      __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
   End Sub
#End Region
#Region "#control87"
   ''' <summary>
   ''' Forwards pager and loading panel settings of the embedded grid to their helpers; the grid
   ''' properties object has nothing set directly.
   ''' </summary>
   Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
      __BuildControl__control88(__ctrl.SettingsPager)
      __BuildControl__control89(__ctrl.SettingsLoadingPanel)
   End Sub
#End Region
#Region "#control91"
   Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/GridView/Loading.gif"
   End Sub
#End Region
#Region "#control92"
   Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/GridView/gvLoadingOnStatusBar.gif"
   End Sub
#End Region
#Region "#control90"
   ''' <summary>
   ''' Sets up the embedded grid's images: the sprite sheet plus two GIF URLs from the GridView
   ''' folder.
   ''' </summary>
   Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      ' The main loading panel and the status bar loading panel are separate image objects, so
      ' each gets its own file.
      __BuildControl__control91(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
      __BuildControl__control92(__ctrl.LoadingPanelOnStatusBar)
   End Sub
#End Region
#Region "#control94"
   Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
   End Sub
#End Region
#Region "#control93"
   ''' <summary>
   ''' Only the filter control's loading image is set here; unlike the standalone filter control
   ''' helper, no sprite path is assigned to this image set.
   ''' </summary>
   Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
      __BuildControl__control94(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
   End Sub
#End Region
#Region "#control96"
   ''' <summary>
   ''' An 8px gap between the loading panel's image and its text.
   ''' </summary>
   Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control97"
   ''' <summary>
   ''' Sets both sort-glyph spacing and general image spacing on grid headers to 5px.
   ''' </summary>
   Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
      __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control95"
   ''' <summary>
   ''' GroupButtonWidth is a plain integer, not a Unit. The loading panel and header styles are then
   ''' passed on to their helpers.
   ''' </summary>
   Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
      __ctrl.GroupButtonWidth = 28
      __BuildControl__control96(__ctrl.LoadingPanel)
      __BuildControl__control97(__ctrl.Header)
   End Sub
#End Region
#Region "#control99"
   ''' <summary>
   ''' Fixes progress bar editors in the grid to a 29px height.
   ''' </summary>
   Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
      __ctrl.Height = New System.Web.UI.WebControls.Unit(29.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control100"
   ''' <summary>
   ''' Puts 1px of spacing in calendar header and footer cells used by grid editors.
   ''' </summary>
   Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control98"
   ''' <summary>
   ''' Applies the progress bar and calendar header sizes to the embedded grid's editor styles.
   ''' </summary>
   Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
      __BuildControl__control99(__ctrl.ProgressBar)
      __BuildControl__control100(__ctrl.CalendarHeader)
   End Sub
#End Region
#Region "#control103"
   Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
      __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control102"
   ''' <summary>
   ''' Same 4px image spacing and 4px left text indent as the drop-down edit's error frame, kept
   ''' here in its own helper pair for the grid lookup.
   ''' </summary>
   Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
      __BuildControl__control103(__ctrl.ErrorTextPaddings)
   End Sub
#End Region
#Region "#control101"
   Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
      __BuildControl__control102(__ctrl.ErrorFrameStyle)
   End Sub
#End Region
#Region "#control104"
   Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
      __ctrl.Cursor = "pointer"
      __ctrl.Width = New System.Web.UI.WebControls.Unit(11.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control86"
   ''' <summary>
   ''' Themes a grid lookup, which is an editor with an embedded grid. Its own stylesheet and sprite
   ''' settings come first. Then the embedded grid's properties, images, filter control images,
   ''' styles and editor styles are set. Validation and the drop-down button come last.
   ''' </summary>
   Private Function __BuildControl__control86(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      ' The cast throws if the control is not an ASPxGridLookup.
      Dim _ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = DirectCast(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
      _ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      _ctrl.CssPostfix = "SoftOrange"
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      __BuildControl__control87(_ctrl.GridViewProperties)
      __BuildControl__control90(_ctrl.GridViewImages)
      __BuildControl__control93(_ctrl.GridViewImagesFilterControl)
      __BuildControl__control95(_ctrl.GridViewStyles)
      ' Editor sizes set here affect editors inside the embedded grid, not the lookup's own text
      ' box.
      __BuildControl__control98(_ctrl.GridViewStylesEditors)
      ' The lookup's own validation frame and button take the same sizes as the drop-down edit:
      ' 4px spacing and padding, and an 11px pointer button.
      __BuildControl__control101(_ctrl.ValidationSettings)
      __BuildControl__control104(_ctrl.ButtonStyle)
      Return _ctrl
   End Function
#End Region
#Region "#control106"
   ''' <summary>
   ''' The standalone grid's pager shows the bare page number through the same "{0}" format as the
   ''' lookup's grid.
   ''' </summary>
   Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
      __ctrl.CurrentPageNumberFormat = "{0}"
   End Sub
#End Region
#Region "#control107"
   Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
      __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
   End Sub
#End Region
#Region "#control109"
   ''' <summary>
   ''' Loading GIF for the standalone grid. It comes from the same GridView folder as the one used
   ''' by the lookup's embedded grid.
   ''' </summary>
   Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/GridView/Loading.gif"
   End Sub
#End Region
#Region "#control110"
   Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/GridView/gvLoadingOnStatusBar.gif"
   End Sub
#End Region
#Region "#control108"
   ''' <summary>
   ''' Same three image settings as the lookup's grid images, repeated for the standalone grid's own
   ''' Images object.
   ''' </summary>
   Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
      __BuildControl__control109(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
      __BuildControl__control110(__ctrl.LoadingPanelOnStatusBar)
   End Sub
#End Region
#Region "#control112"
   Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
   End Sub
#End Region
#Region "#control111"
   Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
      __BuildControl__control112(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
   End Sub
#End Region
#Region "#control114"
   ''' <summary>
   ''' Sets the loading panel image spacing to 10px. This value is overwritten when the next styles
   ''' helper runs on the same object.
   ''' </summary>
   Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control115"
   Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
      __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control113"
   ''' <summary>
   ''' Besides its stylesheet path and postfix, this helper sets the group button width, loading
   ''' panel spacing and header spacing on the grid styles.
   ''' </summary>
   Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "SoftOrange"
      DirectCast(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      __ctrl.GroupButtonWidth = 28
      __BuildControl__control114(__ctrl.LoadingPanel)
      __BuildControl__control115(__ctrl.Header)
   End Sub
#End Region
#Region "#control117"
   ''' <summary>
   ''' Sets 8px spacing on the loading panel of the grid styles it is given.
   ''' </summary>
   Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
      __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control116"
   ''' <summary>
   ''' Touches only the loading panel. Run after the previous styles helper on the same Styles
   ''' object, its value replaces the earlier one.
   ''' </summary>
   Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
      __BuildControl__control117(__ctrl.LoadingPanel)
   End Sub
#End Region
#Region "#control119"
   Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
      __ctrl.Height = New System.Web.UI.WebControls.Unit(29.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control120"
   Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control118"
   Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
      __BuildControl__control119(__ctrl.ProgressBar)
      __BuildControl__control120(__ctrl.CalendarHeader)
   End Sub
#End Region
#Region "#control121"
   ''' <summary>
   ''' Sets all four sides of the grid's outer padding to 1px at once through the Padding shorthand.
   ''' </summary>
   Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
      __ctrl.Padding = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control105"
   ''' <summary>
   ''' Themes a standalone grid view. It applies stylesheet settings, pager and loading panel
   ''' settings, both image sets, styles, editor styles and outer padding, and returns the same
   ''' control.
   ''' </summary>
   Private Function __BuildControl__control105(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      Dim _ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = DirectCast(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)
      _ctrl.CssPostfix = "SoftOrange"
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      __BuildControl__control106(_ctrl.SettingsPager)
      __BuildControl__control107(_ctrl.SettingsLoadingPanel)
      __BuildControl__control108(_ctrl.Images)
      __BuildControl__control111(_ctrl.ImagesFilterControl)
      ' Order matters here: this call sets the loading panel ImageSpacing to 10px, and the next
      ' call sets the same property on the same Styles object to 8px. For example, after both
      ' calls the grid's loading panel has an 8px gap; swapping them would leave 10px.
      __BuildControl__control113(_ctrl.Styles)
      __BuildControl__control116(_ctrl.Styles)
      ' Editor styles get the 29px progress bar and 1px calendar header spacing, matching the
      ' lookup's embedded grid.
      __BuildControl__control118(_ctrl.StylesEditors)
      __BuildControl__control121(_ctrl.Paddings)
      Return _ctrl
   End Function
#End Region
#Region "#control123"
   ''' <summary>
   ''' A 9px spacing on the headline's date element.
   ''' </summary>
   Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(9.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control124"
   ''' <summary>
   ''' The left and right panels each get 10px spacing through separate helpers, so each side can be
   ''' changed on its own.
   ''' </summary>
   Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control125"
   Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control126"
   ''' <summary>
   ''' A 14px spacing on the headline's header element.
   ''' </summary>
   Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
      __ctrl.Spacing = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
#Region "#control122"
   ''' <summary>
   ''' Themes a headline control. It sets content length, tail placement and date placement, then
   ''' spacing for the date, both side panels and the header.
   ''' </summary>
   Private Function __BuildControl__control122(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
      Dim _ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = DirectCast(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)
      ' A MaxLength of 300 limits the shown content length; this is a behavior setting applied by
      ' the theme, not only a visual one.
      _ctrl.MaxLength = 300
      _ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
      _ctrl.CssPostfix = "SoftOrange"
      ' Keeps the tail with the last word and places the date below the header. Both values come
      ' from the headline's own enumerations.
      _ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
      _ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.BelowHeader
      __BuildControl__control123(_ctrl.DateStyle)
      __BuildControl__control124(_ctrl.LeftPanelStyle)
      __BuildControl__control125(_ctrl.RightPanelStyle)
      __BuildControl__control126(_ctrl.HeaderStyle)
      Return _ctrl
   End Function
#End Region
#Region "#control129"
   ''' <summary>
   ''' Gives the HTML editor's common view area a 3px light gray border.
   ''' </summary>
   Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
      ' Only the border color and width are set here; any other border properties stay as they
      ' were.
      __ctrl.Border.BorderColor = Color.LightGray
      __ctrl.Border.BorderWidth = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)
   End Sub
#End Region
End Class
End Namespace

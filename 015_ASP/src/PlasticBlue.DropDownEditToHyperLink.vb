' Applies the PlasticBlue look to DevExpress web controls through a partial PageTheme class. Each
' Function takes a System.Web.UI.Control, casts it to one DevExpress control type, sets its CSS
' paths and CssPostfix, and returns the same instance. Nested settings are passed down through
' chains of private Subs: each Sub receives one sub-object (styles, images, pager or validation
' settings) read from its caller's property, and sets a few literal values on it. No state is
' shared between calls, and several chains repeat identical values for different controls, so a
' visual change must be made in every chain that holds it. Every method carries
' DebuggerNonUserCodeAttribute, so by default the debugger steps over them.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.Web.ASPxGridLookup
Imports DevExpress.Web.ASPxHeadline
Imports DevExpress.Web.ASPxHtmlEditor

Namespace ASP
    Partial Public Class PlasticBlue
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Sets a 4 px left padding on the error text area. It is reached only through
        ''' __BuildControl__control67, inside the drop-down edit chain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

            With __ctrl

                .PaddingLeft = Global.System.Web.UI.WebControls.Unit.Pixel(4)

            End With

        End Sub

        ''' <summary>
        ''' Styles the drop-down edit's validation error frame: 4 px of image spacing, then the
        ''' ErrorTextPaddings sub-object goes to __BuildControl__control68 for the left padding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

            With __ctrl

                .ImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(4)
                __BuildControl__control68(.ErrorTextPaddings)

            End With

        End Sub

        ''' <summary>
        ''' Sets nothing itself; it only forwards ErrorFrameStyle down the chain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

            With __ctrl

                __BuildControl__control67(.ErrorFrameStyle)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxDropDownEdit, with the Control-in, Control-out shape of ASP.NET's
        ''' ControlSkinDelegate. The returned object is the instance that was passed in, after the
        ''' cast and the property writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control65(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit

            ' CType throws InvalidCastException when the argument is not an ASPxDropDownEdit, so
            ' callers must pass only that type. A Nothing argument casts to Nothing, and the first
            ' member access in the With block then fails.
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)

            With __ctrl

                ' The {0} placeholder is kept in the path as written. Nothing in this class
                ' formats it, so the control's own handling decides what replaces it.
                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                ' The postfix matches the _PlasticBlue suffix on the sprite CSS class names set
                ' elsewhere in this class, such as dxWeb_fmGvHeaderFilter_PlasticBlue.
                .CssPostfix = "PlasticBlue"
                ' Validation styling follows the CSS settings. The chain through
                ' __BuildControl__control66, 67 and 68 touches only the error frame and does not
                ' depend on the paths above.
                __BuildControl__control66(.ValidationSettings)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Sets 6 px of image spacing on the file manager's loading panel style, compared with the
        ''' 4 px used for the editor error frames.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

            With __ctrl

                .ImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(6)

            End With

        End Sub

        ''' <summary>
        ''' The file manager receives its CSS path and postfix here, on its Styles object, rather
        ''' than on the ASPxFileManager itself. It then styles the loading panel through
        ''' __BuildControl__control71.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)

            With __ctrl

                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .CssPostfix = "PlasticBlue"
                __BuildControl__control71(.LoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' Points the file manager's image set at the theme sprite sheet and at two loading images
        ''' in the Web folder: one for the main loading panel and one for folder tree nodes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)

            With __ctrl

                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                ' dvLoading.gif differs from the Web/Loading.gif set in
                ' __BuildControl__control129, so the standalone file manager and the HTML editor's
                ' file manager show different loading images.
                .LoadingPanel.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
                .FolderContainerNodeLoadingPanel.Url = "~/App_Themes/PlasticBlue/Web/tvNodeLoading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Each of the four helpers from here to __BuildControl__control77 assigns one sprite CSS
        ''' class to one details view header image. Every class name ends in the same postfix as
        ''' CssPostfix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_PlasticBlue"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_PlasticBlue"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_PlasticBlue"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_PlasticBlue"

            End With

        End Sub

        ''' <summary>
        ''' Sends the details view header images (active filter, filter, sort down and sort up) to
        ''' their single-line helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)

            With __ctrl

                __BuildControl__control74(.HeaderActiveFilter)
                __BuildControl__control75(.HeaderFilter)
                __BuildControl__control76(.HeaderSortDown)
                __BuildControl__control77(.HeaderSortUp)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxFileManager: styles, then general images, then details view images.
        ''' Each step writes to a different sub-object, so their order has no effect on the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control69(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager

            ' Same cast rule as the other entry functions: a control of another type raises
            ' InvalidCastException.
            __ctrl = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)

            With __ctrl

                __BuildControl__control70(.Styles)
                __BuildControl__control72(.Images)
                __BuildControl__control73(.ImagesDetailsView)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Loading image for the standalone filter control. The same Editors/Loading.gif is
        ''' assigned again in __BuildControl__control91 and __BuildControl__control110, so changing
        ''' it means editing all three.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Gives the standalone filter control's images both the sprite sheet path and the loading
        ''' image. The filter control image helpers for the grid lookup and the grid view set only
        ''' the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

            With __ctrl

                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                __BuildControl__control80(.LoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' The filter control's CSS path and postfix are applied through its Styles object, not on
        ''' the control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)

            With __ctrl

                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .CssPostfix = "PlasticBlue"

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxFilterControl: images first, then styles, then the same instance is
        ''' returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control78(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl

            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)

            With __ctrl

                __BuildControl__control79(.Images)
                __BuildControl__control81(.Styles)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Caption text colour for form layout group boxes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)

            With __ctrl

                ' FromArgb with three components gives full opacity, and equal red, green and blue
                ' values of 149 give a mid gray. Each CType to Byte would throw OverflowException
                ' for a value above 255; 149 passes through unchanged as an Integer.
                .ForeColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer) _
                                                 , CType(CType(149, Byte), Integer) _
                                                 , CType(CType(149, Byte), Integer))

            End With

        End Sub

        ''' <summary>
        ''' Forwards the group box's Caption style to the colour helper without setting anything
        ''' itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)

            With __ctrl

                __BuildControl__control85(.Caption)

            End With

        End Sub

        ''' <summary>
        ''' Forwards the LayoutGroupBox style from the form layout's Styles.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)

            With __ctrl

                __BuildControl__control84(.LayoutGroupBox)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxFormLayout. Unlike the file manager and filter control, the CSS path
        ''' and postfix are set on the control itself before the nested caption colour is applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control82(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout

            __ctrl = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)

            With __ctrl

                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .CssPostfix = "PlasticBlue"
                __BuildControl__control83(.Styles)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Main loading panel image for the grid inside the grid lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/GridView/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Loading image for the status bar variant of the grid's loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/GridView/gvLoadingOnStatusBar.gif"

            End With

        End Sub

        ''' <summary>
        ''' Grid images for the lookup: the sprite sheet path plus the two loading images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)

            With __ctrl

                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                __BuildControl__control88(.LoadingPanel)
                __BuildControl__control89(.LoadingPanelOnStatusBar)

            End With

        End Sub

        ''' <summary>
        ''' Same Editors/Loading.gif as __BuildControl__control80, set through a separate
        ''' assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Unlike __BuildControl__control79, this filter control image helper sets no sprite sheet
        ''' path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

            With __ctrl

                __BuildControl__control91(.LoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' Column headers get 10 px for both sorting image spacing and general image spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)

            With __ctrl

                .SortingImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(10)
                .ImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(10)

            End With

        End Sub

        ''' <summary>
        ''' Grid styles for the lookup: CSS postfix and path, then header spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)

            With __ctrl

                .CssPostfix = "PlasticBlue"
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                __BuildControl__control93(.Header)

            End With

        End Sub

        ''' <summary>
        ''' Text caption of the pager's All button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)

            With __ctrl

                .Text = "All"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)

            With __ctrl

                .Text = "Next >"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)

            With __ctrl

                .Text = "< Prev"

            End With

        End Sub

        ''' <summary>
        ''' Pager settings for the grid inside the lookup. Default images are turned off, and the
        ''' All, next and previous buttons get text captions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)

            With __ctrl

                .ShowDefaultImages = False
                ' The format holds only the number placeholder, so page 3 is shown as just 3, with
                ' no surrounding text.
                .CurrentPageNumberFormat = "{0}"
                __BuildControl__control96(.AllButton)
                __BuildControl__control97(.NextPageButton)
                __BuildControl__control98(.PrevPageButton)

            End With

        End Sub

        ''' <summary>
        ''' Routes the lookup's GridViewProperties to the pager settings helper; no other grid
        ''' property is changed here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)

            With __ctrl

                __BuildControl__control95(.SettingsPager)

            End With

        End Sub

        ''' <summary>
        ''' 25 px height for progress bars among the grid's editor styles.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)

            With __ctrl

                .Height = Global.System.Web.UI.WebControls.Unit.Pixel(25)

            End With

        End Sub

        ''' <summary>
        ''' 11 px spacing in the calendar header of the grid's editors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

            With __ctrl

                .Spacing = Global.System.Web.UI.WebControls.Unit.Pixel(11)

            End With

        End Sub

        ''' <summary>
        ''' Editor styles for the grid within the lookup: progress bar height and calendar header
        ''' spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)

            With __ctrl

                __BuildControl__control100(.ProgressBar)
                __BuildControl__control101(.CalendarHeader)

            End With

        End Sub

        ''' <summary>
        ''' Identical to __BuildControl__control68. This copy serves the grid lookup's validation
        ''' settings, so each copy must be edited on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

            With __ctrl

                .PaddingLeft = Global.System.Web.UI.WebControls.Unit.Pixel(4)

            End With

        End Sub

        ''' <summary>
        ''' Same 4 px image spacing as __BuildControl__control67, applied to the grid lookup's error
        ''' frame.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

            With __ctrl

                .ImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(4)
                __BuildControl__control104(.ErrorTextPaddings)

            End With

        End Sub

        ''' <summary>
        ''' Forwards the lookup's ValidationSettings to its error frame helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

            With __ctrl

                __BuildControl__control103(.ErrorFrameStyle)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxGridLookup, the widest chain in this class. It styles six
        ''' sub-objects: grid images, filter control images, grid styles, pager captions, editor
        ''' styles and validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control86(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup

            __ctrl = CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)

            With __ctrl

                ' The lookup sets its CSS path, sprite path and postfix on the control, then again
                ' on its grid styles and grid images through the helpers below.
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                .CssPostfix = "PlasticBlue"
                ' Each helper below writes only into the sub-object it receives, so their order
                ' does not change the final settings.
                __BuildControl__control87(.GridViewImages)
                __BuildControl__control90(.GridViewImagesFilterControl)
                __BuildControl__control92(.GridViewStyles)
                __BuildControl__control94(.GridViewProperties)
                __BuildControl__control99(.GridViewStylesEditors)
                __BuildControl__control102(.ValidationSettings)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Loading images for the standalone grid view. They use the same files as
        ''' __BuildControl__control88 and __BuildControl__control89 but are set through separate
        ''' helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/GridView/Loading.gif"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/GridView/gvLoadingOnStatusBar.gif"

            End With

        End Sub

        ''' <summary>
        ''' Grid view images: the sprite sheet plus the main and status bar loading images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)

            With __ctrl

                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                __BuildControl__control107(.LoadingPanel)
                __BuildControl__control108(.LoadingPanelOnStatusBar)

            End With

        End Sub

        ''' <summary>
        ''' Filter control loading image inside the grid view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Sets only the loading image on the grid view's filter control images, with no sprite
        ''' path, matching __BuildControl__control90.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

            With __ctrl

                __BuildControl__control110(.LoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' Same 10 px header spacings as __BuildControl__control93.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)

            With __ctrl

                .SortingImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(10)
                .ImageSpacing = Global.System.Web.UI.WebControls.Unit.Pixel(10)

            End With

        End Sub

        ''' <summary>
        ''' Grid view styles: postfix, CSS path and header spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)

            With __ctrl

                .CssPostfix = "PlasticBlue"
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                __BuildControl__control112(.Header)

            End With

        End Sub

        ''' <summary>
        ''' The pager caption helpers from here to __BuildControl__control116 repeat the lookup's
        ''' All, Next &gt; and &lt; Prev texts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)

            With __ctrl

                .Text = "All"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)

            With __ctrl

                .Text = "Next >"

            End With

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)

            With __ctrl

                .Text = "< Prev"

            End With

        End Sub

        ''' <summary>
        ''' Pager settings for the standalone grid view. The values match __BuildControl__control95,
        ''' including page 3 shown as 3 through the {0} format.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)

            With __ctrl

                .ShowDefaultImages = False
                .CurrentPageNumberFormat = "{0}"
                __BuildControl__control114(.AllButton)
                __BuildControl__control115(.NextPageButton)
                __BuildControl__control116(.PrevPageButton)

            End With

        End Sub

        ''' <summary>
        ''' 25 px progress bar height for grid view editors, as in __BuildControl__control100.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)

            With __ctrl

                .Height = Global.System.Web.UI.WebControls.Unit.Pixel(25)

            End With

        End Sub

        ''' <summary>
        ''' 11 px calendar header spacing, as in __BuildControl__control101.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

            With __ctrl

                .Spacing = Global.System.Web.UI.WebControls.Unit.Pixel(11)

            End With

        End Sub

        ''' <summary>
        ''' Editor styles for the grid view: progress bar and calendar header.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)

            With __ctrl

                __BuildControl__control118(.ProgressBar)
                __BuildControl__control119(.CalendarHeader)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxGridView. It mirrors the grid lookup chain without validation
        ''' settings, and its sprite path is set only on the Images object, not on the control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control105(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView

            __ctrl = CType(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)

            With __ctrl

                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .CssPostfix = "PlasticBlue"
                __BuildControl__control106(.Images)
                ' ImagesFilterControl gets only a loading image, with no sprite path.
                __BuildControl__control109(.ImagesFilterControl)
                __BuildControl__control111(.Styles)
                __BuildControl__control113(.SettingsPager)
                __BuildControl__control117(.StylesEditors)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Zero spacing for the headline's date element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)

            With __ctrl

                .Spacing = Global.System.Web.UI.WebControls.Unit.Pixel(0)

            End With

        End Sub

        ''' <summary>
        ''' 7 px spacing for the headline's header element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)

            With __ctrl

                .Spacing = Global.System.Web.UI.WebControls.Unit.Pixel(7)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxHeadline. The date position, tail position and CSS values are
        ''' written before the spacing helpers, and no setting here depends on another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control120(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline

            __ctrl = CType(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)

            With __ctrl

                .DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Bottom
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                .CssPostfix = "PlasticBlue"
                .TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
                __BuildControl__control121(.DateStyle)
                __BuildControl__control122(.HeaderStyle)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Border colour of the HTML editor's view area.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)

            With __ctrl

                ' Equal components of 204 give a light gray at full opacity, lighter than the 149
                ' gray of the form layout captions. The Byte casts accept it because 204 lies
                ' within 0 to 255.
                .Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer) _
                                                  , CType(CType(204, Byte), Integer) _
                                                  , CType(CType(204, Byte), Integer))

            End With

        End Sub

        ''' <summary>
        ''' HTML editor styles take the postfix and CSS path here, not on the ASPxHtmlEditor itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)

            With __ctrl

                .CssPostfix = "PlasticBlue"
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
                __BuildControl__control125(.ViewArea)

            End With

        End Sub

        ''' <summary>
        ''' The HTML editor's loading panel uses the GridView folder's Loading.gif, not the Editors
        ''' one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/GridView/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' HTML editor images: the sprite sheet plus the loading panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)

            With __ctrl

                .SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
                __BuildControl__control127(.LoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' Loading image for the HTML editor's file manager panel, taken from the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Tree node loading image, the same file that __BuildControl__control72 gives the
        ''' standalone file manager.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

            With __ctrl

                .Url = "~/App_Themes/PlasticBlue/Web/tvNodeLoading.gif"

            End With

        End Sub

        ''' <summary>
        ''' Forwards the HTML editor's file manager image set to its two loading image helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)

            With __ctrl

                __BuildControl__control129(.LoadingPanel)
                __BuildControl__control130(.FolderContainerNodeLoadingPanel)

            End With

        End Sub

        ''' <summary>
        ''' Theme entry for ASPxHtmlEditor: a fixed width, then styles, images and file manager
        ''' images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control123(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor

            __ctrl = CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)

            With __ctrl

                ' 752 px is the only control width set anywhere in this class.
                .Width = Global.System.Web.UI.WebControls.Unit.Pixel(752)
                __BuildControl__control124(.Styles)
                __BuildControl__control126(.Images)
                __BuildControl__control128(.ImagesFileManager)

            End With

            Return __ctrl

        End Function

        ''' <summary>
        ''' Theme entry for ASPxHyperLink, the shortest chain: only the CSS postfix and path, with
        ''' no nested helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control131(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink

            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxHyperLink)

            With __ctrl

                .CssPostfix = "PlasticBlue"
                .CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"

            End With

            Return __ctrl

        End Function

    End Class
End Namespace

' Applies the Office2010Blue theme to the HTML editor. The entry function fixes the editor's width
' and then delegates its image sets and style sets to helpers. Those helpers set loading images,
' the view area border colour and zero spacing in the status bar. Style sheet paths and the CSS
' postfix are set on the editor's Styles object rather than on the editor itself.
#Region "Imports"
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxHtmlEditor
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control97(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/HtmlEditor/Loading.gif"
    End Sub

    Private Sub __BuildControl__control96(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        With ctrl
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            ' The editor's own loading image comes from the HtmlEditor folder, while the file
            ' manager helpers below use images from the Web folder.
            __BuildControl__control97(.LoadingPanel)
        End With
    End Sub

    Private Sub __BuildControl__control99(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub

    Private Sub __BuildControl__control100(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/tvNodeLoading.gif"
    End Sub

    Private Sub __BuildControl__control98(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        __BuildControl__control99(ctrl.LoadingPanel)
        ' FolderContainerNodeLoadingPanel is reached through a CType to FileManagerImages, which
        ' throws at run time unless the images object is of that type.
        __BuildControl__control100(CType(ctrl,FileManagerImages).FolderContainerNodeLoadingPanel)
    End Sub

    Private Sub __BuildControl__control102(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        ' Opaque border colour for the editing area, built from red, green and blue bytes.
        ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(133,Byte), CType(158,Byte), CType(191,Byte))
    End Sub

    Private Sub __BuildControl__control101(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        With ctrl
            .CssPostfix = "Office2010Blue"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            __BuildControl__control102(.ViewArea)
        End With
    End Sub

    Private Sub __BuildControl__control103(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorEditorStyles)
        ' Zero spacing keeps edit buttons flush with their input inside the editor's dialogs and
        ' toolbars.
        ctrl.ButtonEditCellSpacing = 0
    End Sub

    Private Sub __BuildControl__control106(ByVal ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control105(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyle)
        With ctrl
            ' Tabs in the status bar get no gap between them, and the paddings helper zeroes every
            ' side through the single Padding property.
            .TabSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control106(.Paddings)
        End With
    End Sub

    Private Sub __BuildControl__control104(ByVal ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyles)
        __BuildControl__control105(ctrl.StatusBar)
    End Sub

    ''' <summary>
    ''' CType throws if the control is not an ASPxHtmlEditor; the same instance is returned.
    ''' </summary>
    Private Function __BuildControl__control95(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            ' A fixed 740 px width is applied to every editor that takes this skin, unless the
            ' page overrides it.
            .Width = New System.Web.UI.WebControls.Unit(740, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control96(.Images)
            __BuildControl__control98(.ImagesFileManager)
            __BuildControl__control101(.Styles)
            __BuildControl__control103(.StylesEditors)
            __BuildControl__control104(.StylesStatusBar)
        End With
        Return ctrl
    End Function


End Class
End Namespace

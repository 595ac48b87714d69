' Applies the Youthful look to DevExpress web controls: a title index, token box, track bar, tree
' list, tree view, upload control, validation summary, several scheduler editors, report viewer
' parts and a web chart. Each Function takes a plain Control, casts it to one concrete DevExpress
' type, sets style sheet paths and the CSS postfix on the control itself or on its Styles and
' Images objects, and returns the same instance. Nested style, image and settings objects are
' passed to small Subs that each assign a few literal values, some of them chaining into further
' Subs. No state is shared between the builders. A factory class at the end creates new Youthful
' instances through a shared method.
Imports System.Web.UI

Namespace ASP
	Partial Public Class Youthful
		Inherits System.Web.UI.PageTheme
		''' <summary>
		''' Fills the title index's Paddings object; it is called only from the title index builder
		''' below.
		''' </summary>
		Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
' The overall padding is zero and only the bottom side gets 15 pixels; left and right are restated
' as zero. The R suffix makes each amount a Double literal, as the Unit constructor expects.
__ctrl.Padding = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(15.0R, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
End Sub
Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
' The three-argument FromArgb takes red, green and blue and makes the colour fully opaque. Each
' value is converted to Byte and then to Integer, so a literal outside 0 to 255 would not convert.
__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(181,Byte),Integer), CType(CType(144,Byte),Integer))
End Sub
Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
' The loading image comes from the theme's Web folder, while the editor-style controls further
' down use the Editors folder.
__ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
End Sub
Private Function __BuildControl__control283(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' CType throws InvalidCastException if the control is not an ASPxTitleIndex. The cast only changes
' the static type, so the object returned at the end is the same one passed in.
Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
' Both paths keep a {0} placeholder instead of a fixed folder, and the same two pattern strings
' are reused by every control in this file.
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
' The Youthful postfix is set on every control and Styles object here, alongside the style sheet
' paths.
__ctrl.CssPostfix = "Youthful"
__ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.IndexPanelSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
' With Bottom, the loading image is placed below the loading text; the same choice is made for
' every control here that sets this property.
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control284(__ctrl.FilterBox)
__BuildControl__control285(__ctrl.ColumnStyle)
__BuildControl__control287(__ctrl.IndexPanelSeparatorStyle)
__BuildControl__control288(__ctrl.IndexPanel)
__BuildControl__control289(__ctrl.IndexPanelStyle)
__BuildControl__control291(__ctrl.ItemStyle)
__BuildControl__control293(__ctrl.ColumnSeparatorStyle)
__BuildControl__control295(__ctrl.GroupContentStyle)
__BuildControl__control297(__ctrl.BackToTopStyle)
' Each call hands one nested object to its own helper; the last three helpers are the padding,
' disabled colour and loading image Subs defined just above.
__BuildControl__control299(__ctrl.Paddings)
__BuildControl__control300(__ctrl.DisabledStyle)
__BuildControl__control301(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
End Sub
''' <summary>
''' Sets a 4-pixel gap beside the error image, then gives the error text 4 pixels of left padding
''' through the Paddings helper.
''' </summary>
Private Sub __BuildControl__control304(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
__BuildControl__control305(__ctrl.ErrorTextPaddings)
End Sub
''' <summary>
''' ValidationSettings is only a carrier here: the error frame style is its only part that changes.
''' </summary>
Private Sub __BuildControl__control303(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
__BuildControl__control304(__ctrl.ErrorFrameStyle)
End Sub
Private Sub __BuildControl__control306(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
End Sub
Private Function __BuildControl__control302(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' Unlike the title index, the token box sets no spacing of its own; it gets validation styling and
' the Editors loading image.
Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control303(__ctrl.ValidationSettings)
__BuildControl__control306(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
''' <summary>
''' The track bar gets only the three shared theme settings and no nested objects.
''' </summary>
Private Function __BuildControl__control307(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
Return __ctrl
End Function
''' <summary>
''' The tree list takes its CSS path and postfix on its Styles object rather than on the control.
''' </summary>
Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
End Sub
Private Sub __BuildControl__control311(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/TreeList/Loading.gif"
End Sub
''' <summary>
''' The sprite path sits on the Images object, which also owns the loading-panel image set by the
''' helper above.
''' </summary>
Private Sub __BuildControl__control310(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__BuildControl__control311(__ctrl.LoadingPanel)
End Sub
''' <summary>
''' The tree list keeps its loading-panel text in a settings object separate from the image, which
''' is set through Images.LoadingPanel.
''' </summary>
Private Sub __BuildControl__control312(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsLoadingPanel)
__ctrl.Text = ""
End Sub
Private Sub __BuildControl__control313(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
' A composite format string with one placeholder shows the current page number alone; for page 3
' the pager text is 3.
__ctrl.CurrentPageNumberFormat = "{0}"
End Sub
''' <summary>
''' The four helpers write four different sub-objects, so running them in another order gives the
''' same result.
''' </summary>
Private Function __BuildControl__control308(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
__BuildControl__control309(__ctrl.Styles)
__BuildControl__control310(__ctrl.Images)
__BuildControl__control312(__ctrl.SettingsLoadingPanel)
__BuildControl__control313(__ctrl.SettingsPager)
Return __ctrl
End Function
Private Sub __BuildControl__control315(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
__ctrl.CssPostfix = "Youthful"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
End Sub
Private Sub __BuildControl__control317(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
End Sub
Private Sub __BuildControl__control318(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Web/tvNodeLoading.gif"
End Sub
''' <summary>
''' Two loading images are set: one for the whole tree view panel and one shown on a node while it
''' loads.
''' </summary>
Private Sub __BuildControl__control316(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__BuildControl__control317(__ctrl.LoadingPanel)
__BuildControl__control318(__ctrl.NodeLoadingPanel)
End Sub
Private Function __BuildControl__control314(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' Like the tree list, the tree view is styled through its Styles and Images objects rather than on
' the control.
Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
__BuildControl__control315(__ctrl.Styles)
__BuildControl__control316(__ctrl.Images)
Return __ctrl
End Function
Private Function __BuildControl__control319(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The upload control gets only the three shared theme settings.
Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
__ctrl.CssPostfix = "Youthful"
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
Return __ctrl
End Function
Private Function __BuildControl__control320(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The validation summary takes no sprite path, only the style sheet path and postfix.
Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
Return __ctrl
End Function
Private Sub __BuildControl__control324(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
End Sub
Private Sub __BuildControl__control323(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
__BuildControl__control324(__ctrl.ErrorTextPaddings)
End Sub
''' <summary>
''' Same error frame values as the token box chain, but through separate Subs, so changing one
''' editor's error spacing needs the matching chain edited for each editor.
''' </summary>
Private Sub __BuildControl__control322(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
__BuildControl__control323(__ctrl.ErrorFrameStyle)
End Sub
Private Sub __BuildControl__control325(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
End Sub
Private Function __BuildControl__control321(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The month editor follows the token box pattern: shared theme settings, bottom loading image,
' validation error styling and the Editors loading image.
Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control322(__ctrl.ValidationSettings)
__BuildControl__control325(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
Private Function __BuildControl__control326(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
' The recurrence type editor gets a 4-pixel gap beside its text and has no validation or
' loading-image settings here.
__ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
Return __ctrl
End Function
''' <summary>
''' Only the sprite path is set on the document map's tree view images; no loading images are given
''' for it.
''' </summary>
Private Sub __BuildControl__control328(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
End Sub
Private Function __BuildControl__control327(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The document map sets its style sheet path directly but its sprite path on its Images object.
Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__BuildControl__control328(__ctrl.Images)
Return __ctrl
End Function
Private Function __BuildControl__control329(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
Return __ctrl
End Function
Private Sub __BuildControl__control331(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
__ctrl.CssPostfix = "Youthful"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
End Sub
Private Sub __BuildControl__control332(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
End Sub
Private Function __BuildControl__control330(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The report toolbar is styled entirely through its Styles and Images objects.
Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
__BuildControl__control331(__ctrl.Styles)
__BuildControl__control332(__ctrl.Images)
Return __ctrl
End Function
Private Sub __BuildControl__control334(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
' Equal red, green and blue values give a neutral grey for the report viewer's loading text.
__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer), CType(CType(48,Byte),Integer))
End Sub
Private Sub __BuildControl__control335(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
End Sub
Private Function __BuildControl__control333(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The report viewer sets all three theme paths on itself and also styles its loading panel text
' and image.
Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control334(__ctrl.LoadingPanelStyle)
__BuildControl__control335(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
Private Sub __BuildControl__control337(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
' The chart's loading image comes from the theme's Chart folder.
__ctrl.Url = "~/App_Themes/Youthful/Chart/Loading.gif"
End Sub
Private Function __BuildControl__control336(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' The web chart takes no sprite path, only the style sheet path, postfix, loading image and its
' position.
Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control337(__ctrl.LoadingPanelImage)
Return __ctrl
End Function

Private Sub __BuildControl__control341(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
End Sub
''' <summary>
''' Third copy of the error frame chain, used by the week days editor.
''' </summary>
Private Sub __BuildControl__control340(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
__BuildControl__control341(__ctrl.ErrorTextPaddings)
End Sub
Private Sub __BuildControl__control339(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
__BuildControl__control340(__ctrl.ErrorFrameStyle)
End Sub
Private Sub __BuildControl__control342(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
End Sub
Private Function __BuildControl__control338(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' Same pattern as the month editor: shared theme settings, validation styling and the Editors
' loading image.
Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control339(__ctrl.ValidationSettings)
__BuildControl__control342(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
Private Sub __BuildControl__control346(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
__ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
End Sub
''' <summary>
''' Fourth copy of the error frame chain, used by the week-of-month editor.
''' </summary>
Private Sub __BuildControl__control345(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
__ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
__BuildControl__control346(__ctrl.ErrorTextPaddings)
End Sub
Private Sub __BuildControl__control344(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
__BuildControl__control345(__ctrl.ErrorFrameStyle)
End Sub
Private Sub __BuildControl__control347(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
End Sub
Private Function __BuildControl__control343(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
' Same pattern as the week days editor; only the cast target type differs.
Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
__ctrl.CssPostfix = "Youthful"
__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
__BuildControl__control344(__ctrl.ValidationSettings)
__BuildControl__control347(__ctrl.LoadingPanelImage)
Return __ctrl
End Function
End Class
End Namespace
Namespace __ASP
''' <summary>
''' Gives a way to create the Youthful theme through a shared function without calling its
''' constructor directly.
''' </summary>
Friend Class FastObjectFactory_app_theme_youthful
	''' <summary>
	''' The private constructor stops code outside this class from creating a factory instance, so
	''' only the shared member is usable.
	''' </summary>
	Private Sub New()
	End Sub
	''' <summary>
	''' Each call builds a new Youthful instance and returns it typed as Object, so callers must
	''' cast it to use theme members.
	''' </summary>
	Public Shared Function Create_ASP_Youthful() As Object
		Dim theObject as New ASP.Youthful()
		Return theObject
	End Function
End Class
End Namespace

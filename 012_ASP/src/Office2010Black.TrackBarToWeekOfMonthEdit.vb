' Applies one visual theme to a set of DevExpress web controls: a track bar, a tree list, a tree
' view, an upload control, a validation summary, four scheduler editors, report document map,
' parameters panel, toolbar and viewer, and a web chart. Each Function builder takes a plain
' Control, casts it to one concrete control type, and sets CSS file, CSS postfix and sprite paths
' on the control itself or on its Styles and Images objects. Sub helpers then fill the nested
' style, image and settings objects they are handed, and the Function returns the same instance.
' No builder keeps state; they share only the literal paths and the postfix string they repeat.
' Option Strict On is why every value is converted explicitly, as in the Color.FromArgb arguments.
Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Data.Utils
Imports DevExpress.Web.ASPxClasses
Imports System.Drawing
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web
Imports DevExpress.Web.ASPxTreeView

Namespace ASP
    
    Partial Public Class Office2010Black
        Inherits System.Web.UI.PageTheme
        
        #Region "#controlbuilder"
        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger treat the method as non-user code.
        ''' This builder sets the track bar's three theme values straight on the control, with no
        ''' nested helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control294(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
            ' CType throws InvalidCastException if the control is another type. A Nothing argument
            ' passes the cast and then fails with NullReferenceException on the first property
            ' set.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
            ' The {0} is a composite-format placeholder, so the folder between Office2010Black and
            ' the file name is left open for whatever value the path is later formatted with. The
            ' same literal repeats in every builder below, so moving the theme folder means
            ' editing each copy.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            ' The postfix is the same theme name used in the paths; renaming the theme needs both
            ' changed together in every builder.
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' A Unit of 5 with UnitType.Pixel renders as "5px". It affects only the tree list's
            ' loading panel, because __BuildControl__control296 passes in its own LoadingPanel
            ' style object.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListAlternatingNodeStyle)
            ' The brackets escape the keyword True so it can name the enum member. Setting True
            ' instead of leaving DefaultBoolean.Default switches the alternating node style on
            ' explicitly.
            __ctrl.Enabled = DevExpress.Utils.DefaultBoolean.[True]
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
            ' The tree list gets its CSS path and postfix through its Styles object, since
            ' __BuildControl__control295 sets none on the control itself.
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control297(__ctrl.LoadingPanel)
            Me.__BuildControl__control298(__ctrl.AlternatingNode)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
            ' A cell spacing of 0 removes the gap between cells of button editors inside the tree
            ' list, because the tree list builder passes its StylesEditors here.
            __ctrl.ButtonEditCellSpacing = 0
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            ' The current page number is black while the page numbers, summary, ellipsis and
            ' page-size item are white, so the current page stands out by color alone. Changing
            ' one of these colors alone loses that contrast.
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control302(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            ' __BuildControl__control302, 303 and 304 have identical bodies, but each receives a
            ' distinct PagerTextStyle from __BuildControl__control300, so editing one recolors
            ' only that pager part.
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control303(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control304(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyles)
            ' Each pager part has its own style object on PagerStyles, so these five calls touch
            ' separate objects.
            Me.__BuildControl__control301(__ctrl.CurrentPageNumber)
            Me.__BuildControl__control302(__ctrl.PageNumber)
            Me.__BuildControl__control303(__ctrl.Summary)
            Me.__BuildControl__control304(__ctrl.Ellipsis)
            Me.__BuildControl__control305(__ctrl.PageSizeItem)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control307(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' The tree list's loading image comes from the TreeList folder. The tree view,
            ' scheduler editors and report viewer use the Web folder, and the chart uses the Chart
            ' folder.
            __ctrl.Url = "~/App_Themes/Office2010Black/TreeList/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control306(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
            ' For the tree list, the sprite path sits on TreeListImages rather than on the
            ' control, next to the loading-panel image that __BuildControl__control307 sets.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control307(__ctrl.LoadingPanel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control308(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
            ' VB keywords are case-insensitive, so lowercase true is the Boolean True here.
            __ctrl.SuppressOuterGridLines = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control309(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
            ' As a composite format string, "{0}" keeps only the formatted value with no
            ' surrounding text, so page 3 shows as "3".
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control295(ByVal ctrl As Control) As Control
            ' The tree list builder sets no paths directly. It hands six sub-objects to helpers
            ' and returns the instance it received.
            Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
            Me.__BuildControl__control296(__ctrl.Styles)
            Me.__BuildControl__control299(__ctrl.StylesEditors)
            Me.__BuildControl__control300(__ctrl.StylesPager)
            Me.__BuildControl__control306(__ctrl.Images)
            Me.__BuildControl__control308(__ctrl.Settings)
            Me.__BuildControl__control309(__ctrl.SettingsPager)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control311(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
            ' As with the tree list, the tree view's CSS path and postfix go on its Styles object,
            ' not on the control.
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control313(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control314(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' Node loading uses its own tvNodeLoading.gif, separate from the whole-control
            ' Loading.gif set by __BuildControl__control313. The two images can therefore differ.
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/tvNodeLoading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control312(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control313(__ctrl.LoadingPanel)
            Me.__BuildControl__control314(__ctrl.NodeLoadingPanel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control310(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
            ' The tree view builder delegates everything: styles to one helper, and images,
            ' including both loading images, to another.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
            Me.__BuildControl__control311(__ctrl.Styles)
            Me.__BuildControl__control312(__ctrl.Images)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control315(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control316(ByVal ctrl As Control) As Control
            ' The validation summary gets a CSS path and postfix but no sprite path, unlike the
            ' upload control above it.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control318(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' This body matches __BuildControl__control297 but targets the month editor's loading
            ' panel, so the two 5-pixel spacings can be changed independently.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control319(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control317(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
            ' The month editor follows the pattern shared by the week-days and week-of-month
            ' editors: three theme values on the control, then the loading panel's spacing and its
            ' Web/Loading.gif image.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control318(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control319(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control320(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
            ' Unlike the other three scheduler editors, the recurrence type editor sets no loading
            ' panel style or image.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control322(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            ' Only the sprite path is set on these TreeViewImages, which belong to the report
            ' document map, not to an ASPxTreeView.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control321(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
            ' The document map's images use the tree view image type, but no loading images are
            ' set for it here.
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control322(__ctrl.Images)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control323(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control326(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)
            ' A cell spacing of 0 removes gaps inside the report toolbar's combo box.
            __ctrl.CellSpacing = 0
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control325(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            Me.__BuildControl__control326(__ctrl.ComboBoxStyle)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control327(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control324(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
            ' The report toolbar, like the tree view, takes its CSS values through Styles and its
            ' sprite path through Images.
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
            Me.__BuildControl__control325(__ctrl.Styles)
            Me.__BuildControl__control327(__ctrl.Images)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control330(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' With 10 px top and bottom and 14 px left and right, the panel content box grows 28
            ' px wider and 20 px taller. The 1 px border from __BuildControl__control331 adds 2 px
            ' more in each direction.
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control331(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            ' Three-argument FromArgb sets alpha to 255, so equal channels of 117 give an opaque
            ' mid gray. Under Option Strict, a constant outside 0 to 255 in CType(..., Byte) would
            ' not compile.
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(117,Byte),Integer), CType(CType(117,Byte),Integer))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control329(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' Channels of 60 give a darker gray than the 117 border, so the loading text is darker
            ' than its frame.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer))
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control330(__ctrl.Paddings)
            Me.__BuildControl__control331(__ctrl.Border)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control332(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control328(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
            ' The report viewer builder sets its three theme values, then styles the loading panel
            ' and points its image at the shared Web/Loading.gif.
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control329(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control332(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control334(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Chart/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control335(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control333(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
            ' The chart gets a CSS path and postfix but no sprite path. Its loading image comes
            ' from the Chart folder and is set before the style, on a separate object.
            __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Me.__BuildControl__control334(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control335(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control337(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control338(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control336(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
            ' The week-days editor repeats the month editor's setup with its own style and image
            ' objects.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control337(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control338(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control340(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control341(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control339(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
            ' The week-of-month editor uses the same setup again. Its helpers
            ' __BuildControl__control340 and 341 only affect this control's loading panel.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            Me.__BuildControl__control340(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control341(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        #End Region
    End Class
    
End Namespace

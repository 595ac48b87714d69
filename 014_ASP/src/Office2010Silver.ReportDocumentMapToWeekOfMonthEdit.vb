' Applies the Office2010Silver skin to DevExpress report, chart and scheduler controls by setting
' CSS, sprite and loading-panel properties on them. Each Function takes a plain Control, casts it
' to one control type with CType, sets that control's own theme properties, then hands its
' sub-objects (Images, Styles, LoadingPanelStyle, LoadingPanelImage) to small Subs that change
' those objects in place. The Functions return the same instance they were given. A separate
' factory class builds the theme object itself.
Imports System.Web.UI
Imports DevExpress.Web.ASPxTreeView

Namespace ASP
Partial Public Class Office2010Silver
	Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Called only from the document map builder with that control's Images object, so the sprite
    ''' path lands on the map's tree images rather than on the map.
    ''' </summary>
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)

__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

    End Sub
    ''' <summary>
    ''' CType throws InvalidCastException if the control is not a ReportDocumentMap, so callers must
    ''' pair this method with the right control type.
    ''' </summary>
    Private Function __BuildControl__control280(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
        __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportDocumentMap)

__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"

        Me.__BuildControl__control281(__ctrl.Images)


        Return __ctrl
    End Function
    ''' <summary>
    ''' Unlike the document map, the parameters panel takes its sprite path directly on the control
    ''' and has no sub-object helper.
    ''' </summary>
    Private Function __BuildControl__control282(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
        __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportParametersPanel)


__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"
__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

        Return __ctrl
    End Function
    ''' <summary>
    ''' Zero spacing removes the gap between cells of the toolbar combo box; it is reached only
    ''' through the toolbar styles helper.
    ''' </summary>
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)

__ctrl.CellSpacing = 0

    End Sub
    ''' <summary>
    ''' The CSS file and postfix go on the toolbar's Styles object here, since the toolbar builder
    ''' sets nothing on the toolbar control itself.
    ''' </summary>
    Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)

__ctrl.CssPostfix = "Office2010Silver"
__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
Me.__BuildControl__control285(__ctrl.ComboBoxStyle)

    End Sub
    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)

__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

    End Sub
    ''' <summary>
    ''' All of the toolbar's theme settings reach it through its Styles and Images sub-objects, in
    ''' that order.
    ''' </summary>
    Private Function __BuildControl__control283(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
        __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportToolbar)


        Me.__BuildControl__control284(__ctrl.Styles)

        Me.__BuildControl__control286(__ctrl.Images)


        Return __ctrl
    End Function
    ''' <summary>
    ''' Vertical padding is 10 pixels and horizontal is 14, so the loading panel is wider around its
    ''' content than it is tall.
    ''' </summary>
    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

__ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(10)
__ctrl.PaddingRight = System.Web.UI.WebControls.Unit.Pixel(14)
__ctrl.PaddingBottom = System.Web.UI.WebControls.Unit.Pixel(10)
__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(14)

    End Sub
    ''' <summary>
    ''' One-pixel solid border around the report viewer's loading panel, with its colour given as
    ''' RGB components.
    ''' </summary>
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)

__ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(1)
__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
__ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(141, Byte), Integer))

    End Sub
    ''' <summary>
    ''' Only the report viewer's loading panel gets a fore colour, padding and border; the chart and
    ''' scheduler panels get just the 5-pixel image spacing.
    ''' </summary>
    Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(104, Byte), Integer))
__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
Me.__BuildControl__control289(__ctrl.Paddings)
Me.__BuildControl__control290(__ctrl.Border)

    End Sub
    Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

__ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    ''' <summary>
    ''' The viewer gets its CSS and sprite paths first, then its loading panel style and image
    ''' through the two helpers.
    ''' </summary>
    Private Function __BuildControl__control287(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
        __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ReportViewer)


__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"
__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

        Me.__BuildControl__control288(__ctrl.LoadingPanelStyle)

        Me.__BuildControl__control291(__ctrl.LoadingPanelImage)


        Return __ctrl
    End Function
    ''' <summary>
    ''' The chart points at the Chart folder's Loading.gif, while the viewer and both scheduler
    ''' editors use the one in the Web folder.
    ''' </summary>
    Private Sub __BuildControl__control293(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

__ctrl.Url = "~/App_Themes/Office2010Silver/Chart/Loading.gif"

    End Sub
    Private Sub __BuildControl__control294(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)

    End Sub
    ''' <summary>
    ''' No SpriteCssFilePath is set for the chart, only the CSS file and postfix.
    ''' </summary>
    Private Function __BuildControl__control292(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
        __ctrl = CType(ctrl, DevExpress.XtraCharts.Web.WebChartControl)


__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"

        Me.__BuildControl__control293(__ctrl.LoadingPanelImage)

        Me.__BuildControl__control294(__ctrl.LoadingPanelStyle)


        Return __ctrl
    End Function
    Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)

    End Sub
    Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

__ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    ''' <summary>
    ''' The week-days editor follows the same pattern as the viewer but styles its loading panel
    ''' with spacing only.
    ''' </summary>
    Private Function __BuildControl__control295(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)


__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"
__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

        Me.__BuildControl__control296(__ctrl.LoadingPanelStyle)

        Me.__BuildControl__control297(__ctrl.LoadingPanelImage)


        Return __ctrl
    End Function
    Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

__ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)

    End Sub
    Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

__ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"

    End Sub
    ''' <summary>
    ''' Same settings as the week-days editor, applied to WeekOfMonthEdit through its own pair of
    ''' helpers.
    ''' </summary>
    Private Function __BuildControl__control298(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)


__ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
__ctrl.CssPostfix = "Office2010Silver"
__ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"

        Me.__BuildControl__control299(__ctrl.LoadingPanelStyle)

        Me.__BuildControl__control300(__ctrl.LoadingPanelImage)


        Return __ctrl
    End Function
End Class
End Namespace
Namespace __ASP
''' <summary>
''' The private constructor leaves the shared method as the only entry point. That method builds a
''' new theme instance on each call and returns it typed as Object, so the caller must cast it.
''' </summary>
Class FastObjectFactory_app_theme_office2010silver
    Private Sub New()
    End Sub
    Public Shared Function Create_ASP_Office2010Silver() As Object
        Dim o As Object = New ASP.Office2010Silver()
        Return o
    End Function
End Class
End Namespace

' Applies Office2010Blue skin settings to DevExpress scheduler, report, tree view and chart
' controls inside an ASP.NET page theme. Each Function receives a control, casts it to the
' expected DevExpress type, and sets its CSS file, CSS postfix and usually its sprite file. It
' then passes nested style, image, padding or border objects to a Sub that fills them in place.
' The Function returns the same object it received. The Subs keep no state of their own and touch
' only the object they are given, so calls for different controls are independent.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Namespace ASP

    Partial Public Class [Office2010Blue]
        Inherits System.Web.UI.PageTheme
        #Region "#control284"
        ''' <summary>
        ''' Casts to MonthEdit and sets the three theme paths. The loading panel style and image are
        ''' reached through an ASPxAutoCompleteBoxBase cast, and that cast succeeds only because
        ''' MonthEdit is usable as that type.
        ''' </summary>
        Private Function [__BuildControl__control288](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    ' CType throws InvalidCastException if ctrl is a different control type. A Nothing argument
    ' passes the cast but then fails with NullReferenceException on the first property set.
    Dim [__ctrl] As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
    ' The path keeps a {0} placeholder instead of a fixed folder, so the same string is reused
    ' unchanged by every control in this theme.
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    __BuildControl__control289(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelStyle)
    __BuildControl__control290(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
    Return [__ctrl]
    End Function
#End region
#Region "#control285"
''' <summary>
''' RecurrenceTypeEdit gets only the three path settings and no nested style or image setup.
''' </summary>
Private Function [__BuildControl__control291](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    Return [__ctrl]
    End Function
#End region
#Region "#control287"
''' <summary>
''' Called only from the ReportDocumentMap builder for its Images collection. It mutates the object
''' passed in and returns nothing.
''' </summary>
Private Sub [__BuildControl__control293]( ByVal __ctrl as DevExpress.Web.ASPxTreeView.TreeViewImages)
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
End Sub
#End region
#Region "#control286"
Private Function [__BuildControl__control292](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    ' Images is configured in place through its property reference, so nothing needs to be
    ' assigned back.
    __BuildControl__control293([__ctrl].Images)
    Return [__ctrl]
    End Function
#End region
#Region "#control288"
Private Function [__BuildControl__control294](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    Return [__ctrl]
    End Function
#End region
#Region "#control289"
''' <summary>
''' CellSpacing 0 is applied to the toolbar combo box style, which is reached only through the
''' ReportToolbarStyles builder below.
''' </summary>
Private Sub [__BuildControl__control297]( ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)
    [__ctrl].CellSpacing = 0
End Sub
#End region
#Region "#control290"
Private Sub [__BuildControl__control298]( ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarImages)
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
End Sub
#End region
#Region "#control291"
''' <summary>
''' Sets the postfix and CSS file on the toolbar styles object, then passes its ComboBoxStyle to the
''' cell-spacing helper.
''' </summary>
Private Sub [__BuildControl__control296]( ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarStyles)
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    __BuildControl__control297([__ctrl].ComboBoxStyle)
End Sub
#End region
#Region "#control292"
''' <summary>
''' ReportToolbar sets no paths on itself. All of its theming flows through its Styles and Images
''' objects via the two helper Subs.
''' </summary>
Private Function [__BuildControl__control295](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
    __BuildControl__control296([__ctrl].Styles)
    __BuildControl__control298([__ctrl].Images)
    Return [__ctrl]
    End Function
#End region
#Region "#control293"
''' <summary>
''' Gives 10 px top and bottom and 14 px left and right. This is the padding of the ReportViewer
''' loading panel.
''' </summary>
Private Sub [__BuildControl__control301]( ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
    With [__ctrl]
        .PaddingTop = new System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.[Pixel])
        .PaddingRight = new System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.[Pixel])
        .PaddingBottom = new System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.[Pixel])
        .PaddingLeft = new System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.[Pixel])
    End With
End Sub
#End region
#Region "#control294"
''' <summary>
''' A 1 px solid border. Width, style and color are all set, so no part of the border is left at its
''' default.
''' </summary>
Private Sub [__BuildControl__control302]( ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
    With [__ctrl]
        .BorderWidth = new System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.[Pixel])
        .BorderStyle = System.Web.UI.WebControls.BorderStyle.[Solid]
        ' Each color component is converted through Byte before widening to Integer, so each must
        ' lie in 0 to 255. Alpha is not given and comes out fully opaque.
        .BorderColor = System.Drawing.Color.FromArgb(CType(CType(133,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(191,Byte),Integer))
    End With
End Sub
#End region
#Region "#control295"
''' <summary>
''' Only the ReportViewer loading panel gets a fore color, padding and border. The chart,
''' WeekDaysEdit and WeekOfMonthEdit panels below set only the 5 px image spacing.
''' </summary>
Private Sub [__BuildControl__control300]( ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
    With [__ctrl]
        .ForeColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(57,Byte),Integer), CType(CType(91,Byte),Integer))
        .ImageSpacing = new System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.[Pixel])
        __BuildControl__control301(.Paddings)
        __BuildControl__control302(.Border)
    End With
End Sub
#End region
#Region "#control296"
''' <summary>
''' Points at the Web folder's Loading.gif. The chart builder instead uses a separate Chart folder
''' image.
''' </summary>
Private Sub [__BuildControl__control303]( ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
    With [__ctrl]
        .Url="~/App_Themes/Office2010Blue/Web/Loading.gif"
    End With
End Sub
#End region
#Region "#control297"
''' <summary>
''' Sets the paths, then the loading panel style (with its paddings and border) and the loading
''' panel image. The two helpers write different objects, so their order does not change the result.
''' </summary>
Private Function [__BuildControl__control299](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    __BuildControl__control300([__ctrl].LoadingPanelStyle)
    __BuildControl__control303([__ctrl].LoadingPanelImage)
    Return [__ctrl]
    End Function
#End region
#Region "#control298"
''' <summary>
''' Loading image used only by the WebChartControl builder.
''' </summary>
Private Sub [__BuildControl__control305]( ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
    With [__ctrl]
        .Url="~/App_Themes/Office2010Blue/Chart/Loading.gif"
    End With
End Sub
#End region
#Region "#control299"
Private Sub [__BuildControl__control306]( ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
    With [__ctrl]
        .ImageSpacing = new System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.[Pixel])
    End With
End Sub
#End region
#Region "#control300"
''' <summary>
''' WebChartControl gets a CSS file and postfix but no sprite path. Its loading image is set before
''' its style, and both are independent objects.
''' </summary>
Private Function [__BuildControl__control304](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    __BuildControl__control305([__ctrl].LoadingPanelImage)
    __BuildControl__control306([__ctrl].LoadingPanelStyle)
    Return [__ctrl]
    End Function
#End region
#Region "#control301"
''' <summary>
''' Loading panel spacing for WeekDaysEdit. It has the same value as the chart and WeekOfMonthEdit
''' helpers but is kept as its own Sub.
''' </summary>
Private Sub [__BuildControl__control308]( ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
    With [__ctrl]
        .ImageSpacing = new System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.[Pixel])
    End With
End Sub
#End region
#Region "#control302"
Private Sub [__BuildControl__control309]( ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
    With [__ctrl]
        .Url="~/App_Themes/Office2010Blue/Web/Loading.gif"
    End With
End Sub
#End region
#Region "#control303"
''' <summary>
''' Follows the same pattern as the MonthEdit builder: three paths, then the loading style and image
''' through the ASPxAutoCompleteBoxBase cast.
''' </summary>
Private Function [__BuildControl__control307](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    __BuildControl__control308(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelStyle)
    __BuildControl__control309(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
    Return [__ctrl]
    End Function
#End region
#Region "#control304"
''' <summary>
''' Loading panel spacing for WeekOfMonthEdit only. It is called from the builder that follows.
''' </summary>
Private Sub [__BuildControl__control311]( ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
    With [__ctrl]
        .ImageSpacing = new System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.[Pixel])
    End With
End Sub
#End region
#Region "#control305"
Private Sub [__BuildControl__control312]( ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
    With [__ctrl]
        .Url="~/App_Themes/Office2010Blue/Web/Loading.gif"
    End With
End Sub
#End region
#Region "#control306"
''' <summary>
''' Same steps as the WeekDaysEdit builder, using its own pair of helper Subs for the loading style
''' and the Web Loading.gif image.
''' </summary>
Private Function [__BuildControl__control310](ByVal ctrl as System.Web.UI.Control) as SYstem.Web.UI.Control
    Dim [__ctrl] As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
    [__ctrl].CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
    [__ctrl].CssPostfix = "Office2010Blue"
    [__ctrl].SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    __BuildControl__control311(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelStyle)
    __BuildControl__control312(CType([__ctrl],DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
    Return [__ctrl]
    End Function
#End region
End Class
End Namespace

' Applies one visual theme to four kinds of controls: a report viewer, a web chart, and two
' scheduler editors. Each Function casts the incoming control to its concrete type, sets its CSS
' path templates and postfix, and hands the control's loading-panel style and image objects to
' small Subs that set spacing, colour and image URL. The same control instance is then returned. A
' separate Friend class exposes a shared method that creates a new instance of the theme class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class DevEx
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' Sets the loading panel's text colour and image spacing, then passes its Paddings and
        ''' Border objects on to two further builder methods of this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' The three-argument FromArgb gives an opaque colour. Each component is converted to
            ' Byte, so every value must stay within 0 to 255.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(88,Byte),CType(94,Byte),CType(104,Byte))
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control290(__ctrl.Paddings)
            Me.__BuildControl__control291(__ctrl.Border)
        End Sub
        
        ''' <summary>
        ''' Gives the report viewer's loading image an app-relative "~" URL, which resolves against
        ''' the application root rather than the page's folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' CType throws InvalidCastException if ctrl is not a ReportViewer. The object returned is
        ''' the same one passed in, now styled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control288(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim styleTarget As DevExpress.XtraReports.Web.ReportViewer
            styleTarget = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
            ' The same "{0}" path templates and "DevEx" postfix are repeated verbatim in all four
            ' style functions, so a change to the theme folder must be made in each of them.
            styleTarget.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            styleTarget.CssPostfix = "DevEx"
            styleTarget.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            Me.__BuildControl__control289(styleTarget.LoadingPanelStyle)
            Me.__BuildControl__control292(styleTarget.LoadingPanelImage)
            Return styleTarget
        End Function
        
        ''' <summary>
        ''' The chart is the only control here whose loading image comes from the Chart folder; the
        ''' other three use the Web folder's Loading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control294(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Chart/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' The chart's loading style only sets spacing, with no foreground colour, unlike the
        ''' report viewer's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control295(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control293(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim styleTarget As DevExpress.XtraCharts.Web.WebChartControl
            styleTarget = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
            ' The chart gets no SpriteCssFilePath, unlike the other three controls.
            styleTarget.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            styleTarget.CssPostfix = "DevEx"
            Me.__BuildControl__control294(styleTarget.LoadingPanelImage)
            Me.__BuildControl__control295(styleTarget.LoadingPanelStyle)
            Return styleTarget
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Styles a WeekDaysEdit the same way as the report viewer, except that its loading panel
        ''' gets only image spacing and no colour, paddings or border.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control296(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim styleTarget As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
            styleTarget = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            styleTarget.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            styleTarget.CssPostfix = "DevEx"
            styleTarget.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            Me.__BuildControl__control297(styleTarget.LoadingPanelStyle)
            Me.__BuildControl__control298(styleTarget.LoadingPanelImage)
            Return styleTarget
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Applies the same steps as the WeekDaysEdit function to a WeekOfMonthEdit. The cast fails
        ''' for any other control type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control299(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim styleTarget As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
            styleTarget = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            styleTarget.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
            styleTarget.CssPostfix = "DevEx"
            styleTarget.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
            Me.__BuildControl__control300(styleTarget.LoadingPanelStyle)
            Me.__BuildControl__control301(styleTarget.LoadingPanelImage)
            Return styleTarget
        End Function
    End Class
End Namespace

Namespace __ASP
    
    ''' <summary>
    ''' The Private constructor means this class cannot be instantiated from outside itself; it is
    ''' used only through its Shared method.
    ''' </summary>
    Friend Class FastObjectFactory_app_theme_devex
        
        Private Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each call builds a new DevEx theme object and returns it typed as Object, so callers
        ''' must cast it to use it.
        ''' </summary>
        Public Shared Function Create_ASP_DevEx() As Object
            Dim o As Object
            o = New ASP.DevEx()
            Return o
        End Function
    End Class
End Namespace

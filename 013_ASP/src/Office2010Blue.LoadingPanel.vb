' Skins loading panels: casts the control to ASPxLoadingPanel, sets the style sheet path and
' postfix, a 5 px image gap and the shared Web Loading.gif image.
#Region "Imports"
Imports DevExpress.Web.ASPxLoadingPanel
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control122(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub

    Private Function __BuildControl__control121(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            ' The 5 px gap matches the loading panel image spacing used by the grid, gallery and
            ' menu skins.
            .ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control122(.Image)
        End With
        Return ctrl
    End Function


End Class
End Namespace

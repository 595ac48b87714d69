' Themes a title-index control. __BuildControl__control274 casts the control and writes its folder
' and stylesheet paths, the postfix and two spacings. It then calls twelve helper subs in
' sequence, each receiving one sub-object of the control, such as the filter box, a style or an
' image, and setting it in place. Four helpers, control279, control281, control283 and control285,
' are only relays: each reaches one nested paddings or sprite object and hands it to a second
' helper. The control passed in is the only shared state, and the same instance is returned.
Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        
        ' The two &nbsp; entities keep a visible gap after the colon, where plain spaces would
        ' collapse in HTML.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
        
        Dim __ctrl1 As System.Web.UI.WebControls.Style = __ctrl
        ' New String(0) {} declares the upper bound, not the length, so the array holds exactly
        ' one element, at index 0, which receives "Tahoma".
        Dim __f1() As String = New String(0) {}
        __f1(0) = "Tahoma"
        __ctrl1.Font.Names = __f1
        Dim __ctrl6 As System.Web.UI.WebControls.Style = __ctrl
        ' The size starts as an 11-point Unit and is wrapped in a FontUnit because Font.Size takes
        ' that type. The unit stays in points, not pixels.
        Dim __unit6 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Point)
        Dim __fs2 As System.Web.UI.WebControls.FontUnit = New System.Web.UI.WebControls.FontUnit(__unit6)
        __ctrl6.Font.Size = __fs2
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        
        ' A 1 px height combined with a #6A6A6A background (106 in each channel, opaque) lets the
        ' separator show as a thin gray line.
        Dim __ctrl7 As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle = __ctrl
        Dim __unit7 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl7.Height = __unit7
        Dim __ctrl8 As System.Web.UI.WebControls.Style = __ctrl
        __ctrl8.BackColor = System.Drawing.Color.FromArgb(CType(106, Byte), CType(106, Byte), CType(106, Byte))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        
        Dim __ctrl9 As System.Web.UI.WebControls.Style = __ctrl
        ' A value of 250 in each channel gives #FAFAFA, an opaque near-white background for group
        ' content.
        __ctrl9.BackColor = System.Drawing.Color.FromArgb(CType(250, Byte), CType(250, Byte), CType(250, Byte))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control280(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        ' Item paddings are 3 px top, 2 px bottom and 8 px left and right. Only these four sides
        ' are written; the overall Padding property is not set.
        Dim __ctrl12 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit10 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl12.PaddingTop = __unit10
        Dim __ctrl13 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit13 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl13.PaddingBottom = __unit13
        Dim __ctrl14 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit14 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl14.PaddingLeft = __unit14
        Dim __ctrl15 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit15 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl15.PaddingRight = __unit15
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        
        ' Paddings is reached through a cast to AppearanceStyle, the base type that declares it.
        ' The object handed on belongs to the item style, so the helper's writes land there.
        __BuildControl__control280(CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl22 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        ' Columns get 10 px on the left and right only; top and bottom are not written here.
        Dim __unit20 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl22.PaddingLeft = __unit20
        Dim __ctrl23 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit23 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl23.PaddingRight = __unit23
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control281(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        
        __BuildControl__control282(__ctrl.Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control284(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl39 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        ' The single Padding property sets zero padding on every side of the column separator.
        Dim __unit35 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl39.Padding = __unit35
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control283(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
        
        __BuildControl__control284(__ctrl.Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        
        ' The class name ends in the same Office2010Black suffix that is used as CssPostfix.
        __ctrl.CssClass = "dxWeb_tiBackToTop_Office2010Black"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __BuildControl__control286(__ctrl.SpriteProperties)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        
        Dim __ctrl41 As DevExpress.Web.ASPxClasses.BackToTopStyle = __ctrl
        Dim __unit37 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        ' Sets 3 px spacing for the back-to-top style, smaller than the 5 px used for the loading
        ' panel below.
        __ctrl41.ImageSpacing = __unit37
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control288(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        
        Dim __ctrl42 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        Dim __unit38 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl42.ImageSpacing = __unit38
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        ' This loading image comes from the theme's Web folder, unlike the SpellChecker and
        ' Editors folders used for the loading images of other controls in this theme.
        __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        
        Dim __ctrl44 As System.Web.UI.WebControls.Style = __ctrl
        ' The disabled text color 199, 202, 207 (#C7CACF) has slightly more blue than red, so
        ' disabled content appears as a light cool gray.
        __ctrl44.ForeColor = System.Drawing.Color.FromArgb(CType(199, Byte), CType(202, Byte), CType(207, Byte))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        ' CType throws InvalidCastException for any other control type. A Nothing argument passes
        ' the cast but fails at the first property write with NullReferenceException.
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' ImageFolder ends with a slash and keeps the same "{0}" slot as the stylesheet paths; the
        ' slot is not filled in this code.
        __ctrl.ImageFolder = "~/App_Themes/Office2010Black/{0}/"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl6 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl6.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl7 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        __ctrl7.CssPostfix = "Office2010Black"
        Dim __ctrl37 As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = __ctrl
        Dim __unit33 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
        ' FilterBoxSpacing is set to 16 px and GroupSpacing below to 22 px, both as pixel Units.
        __ctrl37.FilterBoxSpacing = __unit33
        Dim __ctrl38 As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = __ctrl
        Dim __unit34 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(22, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl38.GroupSpacing = __unit34
        ' The helper calls run after the direct properties are set. Each helper reads a different
        ' property of the control and only writes to it, so no helper depends on a value another
        ' one writes.
        __BuildControl__control275(__ctrl.FilterBox)
        __BuildControl__control276(__ctrl.IndexPanelItemStyle)
        __BuildControl__control277(__ctrl.IndexPanelSeparatorStyle)
        __BuildControl__control278(__ctrl.GroupContentStyle)
        __BuildControl__control279(__ctrl.ItemStyle)
        __BuildControl__control281(__ctrl.ColumnStyle)
        __BuildControl__control283(__ctrl.ColumnSeparatorStyle)
        __BuildControl__control285(__ctrl.BackToTopImage)
        __BuildControl__control287(__ctrl.BackToTopStyle)
        __BuildControl__control288(__ctrl.LoadingPanelStyle)
        __BuildControl__control289(__ctrl.LoadingPanelImage)
        ' DisabledStyle is read through ASPxWebControl, the base type where it is declared. The
        ' helper sets only its foreground color.
        __BuildControl__control290(CType(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).DisabledStyle)
        Return __ctrl
    End Function
End Class
End Namespace

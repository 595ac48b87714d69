' Applies the PlasticBlue look to DevExpress web controls. Each Function that takes a Control
' casts it to one control type: calendar, callback panel, captcha, check box, check box list,
' cloud control, color edit, combo box, data view, date edit, date navigator, dock panel or
' document viewer. It then assigns theme CSS and sprite paths plus the PlasticBlue postfix, and
' returns the same instance. Sub-objects such as validation settings, styles and loading images go
' to small Subs, which may pass a property of their own argument one level further down. The shown
' code has no fields or shared state: each helper writes only to its argument or to objects it
' creates. The Control-in, Control-out Functions fit the shape of ASP.NET's ControlSkinDelegate.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Sets a 4-pixel ImageSpacing on the error frame, then passes its ErrorTextPaddings on to
    ''' __BuildControl__control14. In this file it is reached only through
    ''' __BuildControl__control12, so it runs only for the calendar's validation settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control14(__ctrl.ErrorTextPaddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        
        ' Only ErrorFrameStyle is touched here, so every other validation setting keeps the value
        ' the calendar already holds.
        Me.__BuildControl__control13(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' The leading ~ makes the image URL application-relative, so it points into the theme folder
    ''' under the site root whichever page uses the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control7(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' CType throws InvalidCastException if ctrl is some other control type. Nothing passes the
        ' cast unchanged, and the first property assignment then fails with
        ' NullReferenceException.
        Dim dateEdit As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        
        ' Both CSS paths keep a literal {0} format slot, and nothing in this class fills it in.
        ' The callback panel is the only control here whose path names the folder directly.
        dateEdit.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        dateEdit.CssPostfix = "PlasticBlue"
        dateEdit.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        ' Each of these six calls writes to a different sub-object of the calendar, so no call
        ' overwrites another's values.
        Me.__BuildControl__control8(dateEdit.FooterStyle)
        Me.__BuildControl__control9(dateEdit.HeaderStyle)
        Me.__BuildControl__control10(dateEdit.FastNavStyle)
        Me.__BuildControl__control11(dateEdit.FastNavFooterStyle)
        Me.__BuildControl__control12(dateEdit.ValidationSettings)
        Me.__BuildControl__control15(dateEdit.LoadingPanelImage)
        ' The same instance is returned, as a skin delegate must return the control it was handed.
        Return dateEdit
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Unlike the others, this styles path is fixed to the web folder with no {0} slot, and no
        ' sprite path is set.
        Dim callbackPanel As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        
        callbackPanel.CssFilePath = "~/App_Themes/PlasticBlue/web/styles.css"
        callbackPanel.CssPostfix = "PlasticBlue"
        Me.__BuildControl__control17(callbackPanel.LoadingPanelImage)
        Return callbackPanel
    End Function
    
    ''' <summary>
    ''' Colors the challenge image. The three-argument FromArgb gives an opaque color, so 72, 92,
    ''' 159 yields red 72, green 92, blue 159 with alpha 255; the border uses 204 for every channel,
    ''' a neutral gray.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control19(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        
        ' Each channel goes through Byte before Integer, so every literal must fit 0 to 255; a
        ' constant such as 300 would not convert to Byte.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(92,Byte),Integer), CType(CType(159,Byte),Integer))
        __ctrl.BackgroundColor = System.Drawing.Color.WhiteSmoke
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' The editor controls (captcha and combo box) point at Editors/Loading.gif, while the
    ''' calendar, callback panel and data view use Web/dvLoading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Assigns paths the same way as the calendar, then styles the challenge image colors and
        ' the loading image through two helpers.
        Dim captcha As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
        
        captcha.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        captcha.CssPostfix = "PlasticBlue"
        captcha.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        Me.__BuildControl__control19(captcha.ChallengeImage)
        Me.__BuildControl__control20(captcha.LoadingPanelImage)
        Return captcha
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Unlike most controls here, the check box has no nested helpers: all of its settings are
        ' assigned directly on it.
        Dim edit As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
        
        edit.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        edit.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        edit.CssPostfix = "PlasticBlue"
        ' Unit.Pixel(2) builds a Unit with value 2 and type Pixel, matching the list's setting
        ' below.
        edit.TextSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
        Return edit
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Mirrors the single check box setup, including the 2-pixel TextSpacing, so a lone box and
        ' a list render alike.
        Dim checkboxList As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        
        checkboxList.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        checkboxList.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        checkboxList.TextSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
        checkboxList.CssPostfix = "PlasticBlue"
        Return checkboxList
    End Function
    
    ''' <summary>
    ''' This and the next six functions each return a freshly constructed RankProperties with
    ''' nothing set. Each rank entry is therefore a distinct object with default values, and
    ''' changing one does not affect the others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control26() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control28() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim rankProperties As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
        
        Return rankProperties
    End Function
    
    ''' <summary>
    ''' Adds seven rank entries in a fixed order: index 0 comes from __BuildControl__control25 and
    ''' index 6 from __BuildControl__control31. Position in the collection is the only difference
    ''' between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
        
        ' In VB, naming a parameterless function without parentheses calls it, so a new object is
        ' added rather than a delegate.
        __ctrl.Add(Me.__BuildControl__control25)
        __ctrl.Add(Me.__BuildControl__control26)
        __ctrl.Add(Me.__BuildControl__control27)
        __ctrl.Add(Me.__BuildControl__control28)
        __ctrl.Add(Me.__BuildControl__control29)
        __ctrl.Add(Me.__BuildControl__control30)
        __ctrl.Add(Me.__BuildControl__control31)
    End Sub
    
    ''' <summary>
    ''' Gray 184 in every channel for text in the disabled state. The data view repeats this value
    ''' in its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184,Byte),Integer), CType(CType(184,Byte),Integer), CType(CType(184,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Sets text alignment, colors and ranks on the cloud control. MaxColor (90, 131, 208) is
    ''' darker in every channel than MinColor (145, 172, 224), and values and begin/end text share
    ''' gray 160.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim cloudControl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        
        cloudControl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        cloudControl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        cloudControl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(90,Byte),Integer), CType(CType(131,Byte),Integer), CType(CType(208,Byte),Integer))
        cloudControl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(160,Byte),Integer), CType(CType(160,Byte),Integer), CType(CType(160,Byte),Integer))
        cloudControl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(160,Byte),Integer), CType(CType(160,Byte),Integer), CType(CType(160,Byte),Integer))
        cloudControl.CssPostfix = "PlasticBlue"
        cloudControl.MinColor = System.Drawing.Color.FromArgb(CType(CType(145,Byte),Integer), CType(CType(172,Byte),Integer), CType(CType(224,Byte),Integer))
        ' Clearing first means the collection ends with exactly the seven entries added next.
        ' Without it, any existing entries would remain and the seven would be appended after
        ' them.
        cloudControl.RankProperties.Clear
        Me.__BuildControl__control24(cloudControl.RankProperties)
        Me.__BuildControl__control32(cloudControl.DisabledStyle)
        Return cloudControl
    End Function
    
    ''' <summary>
    ''' Begins the color edit's validation chain: __BuildControl__control33 calls 34, 34 calls 35,
    ''' and 35 calls this one. Each control has its own copy of the chain, so changing one control's
    ''' error look leaves the others alone.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    ''' <summary>
    ''' The same 4-pixel image spacing and left padding as the other editors, with a 4-pixel left
    ''' padding on the error text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control36(__ctrl.ErrorTextPaddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        
        Me.__BuildControl__control35(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' Sets paths and postfix, then styles only the validation error frame; no loading image is set
    ''' for this control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control33(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim colorEdit As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
        
        colorEdit.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        colorEdit.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        colorEdit.CssPostfix = "PlasticBlue"
        Me.__BuildControl__control34(colorEdit.ValidationSettings)
        Return colorEdit
    End Function
    
    ''' <summary>
    ''' This helper belongs to the combo box chain: 37 calls 38, 38 calls 39, and 39 calls this one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control40(__ctrl.ErrorTextPaddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        
        Me.__BuildControl__control39(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' This loading image is assigned after the validation chain, and neither step reads what the
    ''' other writes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Paths and postfix match the other editors. The combo box also receives the editor loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim comboBox As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
        
        comboBox.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        comboBox.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        comboBox.CssPostfix = "PlasticBlue"
        Me.__BuildControl__control38(comboBox.ValidationSettings)
        Me.__BuildControl__control41(comboBox.LoadingPanelImage)
        Return comboBox
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets a 6-pixel image spacing for the data view's loading panel style, wider than the 4
    ''' pixels used by the error frames.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(6)
    End Sub
    
    ''' <summary>
    ''' White pager text. The page-size combo box is styled separately below so that its text stays
    ''' black.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
        
        __ctrl.ForeColor = System.Drawing.Color.White
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerComboBoxStyle)
        
        __ctrl.ForeColor = System.Drawing.Color.Black
    End Sub
    
    ''' <summary>
    ''' Reaches the combo box style nested inside the page-size item and sets its text to black,
    ''' overriding the white pager text only there.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
        
        Me.__BuildControl__control47(__ctrl.ComboBoxStyle)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184,Byte),Integer), CType(CType(184,Byte),Integer), CType(CType(184,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Uses 3 pixels for both item spacing and pager panel spacing, and justified pager alignment.
    ''' It then styles the loading image, loading panel, pager, page-size item and disabled state,
    ''' in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control42(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim dataView As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
        
        dataView.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(3)
        dataView.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        dataView.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
        dataView.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(3)
        dataView.CssPostfix = "PlasticBlue"
        dataView.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Me.__BuildControl__control43(dataView.LoadingPanelImage)
        Me.__BuildControl__control44(dataView.LoadingPanelStyle)
        Me.__BuildControl__control45(dataView.PagerStyle)
        Me.__BuildControl__control46(dataView.PagerPageSizeItemStyle)
        Me.__BuildControl__control48(dataView.DisabledStyle)
        Return dataView
    End Function
    
    ''' <summary>
    ''' Part of the date edit chain: 49 calls 50, 50 calls 51, and 51 calls this one, giving the
    ''' same 4-pixel left error-text padding as the other editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control52(__ctrl.ErrorTextPaddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        
        Me.__BuildControl__control51(__ctrl.ErrorFrameStyle)
    End Sub
    
    ''' <summary>
    ''' Only paths, postfix and validation are set here. The date edit has no header, footer or
    ''' loading image settings in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim dateEdit As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
        
        dateEdit.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        dateEdit.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        dateEdit.CssPostfix = "PlasticBlue"
        Me.__BuildControl__control50(dateEdit.ValidationSettings)
        Return dateEdit
    End Function
    
    ''' <summary>
    ''' The date navigator's footer spacing is 4 pixels. The next helper gives the header 11 pixels,
    ''' so the header is spaced wider than the footer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(11)
    End Sub
    
    ''' <summary>
    ''' Uses 12 pixels for both the month-year gap and the image gap in the fast navigation panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        
        __ctrl.MonthYearSpacing = System.Web.UI.WebControls.Unit.Pixel(12)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(12)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    
    ''' <summary>
    ''' Spacing here goes through the navigator's Properties object rather than the control itself,
    ''' and the four styles are filled from four separate helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        
        Me.__BuildControl__control55(__ctrl.FooterStyle)
        Me.__BuildControl__control56(__ctrl.HeaderStyle)
        Me.__BuildControl__control57(__ctrl.FastNavStyle)
        Me.__BuildControl__control58(__ctrl.FastNavFooterStyle)
    End Sub
    
    ''' <summary>
    ''' Sets paths on the navigator itself, then delegates the calendar-like header, footer and fast
    ''' navigation spacing to __BuildControl__control54.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim dateNavigator As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        
        dateNavigator.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        dateNavigator.CssPostfix = "PlasticBlue"
        dateNavigator.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Me.__BuildControl__control54(dateNavigator.Properties)
        Return dateNavigator
    End Function
    
    ''' <summary>
    ''' The sprite path is set on the dock panel's Images object rather than on the panel, and its
    ''' CSS path and postfix on its Styles object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
    End Sub
    
    ''' <summary>
    ''' The dock panel itself receives no direct settings; everything is applied through its Images
    ''' and Styles sub-objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control59(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim masterPopup As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
        
        Me.__BuildControl__control60(masterPopup.Images)
        Me.__BuildControl__control61(masterPopup.Styles)
        Return masterPopup
    End Function
    
    ''' <summary>
    ''' Sets the document viewer's toolbar pane height to 29 pixels through its splitter styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        
        __ctrl.ToolbarPaneHeight = System.Web.UI.WebControls.Unit.Pixel(29)
    End Sub
    
    ''' <summary>
    ''' The document viewer uses Web/Loading.gif, a different file from the dvLoading.gif used by
    ''' the calendar, callback panel and data view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets paths and postfix on the viewer, then applies the splitter toolbar height and the
    ''' loading image, and returns the same instance like every other skin function here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control62(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim documentViewer As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
        
        documentViewer.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        documentViewer.CssPostfix = "PlasticBlue"
        documentViewer.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Me.__BuildControl__control63(documentViewer.StylesSplitter)
        Me.__BuildControl__control64(documentViewer.LoadingPanelImage)
        Return documentViewer
    End Function
    
End Class
End Namespace

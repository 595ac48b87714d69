Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Fills the two tables that the base theme class reads through the overridden properties
    ''' below: the linked stylesheet list and the skin dictionary. The debugger attribute makes the
    ''' debugger step over this constructor and over every builder marked the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' 71 is a capacity hint, and it equals the number of skins registered below (one per line
        ' from the ASPxButton entry to the WeekOfMonthEdit entry). Adding a registration without
        ' raising the hint only makes the dictionary grow; it does not fail.
        __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' These are the stylesheets the theme links into each page it is applied to, all under the
        ' theme's own folder. Most folders list both sprite.css and styles.css. Chart and
        ' SpellChecker list only styles.css, and Web adds HESprite.css.
        Me.__linkedStyleSheets = New String() {
            "~/App_Themes/Office2010Black/Chart/styles.css",
            "~/App_Themes/Office2010Black/Editors/sprite.css",
            "~/App_Themes/Office2010Black/Editors/styles.css",
            "~/App_Themes/Office2010Black/GridView/sprite.css",
            "~/App_Themes/Office2010Black/GridView/styles.css",
            "~/App_Themes/Office2010Black/HtmlEditor/sprite.css",
            "~/App_Themes/Office2010Black/HtmlEditor/styles.css",
            "~/App_Themes/Office2010Black/PivotGrid/sprite.css",
            "~/App_Themes/Office2010Black/PivotGrid/styles.css",
            "~/App_Themes/Office2010Black/Scheduler/sprite.css",
            "~/App_Themes/Office2010Black/Scheduler/styles.css",
            "~/App_Themes/Office2010Black/SpellChecker/styles.css",
            "~/App_Themes/Office2010Black/TreeList/sprite.css",
            "~/App_Themes/Office2010Black/TreeList/styles.css",
            "~/App_Themes/Office2010Black/Web/HESprite.css",
            "~/App_Themes/Office2010Black/Web/sprite.css",
            "~/App_Themes/Office2010Black/Web/styles.css",
            "~/App_Themes/Office2010Black/XtraReports/sprite.css",
            "~/App_Themes/Office2010Black/XtraReports/styles.css"}
        ' Each entry pairs a control type with the builder that sets that type's properties, and
        ' the skin-key field decides which controls the entry matches. When ASP.NET applies the
        ' theme, it calls the builder with the matching control. The builder's cast must name the
        ' same type given here, or the cast inside it fails.
        __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf Me.__BuildControl__control2)
        __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf Me.__BuildControl__control3)
        __controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf Me.__BuildControl__control4)
        __controlSkins(__BuildControl__control8_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf Me.__BuildControl__control8)
        __controlSkins(__BuildControl__control11_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf Me.__BuildControl__control11)
        __controlSkins(__BuildControl__control15_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf Me.__BuildControl__control15)
        __controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf Me.__BuildControl__control16)
        __controlSkins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf Me.__BuildControl__control17)
        __controlSkins(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf Me.__BuildControl__control19)
        __controlSkins(__BuildControl__control20_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf Me.__BuildControl__control20)
        __controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf Me.__BuildControl__control23)
        __controlSkins(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf Me.__BuildControl__control34)
        __controlSkins(__BuildControl__control37_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf Me.__BuildControl__control37)
        __controlSkins(__BuildControl__control40_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf Me.__BuildControl__control40)
        __controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf Me.__BuildControl__control45)
        __controlSkins(__BuildControl__control48_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf Me.__BuildControl__control48)
        __controlSkins(__BuildControl__control49_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf Me.__BuildControl__control49)
        __controlSkins(__BuildControl__control58_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf Me.__BuildControl__control58)
        __controlSkins(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf Me.__BuildControl__control64)
        __controlSkins(__BuildControl__control68_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf Me.__BuildControl__control68)
        __controlSkins(__BuildControl__control87_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf Me.__BuildControl__control87)
        __controlSkins(__BuildControl__control105_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf Me.__BuildControl__control105)
        __controlSkins(__BuildControl__control110_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf Me.__BuildControl__control110)
        __controlSkins(__BuildControl__control122_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf Me.__BuildControl__control122)
        __controlSkins(__BuildControl__control123_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf Me.__BuildControl__control123)
        __controlSkins(__BuildControl__control133_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf Me.__BuildControl__control133)
        __controlSkins(__BuildControl__control136_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf Me.__BuildControl__control136)
        __controlSkins(__BuildControl__control137_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf Me.__BuildControl__control137)
        __controlSkins(__BuildControl__control140_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf Me.__BuildControl__control140)
        __controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf Me.__BuildControl__control142)
        ' ASPxMenu is registered four times, with builders control143, control148, control153 and
        ' control159. The dictionary's indexer replaces an existing entry instead of throwing. All
        ' four survive only if their skin-key fields hold different keys; with equal keys, just
        ' the later builder would remain.
        __controlSkins(__BuildControl__control143_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control143)
        __controlSkins(__BuildControl__control148_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control148)
        __controlSkins(__BuildControl__control153_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control153)
        __controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control159)
        __controlSkins(__BuildControl__control162_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf Me.__BuildControl__control162)
        __controlSkins(__BuildControl__control165_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf Me.__BuildControl__control165)
        __controlSkins(__BuildControl__control188_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf Me.__BuildControl__control188)
        __controlSkins(__BuildControl__control195_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf Me.__BuildControl__control195)
        __controlSkins(__BuildControl__control197_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf Me.__BuildControl__control197)
        __controlSkins(__BuildControl__control213_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf Me.__BuildControl__control213)
        __controlSkins(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf Me.__BuildControl__control216)
        __controlSkins(__BuildControl__control222_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf Me.__BuildControl__control222)
        __controlSkins(__BuildControl__control223_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf Me.__BuildControl__control223)
        __controlSkins(__BuildControl__control224_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf Me.__BuildControl__control224)
        __controlSkins(__BuildControl__control225_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf Me.__BuildControl__control225)
        __controlSkins(__BuildControl__control226_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf Me.__BuildControl__control226)
        __controlSkins(__BuildControl__control229_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf Me.__BuildControl__control229)
        __controlSkins(__BuildControl__control233_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf Me.__BuildControl__control233)
        __controlSkins(__BuildControl__control242_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf Me.__BuildControl__control242)
        __controlSkins(__BuildControl__control262_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf Me.__BuildControl__control262)
        __controlSkins(__BuildControl__control265_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf Me.__BuildControl__control265)
        __controlSkins(__BuildControl__control266_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf Me.__BuildControl__control266)
        __controlSkins(__BuildControl__control268_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf Me.__BuildControl__control268)
        __controlSkins(__BuildControl__control272_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf Me.__BuildControl__control272)
        __controlSkins(__BuildControl__control273_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf Me.__BuildControl__control273)
        __controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf Me.__BuildControl__control274)
        __controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf Me.__BuildControl__control291)
        __controlSkins(__BuildControl__control294_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf Me.__BuildControl__control294)
        __controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf Me.__BuildControl__control295)
        __controlSkins(__BuildControl__control310_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf Me.__BuildControl__control310)
        __controlSkins(__BuildControl__control315_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf Me.__BuildControl__control315)
        __controlSkins(__BuildControl__control316_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf Me.__BuildControl__control316)
        __controlSkins(__BuildControl__control317_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf Me.__BuildControl__control317)
        __controlSkins(__BuildControl__control320_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf Me.__BuildControl__control320)
        __controlSkins(__BuildControl__control321_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf Me.__BuildControl__control321)
        __controlSkins(__BuildControl__control323_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf Me.__BuildControl__control323)
        __controlSkins(__BuildControl__control324_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf Me.__BuildControl__control324)
        __controlSkins(__BuildControl__control328_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf Me.__BuildControl__control328)
        __controlSkins(__BuildControl__control333_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf Me.__BuildControl__control333)
        __controlSkins(__BuildControl__control336_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf Me.__BuildControl__control336)
        __controlSkins(__BuildControl__control339_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf Me.__BuildControl__control339)
        ' The check means the assignment happens only while the flag is still False, and nothing
        ' in this class sets it back.
        If (Not __initialized) Then
            __initialized = True
        End If
    End Sub
    
    ''' <summary>
    ''' This is the directory the theme's relative paths are resolved against. It is the same folder
    ''' that every URL in this class starts with, so renaming the theme folder means changing this
    ''' string and all the hard-coded paths together.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/Office2010Black/"
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the very array built in the constructor, not a copy, so the base class sees any
    ''' later change made to that array.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the dictionary filled in the constructor. The base class looks skins up in it by
    ''' key, so a control type with no entry there receives none of the settings made by the
    ''' builders in this class.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property
    
    ''' <summary>
    ''' Builder for ASPxButton, registered in the constructor. It casts the incoming control, sets
    ''' the theme's stylesheet paths and class-name suffix on it, and hands the same control back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton
        ' CType throws InvalidCastException if the control is not an ASPxButton or a subclass of
        ' it. The type given in the constructor's registration is what keeps other controls from
        ' reaching this builder.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        ' The {0} placeholder is kept as written. The same pattern strings are repeated in every
        ' builder here, so moving the theme folder means editing each builder, not one shared
        ' value.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        ' Suffix added to the control's CSS class names. It has to match the suffix used by the
        ' selectors in the theme's styles.css files, or those rules will not apply to the control.
        __ctrl.CssPostfix = "Office2010Black"
        ' Returning the cast variable gives back the original control, since CType on a reference
        ' type converts the reference and creates no new object.
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        ' Unlike the ASPxButton builder, this one also sets Spacing, to 0 converted to Short.
        __ctrl.Spacing = CType(0,Short)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Helper for control4. It receives the calendar's HeaderStyle and sets a 1-pixel spacing on
    ''' that object. It returns nothing, so its only effect is on the object handed in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets a 5-pixel gap beside the loading image in a loading-panel style. control10 sets the
    ''' same 5 pixels for the callback panel, so a change meant for both panels has to be made in
    ''' both methods.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Points the calendar's loading image at Loading.gif in the Editors folder; the ~ prefix makes
    ''' the path relative to the application root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control7(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Builder for ASPxCalendar. After the same path and suffix settings as the other editors, it
    ''' passes three of the calendar's sub-objects to the helpers above. That is why those helpers
    ''' take style and image types instead of controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        ' Each helper changes the object the property returns. The calendar therefore keeps these
        ' settings only if HeaderStyle, LoadingPanelStyle and LoadingPanelImage return the
        ' control's own instances.
        Me.__BuildControl__control5(__ctrl.HeaderStyle)
        Me.__BuildControl__control6(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control7(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Called only by control8, so changing this URL affects the callback panel's loading image and
    ''' not the calendar's, which control7 takes from the Editors folder instead of Web.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Gives the same 5-pixel image spacing as control6 but lives in a separate method, so editing
    ''' one leaves the other panel's spacing as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Builder for ASPxCallbackPanel. Unlike the editor builders, it sets no SpriteCssFilePath,
    ''' only the styles path and the suffix. It then styles the panel's loading image and loading
    ''' style through the two helpers above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control8(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        ' The image helper and the style helper act on separate properties, so calling the image
        ' helper first here, while the calendar builder calls the style helper first, makes no
        ' difference to the result.
        Me.__BuildControl__control9(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control10(__ctrl.LoadingPanelStyle)
        Return __ctrl
    End Function
End Class
End Namespace

' Defines the DevEx page theme for ASP.NET. The constructor fills a dictionary that maps skin keys
' to ControlSkin objects, and each one pairs a DevExpress control type with a private builder
' function. When the framework applies the theme to a control, it finds that control's skin and
' calls the builder. The builder casts the control and sets its CSS file path, CSS postfix, sprite
' path and any nested style or image values. Builders for composite controls pass nested objects
' such as header styles, loading panel styles and images to small helper Subs. The PageTheme
' overrides expose the dictionary, the theme's app-relative folder and the linked stylesheet list,
' which is left as Nothing.
Namespace ASP
Partial Public Class DevEx
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Builds the skin table once per theme instance. All registrations must finish here, because
    ''' the ControlSkins property only returns the dictionary and never adds to it.
    ''' DebuggerNonUserCode makes the debugger step over this constructor and the builders below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The base PageTheme constructor has to run before the overridden properties are read
        ' through this instance.
        MyBase.New
        ' The size hint of 71 matches the 71 registrations that follow, one per line from
        ' ASPxButton through WeekOfMonthEdit, so the table is sized once and not grown entry by
        ' entry.
        Me.__controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' Nothing means the theme adds no stylesheet links of its own. Each control instead loads
        ' the CSS file named by its CssFilePath in the builders below.
        Me.__linkedStyleSheets = Nothing
        ' Each entry stores the control type and a ControlSkinDelegate. When the skin is applied,
        ' the delegate receives the control and runs the matching builder. The type passed here
        ' must be the type the builder casts to, or that cast fails at apply time.
        Me.__controlSkins(Me.__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control2))
        Me.__controlSkins(Me.__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control3))
        Me.__controlSkins(Me.__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control4))
        ' The callback panel skin is registered under its own key like the editors above. Its
        ' builder sets only the CSS path, the postfix and the loading panel values, with no sprite
        ' path.
        Me.__controlSkins(Me.__BuildControl__control8_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control8))
        Me.__controlSkins(Me.__BuildControl__control11_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control11))
        Me.__controlSkins(Me.__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control16))
        Me.__controlSkins(Me.__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control17))
        Me.__controlSkins(Me.__BuildControl__control18_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control18))
        Me.__controlSkins(Me.__BuildControl__control20_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control20))
        Me.__controlSkins(Me.__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control21))
        Me.__controlSkins(Me.__BuildControl__control24_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control24))
        Me.__controlSkins(Me.__BuildControl__control33_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control33))
        Me.__controlSkins(Me.__BuildControl__control36_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control36))
        Me.__controlSkins(Me.__BuildControl__control39_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control39))
        Me.__controlSkins(Me.__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control44))
        Me.__controlSkins(Me.__BuildControl__control47_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control47))
        Me.__controlSkins(Me.__BuildControl__control48_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control48))
        Me.__controlSkins(Me.__BuildControl__control51_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control51))
        Me.__controlSkins(Me.__BuildControl__control57_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control57))
        Me.__controlSkins(Me.__BuildControl__control61_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control61))
        Me.__controlSkins(Me.__BuildControl__control74_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control74))
        Me.__controlSkins(Me.__BuildControl__control86_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control86))
        Me.__controlSkins(Me.__BuildControl__control91_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control91))
        Me.__controlSkins(Me.__BuildControl__control103_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control103))
        Me.__controlSkins(Me.__BuildControl__control104_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control104))
        Me.__controlSkins(Me.__BuildControl__control110_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control110))
        Me.__controlSkins(Me.__BuildControl__control113_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control113))
        Me.__controlSkins(Me.__BuildControl__control114_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control114))
        Me.__controlSkins(Me.__BuildControl__control117_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control117))
        Me.__controlSkins(Me.__BuildControl__control119_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control119))
        Me.__controlSkins(Me.__BuildControl__control120_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control120))
        ' ASPxMenu appears four times, each time with a different key field and builder. The
        ' indexer assignment overwrites on an equal key, so if any two of these keys matched, only
        ' the last assignment would survive in the table.
        Me.__controlSkins(Me.__BuildControl__control125_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control125))
        Me.__controlSkins(Me.__BuildControl__control130_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control130))
        Me.__controlSkins(Me.__BuildControl__control136_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control136))
        Me.__controlSkins(Me.__BuildControl__control139_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control139))
        Me.__controlSkins(Me.__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control142))
        Me.__controlSkins(Me.__BuildControl__control161_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control161))
        Me.__controlSkins(Me.__BuildControl__control168_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control168))
        Me.__controlSkins(Me.__BuildControl__control170_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control170))
        Me.__controlSkins(Me.__BuildControl__control180_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control180))
        Me.__controlSkins(Me.__BuildControl__control183_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control183))
        Me.__controlSkins(Me.__BuildControl__control189_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control189))
        Me.__controlSkins(Me.__BuildControl__control190_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control190))
        Me.__controlSkins(Me.__BuildControl__control191_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control191))
        Me.__controlSkins(Me.__BuildControl__control192_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control192))
        Me.__controlSkins(Me.__BuildControl__control193_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control193))
        Me.__controlSkins(Me.__BuildControl__control196_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control196))
        Me.__controlSkins(Me.__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control200))
        Me.__controlSkins(Me.__BuildControl__control209_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control209))
        Me.__controlSkins(Me.__BuildControl__control229_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control229))
        Me.__controlSkins(Me.__BuildControl__control232_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control232))
        Me.__controlSkins(Me.__BuildControl__control233_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control233))
        Me.__controlSkins(Me.__BuildControl__control235_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control235))
        Me.__controlSkins(Me.__BuildControl__control239_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control239))
        Me.__controlSkins(Me.__BuildControl__control240_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control240))
        Me.__controlSkins(Me.__BuildControl__control241_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control241))
        Me.__controlSkins(Me.__BuildControl__control258_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control258))
        Me.__controlSkins(Me.__BuildControl__control261_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control261))
        Me.__controlSkins(Me.__BuildControl__control262_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control262))
        Me.__controlSkins(Me.__BuildControl__control270_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control270))
        Me.__controlSkins(Me.__BuildControl__control275_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control275))
        Me.__controlSkins(Me.__BuildControl__control276_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control276))
        Me.__controlSkins(Me.__BuildControl__control277_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control277))
        Me.__controlSkins(Me.__BuildControl__control280_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control280))
        Me.__controlSkins(Me.__BuildControl__control281_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control281))
        Me.__controlSkins(Me.__BuildControl__control283_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control283))
        Me.__controlSkins(Me.__BuildControl__control284_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control284))
        Me.__controlSkins(Me.__BuildControl__control288_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control288))
        Me.__controlSkins(Me.__BuildControl__control293_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control293))
        Me.__controlSkins(Me.__BuildControl__control296_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control296))
        Me.__controlSkins(Me.__BuildControl__control299_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control299))
        ' A Shared flag that is set to true by the first construction and never reset. It is
        ' shared by every instance of the theme, and nothing in this class reads it afterwards.
        If DevEx.__initialized = false Then
            DevEx.__initialized = true
        End If
    End Sub
    
    ''' <summary>
    ''' The base directory that the framework uses to resolve the theme's relative URLs. It names
    ''' the same folder that every hard-coded path in the builders starts with.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory As String
        Get
            Return "~/App_Themes/DevEx/"
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table filled in the constructor. The framework looks up skins by key here, so a
    ''' key that was never registered simply has no skin applied.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins As System.Collections.IDictionary
        Get
            Return Me.__controlSkins
        End Get
    End Property
    
    ''' <summary>
    ''' Returns Nothing, as set in the constructor, so the framework links no theme stylesheets on
    ''' behalf of this theme.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets As String()
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property
    
    ''' <summary>
    ''' Skin builder for ASPxButton. It casts the incoming control, sets three appearance properties
    ''' on it, and returns the same instance, as ControlSkinDelegate requires.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        ' The path keeps a {0} placeholder rather than a fixed subfolder. The same pattern string
        ' is reused unchanged by every builder in this class, and the control resolves the
        ' placeholder itself.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' Pairs with CssPostfix. The styles file is shared across controls, and the postfix
        ' selects the DevEx-suffixed class names inside it.
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        ' The same postfix string is used in every builder, so all skinned controls pick the same
        ' class-name variant.
        __ctrl.CssPostfix = "DevEx"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Skin builder for ASPxButtonEdit. It sets the same three paths as the button builder in a
    ''' different order, which has no effect since each assignment is independent, and also zeroes
    ''' the spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' Unit.Pixel(0) sets the spacing between the editor's parts to zero pixels, which
        ' overrides whatever spacing the styles file would otherwise give.
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(0)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Helper that receives the calendar's HeaderStyle object from the ASPxCalendar builder and
    ''' sets its spacing in place; it returns nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' New Unit(1.0R, Pixel) is the same value that Unit.Pixel(1) would produce, giving a
        ' spacing of one pixel.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Helper for a LoadingPanelStyle, called from the calendar builder. The callback panel builder
    ''' uses a separate helper that sets the identical value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' Sets a 5-pixel gap between the loading image and the panel's text.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets the loading image for editor-family controls. Its path is the Editors subfolder, which
    ''' differs from the Web subfolder used by the callback panel helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control7(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' A literal app-relative path under the theme folder, with no {0} placeholder, so it is
        ' not affected by the subfolder substitution used for CSS files.
        __ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin builder for ASPxCalendar. After setting the shared CSS values, it passes three nested
    ''' objects to helpers that change them in place. Those objects come from the control's own
    ''' properties, so the changes land on this calendar instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' The header spacing is changed through the object the property returns and is not
        ' assigned back, so this relies on HeaderStyle returning the calendar's own style
        ' instance.
        __BuildControl__control5(__ctrl.HeaderStyle)
        __BuildControl__control6(__ctrl.LoadingPanelStyle)
        ' LoadingPanelImage is passed to the same kind of helper as the callback panel's, but this
        ' one points to the Editors image, not the Web one.
        __BuildControl__control7(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Loading image helper used only by the callback panel builder, and it points to the Web
    ''' subfolder of the theme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' A fixed path with no placeholder. If the theme folder is renamed, this string and
        ' AppRelativeTemplateSourceDirectory both have to change.
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Does the same job as the calendar's loading panel helper. It is kept as a separate method,
    ''' so changing the gap for one control means editing only its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Skin builder for ASPxCallbackPanel. It sets no SpriteCssFilePath, unlike the editor
    ''' builders, and configures the loading image before the loading style. The order does not
    ''' matter here, because the two helpers touch different objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control8(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' The loading image comes from the Web subfolder, as set by the helper.
        __BuildControl__control9(__ctrl.LoadingPanelImage)
        __BuildControl__control10(__ctrl.LoadingPanelStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the background image inside a captcha image's properties. It is reached only through
    ''' the captcha image helper below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)
        ' A fixed path into the Editors subfolder. A missing file at this path would not be
        ' detected here, because this only assigns a string.
        __ctrl.ImageUrl = "~/App_Themes/DevEx/Editors/caChallengeImageBack.png"
    End Sub
    
    ''' <summary>
    ''' Helper that fills a CaptchaImageProperties object with a border, a text color and a
    ''' background image. It nests the background setup in a further helper instead of setting the
    ''' image directly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' The three FromArgb arguments are red, green and blue, and the three-argument form gives
        ' full opacity. Casting each literal through Byte first limits it to 0–255, so a literal
        ' outside that range would fail the conversion rather than wrap.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(168,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(180,Byte),Integer))
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(1)
        ' The foreground color is built the same way as the border color, from red 205, green 175
        ' and blue 228.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(CType(CType(205,Byte),Integer), CType(CType(175,Byte),Integer), CType(CType(228,Byte),Integer))
        ' Runs last, after the border and colors are set, and changes the BackgroundImage object
        ' that the captcha properties already hold.
        __BuildControl__control13(__ctrl.BackgroundImage)
    End Sub
    
    ''' <summary>
    ''' Helper for the captcha refresh button style. It changes only the top padding, so the other
    ''' paddings keep the values they already had.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.RefreshButtonStyle)
        ' Paddings is read and then changed in place. A 4-pixel top padding moves the button's
        ' content down by 4 pixels within its cell.
        __ctrl.Paddings.PaddingTop = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Sets the loading image URL to the Editors path, the same value the calendar's image helper
    ''' sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same literal as the calendar's loading image, so both helpers show the same image
        ' file from the theme's Editors folder.
        __ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    End Sub
    
End Class
End Namespace

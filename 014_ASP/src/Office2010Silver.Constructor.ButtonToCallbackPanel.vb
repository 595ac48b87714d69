Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class Office2010Silver

    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Marks the constructor as non-user code, so a debugger set to Just My Code steps over it
    ''' rather than walking through every skin registration.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Runs the PageTheme base constructor before any field of this class is filled.
        MyBase.New
        ' The capacity of 71 equals the number of skin entries stored further down. Adding or
        ' removing a skin should change both together so the count and the capacity stay matched.
        Me.__controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' In Visual Basic the 18 is the upper bound, not the length, so the array holds 19 paths
        ' at indices 0 through 18. Writing a new path at index 19 without raising the bound would
        ' throw IndexOutOfRangeException.
        Dim _localLinkedStyleSheets(18) As String
        ' Paths are grouped by folder, with sprite.css ahead of styles.css where a folder has
        ' both. Chart and SpellChecker list only styles.css, and Web adds HESprite.css ahead of
        ' its sprite.css.
        _localLinkedStyleSheets(0) = "~/App_Themes/Office2010Silver/Chart/styles.css"
        _localLinkedStyleSheets(1) = "~/App_Themes/Office2010Silver/Editors/sprite.css"
        _localLinkedStyleSheets(2) = "~/App_Themes/Office2010Silver/Editors/styles.css"
        _localLinkedStyleSheets(3) = "~/App_Themes/Office2010Silver/GridView/sprite.css"
        _localLinkedStyleSheets(4) = "~/App_Themes/Office2010Silver/GridView/styles.css"
        _localLinkedStyleSheets(5) = "~/App_Themes/Office2010Silver/HtmlEditor/sprite.css"
        _localLinkedStyleSheets(6) = "~/App_Themes/Office2010Silver/HtmlEditor/styles.css"
        _localLinkedStyleSheets(7) = "~/App_Themes/Office2010Silver/PivotGrid/sprite.css"
        _localLinkedStyleSheets(8) = "~/App_Themes/Office2010Silver/PivotGrid/styles.css"
        _localLinkedStyleSheets(9) = "~/App_Themes/Office2010Silver/Scheduler/sprite.css"
        _localLinkedStyleSheets(10) = "~/App_Themes/Office2010Silver/Scheduler/styles.css"
        _localLinkedStyleSheets(11) = "~/App_Themes/Office2010Silver/SpellChecker/styles.css"
        _localLinkedStyleSheets(12) = "~/App_Themes/Office2010Silver/TreeList/sprite.css"
        _localLinkedStyleSheets(13) = "~/App_Themes/Office2010Silver/TreeList/styles.css"
        _localLinkedStyleSheets(14) = "~/App_Themes/Office2010Silver/Web/HESprite.css"
        _localLinkedStyleSheets(15) = "~/App_Themes/Office2010Silver/Web/sprite.css"
        _localLinkedStyleSheets(16) = "~/App_Themes/Office2010Silver/Web/styles.css"
        _localLinkedStyleSheets(17) = "~/App_Themes/Office2010Silver/XtraReports/sprite.css"
        _localLinkedStyleSheets(18) = "~/App_Themes/Office2010Silver/XtraReports/styles.css"
        ' The field is set only once all 19 slots hold a path, so it never refers to a partly
        ' filled array.
        Me.__linkedStyleSheets = _localLinkedStyleSheets
        ' Each entry pairs an exact control type with a build method. AddressOf is turned into a
        ' ControlSkinDelegate because that is the parameter type of the ControlSkin constructor;
        ' this works because each build method takes a Control and returns a Control. The indexer
        ' stores the entry, so a repeated key replaces the earlier skin instead of throwing.
        Me.__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf Me.__BuildControl__control2)
        Me.__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf Me.__BuildControl__control3)
        ' The calendar's build method does more than set paths: it also configures three objects
        ' the calendar owns, through three helper methods.
        Me.__controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf Me.__BuildControl__control4)
        ' The callback panel's build method sets its loading image and loading style through two
        ' helper methods of its own, separate from the calendar's.
        Me.__controlSkins(__BuildControl__control8_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf Me.__BuildControl__control8)
        Me.__controlSkins(__BuildControl__control11_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf Me.__BuildControl__control11)
        Me.__controlSkins(__BuildControl__control15_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf Me.__BuildControl__control15)
        Me.__controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf Me.__BuildControl__control16)
        Me.__controlSkins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf Me.__BuildControl__control17)
        Me.__controlSkins(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf Me.__BuildControl__control19)
        Me.__controlSkins(__BuildControl__control20_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf Me.__BuildControl__control20)
        Me.__controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf Me.__BuildControl__control23)
        Me.__controlSkins(__BuildControl__control30_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf Me.__BuildControl__control30)
        Me.__controlSkins(__BuildControl__control33_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf Me.__BuildControl__control33)
        Me.__controlSkins(__BuildControl__control36_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf Me.__BuildControl__control36)
        Me.__controlSkins(__BuildControl__control41_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf Me.__BuildControl__control41)
        Me.__controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf Me.__BuildControl__control44)
        Me.__controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf Me.__BuildControl__control45)
        Me.__controlSkins(__BuildControl__control49_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf Me.__BuildControl__control49)
        Me.__controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf Me.__BuildControl__control55)
        Me.__controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf Me.__BuildControl__control59)
        ' Every entry uses a key field and a build method that carry the same number. When
        ' renaming or renumbering, change both names together so a key is never paired with
        ' another control's method.
        Me.__controlSkins(__BuildControl__control72_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf Me.__BuildControl__control72)
        Me.__controlSkins(__BuildControl__control84_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf Me.__BuildControl__control84)
        Me.__controlSkins(__BuildControl__control89_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf Me.__BuildControl__control89)
        Me.__controlSkins(__BuildControl__control101_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf Me.__BuildControl__control101)
        Me.__controlSkins(__BuildControl__control102_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf Me.__BuildControl__control102)
        Me.__controlSkins(__BuildControl__control108_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf Me.__BuildControl__control108)
        Me.__controlSkins(__BuildControl__control111_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf Me.__BuildControl__control111)
        Me.__controlSkins(__BuildControl__control112_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf Me.__BuildControl__control112)
        Me.__controlSkins(__BuildControl__control115_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf Me.__BuildControl__control115)
        Me.__controlSkins(__BuildControl__control117_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf Me.__BuildControl__control117)
        ' ASPxMenu appears in four entries, each with its own key field. If two of those fields
        ' ever held the same value, the later assignment would silently take the place of the
        ' earlier skin.
        Me.__controlSkins(__BuildControl__control118_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control118)
        Me.__controlSkins(__BuildControl__control123_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control123)
        Me.__controlSkins(__BuildControl__control128_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control128)
        Me.__controlSkins(__BuildControl__control134_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf Me.__BuildControl__control134)
        Me.__controlSkins(__BuildControl__control137_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf Me.__BuildControl__control137)
        Me.__controlSkins(__BuildControl__control140_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf Me.__BuildControl__control140)
        Me.__controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf Me.__BuildControl__control159)
        Me.__controlSkins(__BuildControl__control166_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf Me.__BuildControl__control166)
        Me.__controlSkins(__BuildControl__control168_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf Me.__BuildControl__control168)
        Me.__controlSkins(__BuildControl__control178_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf Me.__BuildControl__control178)
        ' ASPxPopupMenu gets an entry of its own. The ASPxMenu skins are registered under the
        ' ASPxMenu type, and the lookup goes by a control's exact type, so a popup menu does not
        ' pick them up.
        Me.__controlSkins(__BuildControl__control181_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf Me.__BuildControl__control181)
        Me.__controlSkins(__BuildControl__control187_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf Me.__BuildControl__control187)
        Me.__controlSkins(__BuildControl__control188_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf Me.__BuildControl__control188)
        Me.__controlSkins(__BuildControl__control189_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf Me.__BuildControl__control189)
        Me.__controlSkins(__BuildControl__control190_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf Me.__BuildControl__control190)
        Me.__controlSkins(__BuildControl__control191_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf Me.__BuildControl__control191)
        Me.__controlSkins(__BuildControl__control194_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf Me.__BuildControl__control194)
        Me.__controlSkins(__BuildControl__control198_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf Me.__BuildControl__control198)
        Me.__controlSkins(__BuildControl__control207_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf Me.__BuildControl__control207)
        Me.__controlSkins(__BuildControl__control227_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf Me.__BuildControl__control227)
        Me.__controlSkins(__BuildControl__control230_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf Me.__BuildControl__control230)
        Me.__controlSkins(__BuildControl__control231_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf Me.__BuildControl__control231)
        Me.__controlSkins(__BuildControl__control233_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf Me.__BuildControl__control233)
        Me.__controlSkins(__BuildControl__control237_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf Me.__BuildControl__control237)
        Me.__controlSkins(__BuildControl__control238_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf Me.__BuildControl__control238)
        Me.__controlSkins(__BuildControl__control239_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf Me.__BuildControl__control239)
        Me.__controlSkins(__BuildControl__control256_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf Me.__BuildControl__control256)
        Me.__controlSkins(__BuildControl__control259_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf Me.__BuildControl__control259)
        Me.__controlSkins(__BuildControl__control260_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf Me.__BuildControl__control260)
        Me.__controlSkins(__BuildControl__control269_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf Me.__BuildControl__control269)
        Me.__controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf Me.__BuildControl__control274)
        Me.__controlSkins(__BuildControl__control275_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf Me.__BuildControl__control275)
        Me.__controlSkins(__BuildControl__control276_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf Me.__BuildControl__control276)
        Me.__controlSkins(__BuildControl__control279_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf Me.__BuildControl__control279)
        Me.__controlSkins(__BuildControl__control280_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf Me.__BuildControl__control280)
        Me.__controlSkins(__BuildControl__control282_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf Me.__BuildControl__control282)
        Me.__controlSkins(__BuildControl__control283_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf Me.__BuildControl__control283)
        Me.__controlSkins(__BuildControl__control287_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf Me.__BuildControl__control287)
        Me.__controlSkins(__BuildControl__control292_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf Me.__BuildControl__control292)
        Me.__controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf Me.__BuildControl__control295)
        Me.__controlSkins(__BuildControl__control298_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf Me.__BuildControl__control298)
        ' When the flag is already True, this block leaves it unchanged. No code in this class
        ' sets it back to False.
        If Not (Me.__initialized) Then
            Me.__initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Tells ASP.NET which folder to resolve the theme's relative paths against. It is the same
    ''' prefix that begins every path literal in this class, so renaming the theme folder means
    ''' changing both.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/Office2010Silver/"
        End Get
    End Property

    ''' <summary>
    ''' Returns the dictionary built in the constructor, not a copy, so every read sees the same 71
    ''' entries.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return Me.__controlSkins
        End Get
    End Property

    ''' <summary>
    ''' Returns the constructor's array as is, without copying it.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' CType succeeds only when the control really is an ASPxButton and throws
        ' InvalidCastException otherwise. The GetType(ASPxButton) registered with this method in
        ' the constructor is what keeps the two in step.
        Dim _localCtrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        ' If {0} is filled with a folder name such as Editors, the path becomes
        ' ~/App_Themes/Office2010Silver/Editors/sprite.css, which is entry 1 of the linked list. A
        ' folder missing from that list would name a sheet the theme does not link.
        _localCtrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        _localCtrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        ' The postfix is the theme name again. Every build method in this file that sets
        ' CssPostfix uses this same literal, so renaming the theme means editing each of them
        ' along with the paths.
        _localCtrl.CssPostfix = "Office2010Silver"
        ' Assigning to the function's name sets the return value without leaving the function. Any
        ' statement placed after this still runs before the same control is handed back.
        __BuildControl__control2 = _localCtrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The same cast rule as the button applies here: only an ASPxButtonEdit passes, matching
        ' its registration in the constructor.
        Dim _localCtrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        _localCtrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        _localCtrl.CssPostfix = "Office2010Silver"
        _localCtrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        ' The Integer 0 becomes a Unit through Unit's implicit conversion. Option Strict On allows
        ' this because the conversion is widening, and the result is zero pixels. The helper
        ' methods below build their Unit values explicitly instead.
        _localCtrl.Spacing = 0
        __BuildControl__control3 = _localCtrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The object passed in is the style the calendar method reads from HeaderStyle, so no cast
        ' is needed and no new style is created.
        Dim _localCtrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
        ' One pixel of spacing is set on the header style only. The calendar's other parts keep
        ' their own spacing.
        _localCtrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim _localCtrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        ' Five pixels between the loading image and its text. The callback panel's loading style
        ' gets the same five pixels in its own helper method, so change both to keep the two
        ' loading panels alike.
        _localCtrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control7(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The parameter is written directly, with no local alias. The Url is set on the
        ' ImageProperties object the calendar returned for LoadingPanelImage, and the image comes
        ' from the Editors folder.
        __ctrl.Url = "~/App_Themes/Office2010Silver/Editors/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Only an ASPxCalendar passes this cast, matching the type registered for this method.
        Dim _localCtrl As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' The sheet paths and the postfix are set before any sub-object is touched. The three
        ' helper calls below do not depend on these values.
        _localCtrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        _localCtrl.CssPostfix = "Office2010Silver"
        _localCtrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
        ' Each call receives a different object owned by the calendar: its header style, its
        ' loading-panel style and its loading-panel image. No call reads what another writes, so
        ' their order can change freely.
        Me.__BuildControl__control5(_localCtrl.HeaderStyle)
        Me.__BuildControl__control6(_localCtrl.LoadingPanelStyle)
        Me.__BuildControl__control7(_localCtrl.LoadingPanelImage)
        ' The same calendar instance that came in is returned, now changed; no new control is
        ' created.
        __BuildControl__control4 = _localCtrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The callback panel's loading image comes from the Web folder, while the calendar's comes
        ' from Editors. They are separate files, so changing one does not affect the other.
        __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim _localCtrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        ' Matches the calendar's 5 pixel loading-panel spacing. The value is written twice, once
        ' in each helper method, so edit both together.
        _localCtrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control8(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Only an ASPxCallbackPanel passes this cast, matching the type registered for this method
        ' in the constructor.
        Dim _localCtrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        ' The callback panel sets a styles.css path and a postfix but no SpriteCssFilePath, unlike
        ' the button, the button edit and the calendar.
        _localCtrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
        _localCtrl.CssPostfix = "Office2010Silver"
        ' The image is set first and the style second. They are separate objects on the panel, so
        ' swapping the two calls gives the same result.
        Me.__BuildControl__control9(_localCtrl.LoadingPanelImage)
        Me.__BuildControl__control10(_localCtrl.LoadingPanelStyle)
        ' The same panel that came in is returned, with its paths, postfix, loading image and
        ' loading style now set.
        __BuildControl__control8 = _localCtrl
    End Function
End Class
End Namespace

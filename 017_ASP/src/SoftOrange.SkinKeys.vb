Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class SoftOrange

        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Each shared key in this run is created once, in declaration order, when the class's
        ''' shared fields are initialized. The runtime runs that initialization a single time even
        ''' under concurrent requests, so every instance of the theme shares the same key objects. A
        ''' key pairs a control type with a skin ID. The empty ID used here selects the default
        ''' skin, which applies to each ASPxButton that sets no SkinID.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")

        ''' <summary>
        ''' ASPxButtonEdit gets its own key apart from ASPxButton's because skin lookup matches the
        ''' exact type passed to GetType. A skin keyed for one type is not picked up by a
        ''' differently named type.
        ''' </summary>
        Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")

        Private Shared __BuildControl__control7_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")

        ''' <summary>
        ''' Types from other namespaces, such as ASPxCallbackPanel here, are keyed the same way. The
        ''' namespace only decides which type GetType resolves, and the key depends on nothing else.
        ''' </summary>
        Private Shared __BuildControl__control16_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")

        Private Shared __BuildControl__control18_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")

        Private Shared __BuildControl__control21_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")

        Private Shared __BuildControl__control22_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")

        ''' <summary>
        ''' The numbers inside these field names skip values, for example 23 follows 22 and then 31
        ''' comes next. They are only part of each name, and no key's value depends on them.
        ''' </summary>
        Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")

        Private Shared __BuildControl__control31_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")

        Private Shared __BuildControl__control36_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")

        Private Shared __BuildControl__control42_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")

        Private Shared __BuildControl__control45_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")

        Private Shared __BuildControl__control53_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")

        Private Shared __BuildControl__control57_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")

        ''' <summary>
        ''' This type lives in the XtraReports namespace, so its assembly must load for this
        ''' initializer to run. If any type named in these shared initializers cannot be resolved,
        ''' type initialization fails and every later use of the class throws
        ''' TypeInitializationException.
        ''' </summary>
        Private Shared __BuildControl__control61_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")

        Private Shared __BuildControl__control64_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")

        Private Shared __BuildControl__control69_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")

        Private Shared __BuildControl__control77_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")

        Private Shared __BuildControl__control82_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")

        Private Shared __BuildControl__control86_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")

        ''' <summary>
        ''' The default grid skin follows the same rule as the other default keys. A grid that sets
        ''' a SkinID does not match this key and is looked up under its own type and ID pair
        ''' instead.
        ''' </summary>
        Private Shared __BuildControl__control105_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")

        Private Shared __BuildControl__control122_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")

        Private Shared __BuildControl__control127_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")

        Private Shared __BuildControl__control135_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")

        Private Shared __BuildControl__control136_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")

        Private Shared __BuildControl__control141_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")

        Private Shared __BuildControl__control144_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")

        Private Shared __BuildControl__control145_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")

        Private Shared __BuildControl__control150_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")

        Private Shared __BuildControl__control152_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")

        ''' <summary>
        ''' This is the first of four keys for ASPxMenu, and the only one with an empty skin ID. A
        ''' menu without a SkinID resolves through this key. The next three keys differ from it only
        ''' by skin ID, so all four stay distinct.
        ''' </summary>
        Private Shared __BuildControl__control156_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")

        ''' <summary>
        ''' This is a named skin for ASPxMenu. A menu whose SkinID is "MenuToolBar" matches this key
        ''' rather than the default one. Renaming the string here without renaming the control's
        ''' SkinID moves that menu off this key.
        ''' </summary>
        Private Shared __BuildControl__control159_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")

        ''' <summary>
        ''' The "MenuButtons" key follows the same rule. For example, a menu with SkinID
        ''' "MenuButtons" resolves here, while one with SkinID "MenuLinks" resolves two keys further
        ''' down.
        ''' </summary>
        Private Shared __BuildControl__control163_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")

        ''' <summary>
        ''' This is the last named menu skin. Only ASPxMenu has named skins in this class, three of
        ''' them, and every other type has just one default key.
        ''' </summary>
        Private Shared __BuildControl__control168_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")

        Private Shared __BuildControl__control170_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")

        Private Shared __BuildControl__control172_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")

        Private Shared __BuildControl__control177_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")

        Private Shared __BuildControl__control182_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")

        Private Shared __BuildControl__control183_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")

        Private Shared __BuildControl__control191_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")

        ''' <summary>
        ''' ASPxPopupMenu is its own type, so it gets its own default key. It does not share any of
        ''' the four ASPxMenu keys above, even though the names look alike.
        ''' </summary>
        Private Shared __BuildControl__control193_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")

        Private Shared __BuildControl__control196_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")

        Private Shared __BuildControl__control197_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")

        Private Shared __BuildControl__control198_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")

        Private Shared __BuildControl__control199_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")

        Private Shared __BuildControl__control200_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")

        Private Shared __BuildControl__control203_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")

        ''' <summary>
        ''' The scheduler's default key is separate from the keys for the scheduler's smaller editor
        ''' types further down. Each of those is also matched by its own exact type.
        ''' </summary>
        Private Shared __BuildControl__control207_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")

        Private Shared __BuildControl__control235_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")

        Private Shared __BuildControl__control244_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")

        Private Shared __BuildControl__control246_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")

        Private Shared __BuildControl__control247_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")

        Private Shared __BuildControl__control249_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")

        Private Shared __BuildControl__control253_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")

        Private Shared __BuildControl__control257_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")

        Private Shared __BuildControl__control258_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")

        Private Shared __BuildControl__control267_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")

        Private Shared __BuildControl__control273_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")

        Private Shared __BuildControl__control274_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")

        Private Shared __BuildControl__control281_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")

        Private Shared __BuildControl__control286_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")

        Private Shared __BuildControl__control287_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")

        ''' <summary>
        ''' MonthEdit and the other types from the scheduler's Controls namespace are keyed exactly
        ''' like the top-level controls, with an empty skin ID for the default skin.
        ''' </summary>
        Private Shared __BuildControl__control288_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")

        Private Shared __BuildControl__control294_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")

        ''' <summary>
        ''' The report-related types (ReportDocumentMap, ReportParametersPanel, ReportToolbar and
        ''' ReportViewer) each get separate default keys. This is on top of the key for
        ''' ASPxDocumentViewer from the same namespace.
        ''' </summary>
        Private Shared __BuildControl__control295_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")

        Private Shared __BuildControl__control297_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")

        Private Shared __BuildControl__control298_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")

        Private Shared __BuildControl__control301_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")

        ''' <summary>
        ''' WebChartControl comes from the XtraCharts namespace, so its assembly too must load for
        ''' the shared initializers to succeed.
        ''' </summary>
        Private Shared __BuildControl__control304_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")

        Private Shared __BuildControl__control306_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")

        ''' <summary>
        ''' This is the last skin key, making 71 in all: 68 default keys with an empty skin ID and 3
        ''' named ASPxMenu keys. No type and skin ID pair appears twice, so no two keys collide.
        ''' </summary>
        Private Shared __BuildControl__control312_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

        ''' <summary>
        ''' This dictionary is an instance field, unlike the shared keys above, so each theme
        ''' instance holds its own dictionary. HybridDictionary keeps a small list while it holds
        ''' few entries and switches to a hash table as it grows, which keeps lookups fast for a
        ''' table of dozens of entries. It stays Nothing until something assigns it.
        ''' </summary>
        Private __controlSkins As System.Collections.Specialized.HybridDictionary

        ''' <summary>
        ''' PageTheme exposes the theme's linked style sheets as a string array, and this
        ''' per-instance field is typed to match. Like the dictionary, it is Nothing until assigned.
        ''' </summary>
        Private __linkedStyleSheets() As String

        ''' <summary>
        ''' This flag is shared, so one value covers every instance of the class in the application
        ''' domain rather than one per theme object. It starts as False, the default for Boolean,
        ''' until some code sets it.
        ''' </summary>
        Private Shared __initialized As Boolean

    End Class

End Namespace

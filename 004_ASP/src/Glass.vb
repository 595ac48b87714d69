' Declares the state of the Glass page theme, a PageTheme subclass that spans a wide range of
' DevExpress web controls. When the class is first initialized, each shared key field receives a
' value from PageTheme.CreateSkinKey, which pairs a control type with a skin ID string. Every
' Glass instance then reuses the same key objects. Per-instance fields hold a HybridDictionary
' named for control skins and a string array named for linked stylesheets, and one shared Boolean
' is visible to all instances. Shared initializers run in declaration order, so all keys exist
' before any instance member can read them.
Imports System.Collections.Specialized
Imports System.Web.UI
Imports DevExpress.Utils
Imports DevExpress.Utils.About
Imports System.Drawing
Imports DevExpress.Web.ASPxCallbackPanel
Imports DevExpress.Web.ASPxClasses.Internal
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxDataView
Imports DevExpress.Web.ASPxDocking
Imports DevExpress.Web.ASPxRoundPanel
Imports DevExpress.Web.Internal
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.Web.ASPxClasses.Design
Imports DevExpress.Web.ASPxMenu
Imports DevExpress.Web.ASPxNavBar
Imports DevExpress.Web.ASPxNewsControl
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxSiteMapControl
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.Web.ASPxUploadControl.Internal
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.ASPxHeadline
Imports DevExpress.Web.ASPxTitleIndex
Imports DevExpress.Web.ASPxTitleIndex.Internal
Imports DevExpress.Web.ASPxCloudControl
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraCharts.Web
Imports DevExpress.Web.ASPxGridLookup
Imports DevExpress.Web.ASPxImageGallery
Imports DevExpress.Web.ASPxImageSlider
Imports DevExpress.Web.ASPxData


Namespace ASP
	
	<System.Runtime.CompilerServices.CompilerGlobalScope()> _
	Partial Public Class Glass
		Inherits PageTheme

#Region "BuildControl Code"

		''' <summary>
		''' HybridDictionary keeps its entries in a list while the count is small and moves them to
		''' a hash table once it grows, so lookups stay cheap with few or many entries. As an
		''' instance field, each Glass object holds its own reference, unlike the Shared skin keys
		''' below that every instance reads.
		''' </summary>
		Private __controlSkins As HybridDictionary

#End Region

#Region "Linked stylesheets/scripts"

		''' <summary>
		''' Holds one string per linked stylesheet. An array has a fixed length once created, so
		''' adding a sheet means allocating a new array. Until it is assigned, the field is Nothing
		''' rather than an empty array, so code reading it must check for Nothing before taking its
		''' Length.
		''' </summary>
		Private __linkedStyleSheets() As String

#End Region

		''' <summary>
		''' Because this field is Shared, one value serves every Glass instance in the application
		''' domain. It starts as False, since the declaration has no initializer.
		''' </summary>
		Private Shared __initialized As Boolean

#Region "BuildSkinDictionary Code"

		''' <summary>
		''' Each key is computed once, when the class is initialized, and then reused. Skin lookups
		''' therefore compare against the same object rather than a key built per request. Both
		''' arguments matter: the Type selects the control class and the string is the skin ID, so
		''' changing either one yields a key for a different skin.
		''' </summary>
		Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
		Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
		Private Shared __BuildControl__control7_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
		''' <summary>
		''' The type is written with its full namespace even though ASPxCallbackPanel is imported.
		''' This line therefore keeps compiling if the Imports list changes, and the same holds for
		''' every key in this region.
		''' </summary>
		Private Shared __BuildControl__control16_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
		Private Shared __BuildControl__control18_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
		Private Shared __BuildControl__control22_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
		Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
		Private Shared __BuildControl__control24_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
		Private Shared __BuildControl__control35_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
		Private Shared __BuildControl__control39_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
		Private Shared __BuildControl__control44_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
		Private Shared __BuildControl__control46_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
		''' <summary>
		''' ASPxDateNavigator and the ASPxScheduler key further down come from the same namespace
		''' but are distinct types, so each gets its own key.
		''' </summary>
		Private Shared __BuildControl__control53_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
		Private Shared __BuildControl__control57_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
		Private Shared __BuildControl__control61_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
		Private Shared __BuildControl__control64_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
		Private Shared __BuildControl__control68_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
		Private Shared __BuildControl__control74_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
		Private Shared __BuildControl__control78_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
		Private Shared __BuildControl__control82_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
		Private Shared __BuildControl__control96_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
		Private Shared __BuildControl__control107_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
		Private Shared __BuildControl__control110_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
		Private Shared __BuildControl__control121_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
		Private Shared __BuildControl__control122_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
		Private Shared __BuildControl__control126_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
		Private Shared __BuildControl__control129_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
		Private Shared __BuildControl__control130_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
		''' <summary>
		''' The ASPxLoadingPanel namespace is not among the Imports, so the full qualification here
		''' is required. The ASPxPager, ASPxPopupControl, ASPxRatingControl, ASPxRibbon and
		''' ASPxTreeView keys below depend on it in the same way.
		''' </summary>
		Private Shared __BuildControl__control135_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
		Private Shared __BuildControl__control137_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
		''' <summary>
		''' This is the first of four keys for ASPxMenu. The four share the type and differ only in
		''' skin ID, so each is a separate entry, and a menu is matched to one of them by the skin
		''' ID it carries.
		''' </summary>
		Private Shared __BuildControl__control141_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
		''' <summary>
		''' A menu must carry "MenuToolBar" as its skin ID to be matched with this key instead of
		''' the one above.
		''' </summary>
		Private Shared __BuildControl__control145_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
		''' <summary>
		''' Same type as the previous two keys. Only the "MenuButtons" string keeps it apart from
		''' them.
		''' </summary>
		Private Shared __BuildControl__control149_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
		''' <summary>
		''' This is the last ASPxMenu key. Adding another named menu skin means adding a key here
		''' with a new skin ID string.
		''' </summary>
		Private Shared __BuildControl__control154_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
		Private Shared __BuildControl__control156_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
		Private Shared __BuildControl__control158_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
		''' <summary>
		''' ASPxPageControl and the ASPxTabControl key further down share a namespace but are
		''' different types, so each gets its own key.
		''' </summary>
		Private Shared __BuildControl__control175_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
		Private Shared __BuildControl__control180_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
		Private Shared __BuildControl__control181_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
		Private Shared __BuildControl__control195_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
		''' <summary>
		''' ASPxPopupMenu gets a key of its own, separate from the ASPxMenu keys above, because each
		''' key is built from the exact type it is given.
		''' </summary>
		Private Shared __BuildControl__control197_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
		Private Shared __BuildControl__control199_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
		Private Shared __BuildControl__control200_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
		Private Shared __BuildControl__control201_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
		Private Shared __BuildControl__control202_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
		Private Shared __BuildControl__control203_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
		Private Shared __BuildControl__control206_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
		Private Shared __BuildControl__control210_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
		Private Shared __BuildControl__control239_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
		Private Shared __BuildControl__control246_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
		Private Shared __BuildControl__control248_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
		Private Shared __BuildControl__control249_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
		Private Shared __BuildControl__control251_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
		Private Shared __BuildControl__control255_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
		Private Shared __BuildControl__control259_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
		Private Shared __BuildControl__control260_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
		Private Shared __BuildControl__control274_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
		Private Shared __BuildControl__control279_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
		Private Shared __BuildControl__control280_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
		Private Shared __BuildControl__control284_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
		Private Shared __BuildControl__control289_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
		Private Shared __BuildControl__control290_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
		''' <summary>
		''' MonthEdit, RecurrenceTypeEdit, WeekDaysEdit and WeekOfMonthEdit come from the nested
		''' Controls namespace, which the imported DevExpress.Web.ASPxScheduler does not cover, so
		''' the full path is needed.
		''' </summary>
		Private Shared __BuildControl__control291_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
		Private Shared __BuildControl__control296_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
		''' <summary>
		''' This key and those for ReportDocumentMap, ReportParametersPanel, ReportViewer and the
		''' earlier ASPxDocumentViewer all use types from DevExpress.XtraReports.Web, each with its
		''' own key.
		''' </summary>
		Private Shared __BuildControl__control297_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
		Private Shared __BuildControl__control299_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
		Private Shared __BuildControl__control300_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
		Private Shared __BuildControl__control303_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
		''' <summary>
		''' WebChartControl is the only key drawn from DevExpress.XtraCharts.Web.
		''' </summary>
		Private Shared __BuildControl__control306_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
		Private Shared __BuildControl__control308_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
		''' <summary>
		''' This is the last key initialized. Because shared initializers run in declaration order,
		''' a key added after it is created after all the others. Any initializer that reads another
		''' shared field must come after that field, or it sees Nothing.
		''' </summary>
		Private Shared __BuildControl__control313_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

#End Region


	End Class

End Namespace

' Defines Moderno, an ASP.NET page theme derived from PageTheme, which holds a set of skin keys
' for DevExpress web controls. Each shared field stores a key that PageTheme.CreateSkinKey builds
' from a control type and a skin ID. An empty ID marks the default skin for that type, and a named
' ID marks an alternate skin that a control must request through its SkinID. The keys are computed
' once, when the class's shared fields initialize, and every instance of the theme then uses the
' same objects. The remaining fields are a HybridDictionary, a string array and a shared Boolean,
' all declared without values.
Imports System.Web
Imports System.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class Moderno
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' A HybridDictionary starts as a ListDictionary and switches to a Hashtable once its entry
    ''' count passes the class's threshold, so it stays cheap for a handful of keys and still scales
    ''' to the dozens declared below. It has no initializer, so it is Nothing until assigned.
    ''' </summary>
    Private __controlSkins As System.Collections.Specialized.HybridDictionary
    ''' <summary>
    ''' The array is declared without bounds or initializer, so it is Nothing, not an empty array,
    ''' until assigned. Code that reads it must check for Nothing before using Length or indexing.
    ''' </summary>
    Private __linkedStyleSheets() As String
    ''' <summary>
    ''' Because it is Shared, one value is seen by every instance of the theme in the application
    ''' domain. It starts as False because no initializer is given, and once set it stays set for
    ''' all later instances.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Shared initializers run once, in declaration order, before the class is first used, so every
    ''' key below exists before any instance is created. The empty skin ID makes this the
    ''' default-skin key for ASPxButton, which matches a button whose SkinID is left unset.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
    ''' <summary>
    ''' Each key is tied to one exact control type, so ASPxButtonEdit gets its own key, separate
    ''' from the ASPxButton key above, even though both types sit in the ASPxEditors namespace.
    ''' </summary>
    Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    ''' <summary>
    ''' Default key for ASPxCalendar, kept separate from the date-picking controls that appear
    ''' further down under other types.
    ''' </summary>
    Private Shared __BuildControl__control7_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    Private Shared __BuildControl__control15_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    Private Shared __BuildControl__control17_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    Private Shared __BuildControl__control21_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    Private Shared __BuildControl__control22_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    Private Shared __BuildControl__control33_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    Private Shared __BuildControl__control37_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    Private Shared __BuildControl__control42_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
    Private Shared __BuildControl__control45_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    ''' <summary>
    ''' ASPxDateNavigator comes from the scheduler namespace rather than ASPxEditors. Because keys
    ''' go by type, it needs its own entry and does not share the ASPxCalendar key.
    ''' </summary>
    Private Shared __BuildControl__control52_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    Private Shared __BuildControl__control56_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    ''' <summary>
    ''' Keys can name types from any namespace. This one covers the document viewer from the
    ''' XtraReports.Web reporting library, alongside the ASPx web controls.
    ''' </summary>
    Private Shared __BuildControl__control60_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    Private Shared __BuildControl__control64_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    Private Shared __BuildControl__control68_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    Private Shared __BuildControl__control80_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    Private Shared __BuildControl__control84_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    Private Shared __BuildControl__control85_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    Private Shared __BuildControl__control105_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
    Private Shared __BuildControl__control121_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    Private Shared __BuildControl__control125_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    Private Shared __BuildControl__control142_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    Private Shared __BuildControl__control143_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    Private Shared __BuildControl__control150_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    Private Shared __BuildControl__control153_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
    Private Shared __BuildControl__control154_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
    Private Shared __BuildControl__control159_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    Private Shared __BuildControl__control161_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
    ''' <summary>
    ''' Default key for ASPxMenu. It and the next three keys all use the ASPxMenu type and differ
    ''' only in skin ID. For example, a menu with no SkinID maps to this key, while one with SkinID
    ''' set to MenuLinks maps to the MenuLinks key below.
    ''' </summary>
    Private Shared __BuildControl__control165_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
    ''' <summary>
    ''' A named skin key: only an ASPxMenu whose SkinID is MenuToolBar corresponds to it. A menu
    ''' whose SkinID is some other string, such as MenuBar, matches none of the four ASPxMenu keys
    ''' declared here.
    ''' </summary>
    Private Shared __BuildControl__control168_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
    ''' <summary>
    ''' Second named ASPxMenu key, built the same way as the MenuToolBar key but with the ID
    ''' MenuButtons. Changing either string changes which menus the key corresponds to.
    ''' </summary>
    Private Shared __BuildControl__control175_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
    ''' <summary>
    ''' Third and last named key in the class. Every other key is built with an empty skin ID, so
    ''' ASPxMenu is the only type here with alternate skins.
    ''' </summary>
    Private Shared __BuildControl__control181_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
    Private Shared __BuildControl__control183_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    Private Shared __BuildControl__control185_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    Private Shared __BuildControl__control197_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    Private Shared __BuildControl__control199_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
    Private Shared __BuildControl__control205_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    Private Shared __BuildControl__control216_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    ''' <summary>
    ''' ASPxPopupMenu is a distinct type from ASPxMenu. It therefore gets its own default key and is
    ''' not covered by any of the four menu keys above.
    ''' </summary>
    Private Shared __BuildControl__control218_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    Private Shared __BuildControl__control222_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    Private Shared __BuildControl__control223_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    Private Shared __BuildControl__control224_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    Private Shared __BuildControl__control225_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    Private Shared __BuildControl__control226_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    Private Shared __BuildControl__control229_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    ''' <summary>
    ''' Default key for ASPxScheduler itself. Its helper editors from the Controls namespace get
    ''' their own keys near the end of the list.
    ''' </summary>
    Private Shared __BuildControl__control232_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    Private Shared __BuildControl__control242_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    Private Shared __BuildControl__control258_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    Private Shared __BuildControl__control260_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    Private Shared __BuildControl__control261_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    Private Shared __BuildControl__control264_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    Private Shared __BuildControl__control268_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    Private Shared __BuildControl__control272_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    Private Shared __BuildControl__control273_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    Private Shared __BuildControl__control283_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    Private Shared __BuildControl__control288_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    Private Shared __BuildControl__control289_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    Private Shared __BuildControl__control295_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    Private Shared __BuildControl__control301_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    Private Shared __BuildControl__control302_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    ''' <summary>
    ''' MonthEdit is one of four scheduler editors from the ASPxScheduler.Controls namespace, along
    ''' with RecurrenceTypeEdit, WeekDaysEdit and WeekOfMonthEdit. Each of the four gets its own
    ''' default key.
    ''' </summary>
    Private Shared __BuildControl__control303_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    Private Shared __BuildControl__control307_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    ''' <summary>
    ''' First of four XtraReports.Web keys: ReportDocumentMap, ReportParametersPanel, ReportToolbar
    ''' and ReportViewer. Each is a separate type, so each needs its own key.
    ''' </summary>
    Private Shared __BuildControl__control308_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
    Private Shared __BuildControl__control310_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
    Private Shared __BuildControl__control311_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
    Private Shared __BuildControl__control314_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
    ''' <summary>
    ''' WebChartControl comes from the XtraCharts.Web namespace and is the only charting type given
    ''' a key here.
    ''' </summary>
    Private Shared __BuildControl__control317_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
    Private Shared __BuildControl__control318_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    ''' <summary>
    ''' Last shared key in the class. Like all but the three menu keys, it uses an empty skin ID, so
    ''' it corresponds to WeekOfMonthEdit controls that set no SkinID.
    ''' </summary>
    Private Shared __BuildControl__control322_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
End Class
End Namespace

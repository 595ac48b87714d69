' Defines an ASP.NET page theme for pages built with DevExpress web controls; it derives from
' PageTheme, so the ASP.NET runtime can apply it to a page. Each instance holds its own skin
' dictionary and linked style-sheet list, while one Shared flag is common to all instances. Most
' of the class is a set of Shared skin keys. Each key pairs a control type with a skin ID: an
' empty ID is the type's default skin, and a non-empty one is a named skin that a control selects
' through its SkinID property.
Imports System
Imports System.Collections.Specialized
Imports System.Web.UI

Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxNavBar
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraCharts.Web
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.Web.ASPxFileManager

Namespace ASP
	<System.Runtime.CompilerServices.CompilerGlobalScope>
	Partial Public Class Youthful
	Inherits System.Web.UI.PageTheme
		''' <summary>
		''' Keyed by skin keys like the Shared ones below. HybridDictionary uses a small list while
		''' it holds few entries and switches to a hash table as it grows, so lookups stay cheap at
		''' any size.
		''' </summary>
		Private __controlSkins As HybridDictionary
		''' <summary>
		''' Holds no array until something assigns one, so any code that reads it has to allow for
		''' Nothing.
		''' </summary>
		Private __linkedStyleSheets() As String
		''' <summary>
		''' Because it is Shared, one value is common to every instance in the application domain,
		''' unlike the two per-instance fields above. It starts as False.
		''' </summary>
		Private Shared __initialized As Boolean

        ''' <summary>
        ''' Shared field initializers run once, before the class is first used, so every page
        ''' request reuses the same key objects instead of building them again. CreateSkinKey
        ''' combines the control type with the skin ID, and the empty ID here marks the default skin
        ''' that applies to an ASPxButton whose SkinID is left unset.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxButton), "")
        ''' <summary>
        ''' Skin lookup uses the control's own type, so ASPxButtonEdit needs its own key and does
        ''' not share the ASPxButton one. The same holds for every editor type that follows.
        ''' </summary>
        Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxButtonEdit), "")
        Private Shared __BuildControl__control7_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxCalendar), "")
        ''' <summary>
        ''' Types from namespaces that are not imported, such as the callback panel, are written
        ''' with their full namespace. The resulting key is the same as it would be with a short
        ''' name.
        ''' </summary>
        Private Shared __BuildControl__control17_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
        Private Shared __BuildControl__control19_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
        Private Shared __BuildControl__control22_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxCheckBox), "")
        Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxCheckBoxList), "")
        Private Shared __BuildControl__control24_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
        Private Shared __BuildControl__control34_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxColorEdit), "")
        Private Shared __BuildControl__control38_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxComboBox), "")
        Private Shared __BuildControl__control43_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
        Private Shared __BuildControl__control46_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
        Private Shared __BuildControl__control53_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
        Private Shared __BuildControl__control59_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
        Private Shared __BuildControl__control63_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxDocumentViewer), "")
        Private Shared __BuildControl__control66_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxDropDownEdit), "")
        Private Shared __BuildControl__control70_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
        Private Shared __BuildControl__control78_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
        Private Shared __BuildControl__control83_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
        Private Shared __BuildControl__control87_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
        Private Shared __BuildControl__control105_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
        Private Shared __BuildControl__control120_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
        Private Shared __BuildControl__control127_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxHtmlEditor), "")
        Private Shared __BuildControl__control136_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxHyperLink), "")
        Private Shared __BuildControl__control137_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
        Private Shared __BuildControl__control142_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
        Private Shared __BuildControl__control145_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
        Private Shared __BuildControl__control146_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
        Private Shared __BuildControl__control151_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
        Private Shared __BuildControl__control153_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxMemo), "")
        ''' <summary>
        ''' This is the default key for ASPxMenu. The three lines after it reuse the same type with
        ''' named skin IDs.
        ''' </summary>
        Private Shared __BuildControl__control157_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
        ''' <summary>
        ''' This key, with the next two, gives ASPxMenu the named skins MenuToolBar, MenuButtons and
        ''' MenuLinks. A menu picks one of them only when its SkinID equals that exact string; for
        ''' example, SkinID="MenuLinks" matches the third of these keys. A menu with no SkinID
        ''' matches the default key above.
        ''' </summary>
        Private Shared __BuildControl__control162_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
        Private Shared __BuildControl__control166_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
        Private Shared __BuildControl__control171_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
        Private Shared __BuildControl__control173_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
        Private Shared __BuildControl__control186_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
        ''' <summary>
        ''' ASPxPageControl has a key separate from the one for ASPxTabControl further down, even
        ''' though both types come from the same namespace, because each type is matched on its own.
        ''' </summary>
        Private Shared __BuildControl__control203_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
        Private Shared __BuildControl__control209_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
        Private Shared __BuildControl__control210_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxPivotGrid), "")
        Private Shared __BuildControl__control220_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
        ''' <summary>
        ''' ASPxPopupMenu has its own default key, since the ASPxMenu keys above, named ones
        ''' included, are tied to a different type.
        ''' </summary>
        Private Shared __BuildControl__control222_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
        Private Shared __BuildControl__control226_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
        Private Shared __BuildControl__control227_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
        Private Shared __BuildControl__control228_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
        Private Shared __BuildControl__control229_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
        Private Shared __BuildControl__control230_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
        Private Shared __BuildControl__control233_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
        ''' <summary>
        ''' Like every other key in the class except the three named ASPxMenu ones, the scheduler
        ''' key uses an empty skin ID, so it only styles schedulers that do not set SkinID.
        ''' </summary>
        Private Shared __BuildControl__control237_skinKey As Object = PageTheme.CreateSkinKey(GetType(ASPxScheduler), "")
        Private Shared __BuildControl__control247_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
        Private Shared __BuildControl__control269_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
        Private Shared __BuildControl__control271_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
        Private Shared __BuildControl__control272_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
        Private Shared __BuildControl__control274_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
        Private Shared __BuildControl__control278_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
        Private Shared __BuildControl__control282_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
        Private Shared __BuildControl__control283_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
        Private Shared __BuildControl__control302_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
        Private Shared __BuildControl__control307_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
        Private Shared __BuildControl__control308_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
        Private Shared __BuildControl__control314_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
        Private Shared __BuildControl__control319_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
        Private Shared __BuildControl__control320_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
        ''' <summary>
        ''' The scheduler form editors MonthEdit, RecurrenceTypeEdit, WeekDaysEdit and
        ''' WeekOfMonthEdit each get a default key. A skin can therefore target each editor
        ''' separately, apart from the general ASPx editors above.
        ''' </summary>
        Private Shared __BuildControl__control321_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
        Private Shared __BuildControl__control326_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
        ''' <summary>
        ''' The report parts ReportDocumentMap, ReportParametersPanel, ReportToolbar and
        ''' ReportViewer each have their own key, separate from the ASPxDocumentViewer key above.
        ''' </summary>
        Private Shared __BuildControl__control327_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
        Private Shared __BuildControl__control329_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
        Private Shared __BuildControl__control330_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
        Private Shared __BuildControl__control333_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
        ''' <summary>
        ''' The chart control comes from the charts library rather than the web editors, yet it is
        ''' keyed in the same way, by its type and an empty skin ID.
        ''' </summary>
        Private Shared __BuildControl__control336_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
        Private Shared __BuildControl__control338_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
        ''' <summary>
        ''' This is the last key. Adding a skin for a new control type, or a new named skin, means
        ''' adding a line of this form with the exact control type and the SkinID string that pages
        ''' will use.
        ''' </summary>
        Private Shared __BuildControl__control343_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

	End Class
End Namespace

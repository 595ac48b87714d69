' Defines an ASP.NET page theme whose class-level state is a set of shared skin keys, one for each
' DevExpress control type and skin ID it styles, plus per-instance slots for a skin dictionary and
' a list of linked style sheets. Each key comes from PageTheme.CreateSkinKey, which pairs a
' control type with a skin ID, so a page control is matched to a skin by its runtime type together
' with its SkinID property. The shared keys are computed once, in declaration order, when the
' class is first touched, and every theme instance reuses them. The dictionary and style sheet
' array belong to each instance.
Namespace ASP
	<System.Runtime.CompilerServices.CompilerGlobalScope()>
	Partial Public Class Office2010Black
		Inherits System.Web.UI.PageTheme
		''' <summary>
		''' HybridDictionary keeps entries in a list while small and moves them to a hash table as
		''' it grows, so lookups stay cheap for a few skins or dozens. As an instance field it
		''' starts as Nothing, and each theme object has its own.
		''' </summary>
		Private __controlSkins As System.Collections.Specialized.HybridDictionary
		''' <summary>
		''' Starts as Nothing, which is a different state from an empty array for any code that
		''' loops over it.
		''' </summary>
		Private __linkedStyleSheets As String()
		''' <summary>
		''' Shared, so one value is seen by every instance of this theme in the application domain;
		''' it defaults to False.
		''' </summary>
		Private Shared __initialized As Boolean
		''' <summary>
		''' Shared initializers like this run once per application domain, top to bottom, before the
		''' class is first used. If a referenced control type cannot be resolved, the failure
		''' surfaces as a TypeInitializationException on that first use rather than at this line.
		''' The empty skin ID makes this the key for the ASPxButton default skin.
		''' </summary>
		Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
		Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
		Private Shared __BuildControl__control4_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
		Private Shared __BuildControl__control8_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
		Private Shared __BuildControl__control11_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
		Private Shared __BuildControl__control15_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
		Private Shared __BuildControl__control16_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
		Private Shared __BuildControl__control17_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
		Private Shared __BuildControl__control19_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
		Private Shared __BuildControl__control20_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
		Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
		Private Shared __BuildControl__control34_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
		''' <summary>
		''' ASPxDateNavigator sits under the ASPxScheduler namespace, unlike the ASPxEditors date
		''' editor on the line above, so its key depends on a different DevExpress assembly.
		''' </summary>
		Private Shared __BuildControl__control37_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
		Private Shared __BuildControl__control40_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
		''' <summary>
		''' Keys here draw on several DevExpress areas: editors, scheduler, reports and charts.
		''' Every type they name must load before this class can initialize.
		''' </summary>
		Private Shared __BuildControl__control45_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
		Private Shared __BuildControl__control48_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
		Private Shared __BuildControl__control49_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
		Private Shared __BuildControl__control58_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
		Private Shared __BuildControl__control64_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
		Private Shared __BuildControl__control68_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
		''' <summary>
		''' Skin lookup uses the control's exact runtime type, so a subclass of ASPxGridView defined
		''' elsewhere would not match this key and would stay unskinned unless a key for its own
		''' type existed.
		''' </summary>
		Private Shared __BuildControl__control87_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
		Private Shared __BuildControl__control105_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
		Private Shared __BuildControl__control110_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
		Private Shared __BuildControl__control122_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
		Private Shared __BuildControl__control123_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
		Private Shared __BuildControl__control133_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
		Private Shared __BuildControl__control136_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
		Private Shared __BuildControl__control137_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
		Private Shared __BuildControl__control140_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
		Private Shared __BuildControl__control142_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
		Private Shared __BuildControl__control143_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
		''' <summary>
		''' This is the first of three named skins for ASPxMenu. Together with the plain key above,
		''' one control type maps to four distinct keys, and each ASPxMenu chooses among them
		''' through its SkinID. For example, SkinID "MenuToolBar" matches this key, "MenuLinks"
		''' matches the key two lines down, and an unset SkinID matches the default key.
		''' </summary>
		Private Shared __BuildControl__control148_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
		''' <summary>
		''' The skin ID text here must match the SkinID written on a page's ASPxMenu; a misspelled
		''' SkinID finds no matching key.
		''' </summary>
		Private Shared __BuildControl__control153_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
		Private Shared __BuildControl__control159_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
		Private Shared __BuildControl__control162_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
		Private Shared __BuildControl__control165_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
		''' <summary>
		''' ASPxPageControl and the ASPxTabControl further down share a namespace but are separate
		''' types. Each needs its own key, and styling one does not style the other.
		''' </summary>
		Private Shared __BuildControl__control188_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
		Private Shared __BuildControl__control195_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
		Private Shared __BuildControl__control197_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
		Private Shared __BuildControl__control213_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
		''' <summary>
		''' ASPxPopupMenu has its own key apart from the ASPxMenu keys. Because matching is by exact
		''' type, the named menu skins above do not reach it.
		''' </summary>
		Private Shared __BuildControl__control216_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
		Private Shared __BuildControl__control222_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
		Private Shared __BuildControl__control223_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
		Private Shared __BuildControl__control224_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
		Private Shared __BuildControl__control225_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
		Private Shared __BuildControl__control226_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
		Private Shared __BuildControl__control229_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
		''' <summary>
		''' The scheduler and its helper editors near the end of the list (MonthEdit,
		''' RecurrenceTypeEdit, WeekDaysEdit, WeekOfMonthEdit) are keyed separately. Each picks up
		''' this theme only through its own entry.
		''' </summary>
		Private Shared __BuildControl__control233_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
		Private Shared __BuildControl__control242_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
		Private Shared __BuildControl__control262_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
		Private Shared __BuildControl__control265_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
		Private Shared __BuildControl__control266_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
		Private Shared __BuildControl__control268_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
		Private Shared __BuildControl__control272_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
		Private Shared __BuildControl__control273_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
		Private Shared __BuildControl__control274_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
		Private Shared __BuildControl__control291_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
		Private Shared __BuildControl__control294_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
		Private Shared __BuildControl__control295_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
		Private Shared __BuildControl__control310_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
		Private Shared __BuildControl__control315_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
		Private Shared __BuildControl__control316_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
		Private Shared __BuildControl__control317_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
		Private Shared __BuildControl__control320_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
		''' <summary>
		''' ReportDocumentMap, ReportParametersPanel, ReportToolbar and ReportViewer each get a key
		''' distinct from the ASPxDocumentViewer key above, so skinning the document viewer does not
		''' cover these report controls.
		''' </summary>
		Private Shared __BuildControl__control321_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
		Private Shared __BuildControl__control323_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
		Private Shared __BuildControl__control324_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
		Private Shared __BuildControl__control328_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
		''' <summary>
		''' WebChartControl comes from the XtraCharts web namespace and is the only chart type keyed
		''' in this theme.
		''' </summary>
		Private Shared __BuildControl__control333_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
		Private Shared __BuildControl__control336_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
		''' <summary>
		''' To support another control type, add a line of this same form with that type and a skin
		''' ID. Keep each pair of type and skin ID unique, since two fields built from the same pair
		''' would stand for the same skin.
		''' </summary>
		Private Shared __BuildControl__control339_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
	End Class
End Namespace

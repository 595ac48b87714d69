' Defines a page theme that styles a fixed list of ASPx web controls, report viewers and one chart
' control by pairing each control type with a builder method. The constructor fills an instance
' dictionary with those pairs and builds a list of nineteen style sheet paths. The two overridden
' properties hand both to the PageTheme base class, which calls the matching builder when it skins
' a control. Each builder casts the control, sets CSS file patterns, a CSS class suffix, image
' URLs and a few sizes, and returns the same instance. Nested settings go through small helper
' Subs that change the sub-object passed in, so nothing is assigned back. Every asset path is
' app-relative and points into the same theme folder, so renaming that folder means editing every
' literal.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing
Imports Microsoft.VisualBasic


Namespace ASP



Public Class [Office2003Silver]
	Inherits PageTheme

	''' <summary>
	''' Shared across every instance of the theme. The constructor sets it to True the first time
	''' any instance is built, and nothing in this class ever sets it back to False.
	''' </summary>
	Private Shared __initialized As Boolean

	''' <summary>
	''' Each key pairs a control type with a skin ID, so a control matches only when both its type
	''' and its SkinID agree with the key. The fields are Shared, so each key is built once per
	''' application domain and reused by every theme instance as the dictionary key for its builder.
	''' </summary>
	Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
	Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
	Private Shared __BuildControl__control4_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
	Private Shared __BuildControl__control7_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
	Private Shared __BuildControl__control9_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
	Private Shared __BuildControl__control12_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
	Private Shared __BuildControl__control13_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
	Private Shared __BuildControl__control14_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
	Private Shared __BuildControl__control16_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
	Private Shared __BuildControl__control17_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
	Private Shared __BuildControl__control19_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
	Private Shared __BuildControl__control21_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
	Private Shared __BuildControl__control22_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
	Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
	Private Shared __BuildControl__control27_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
	Private Shared __BuildControl__control30_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
	Private Shared __BuildControl__control31_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
	Private Shared __BuildControl__control34_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
	Private Shared __BuildControl__control38_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
	Private Shared __BuildControl__control42_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
	Private Shared __BuildControl__control53_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
	Private Shared __BuildControl__control64_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
	Private Shared __BuildControl__control71_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
	Private Shared __BuildControl__control79_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
	Private Shared __BuildControl__control80_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
	Private Shared __BuildControl__control84_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
	Private Shared __BuildControl__control87_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
	Private Shared __BuildControl__control88_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
	Private Shared __BuildControl__control90_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
	Private Shared __BuildControl__control92_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
	Private Shared __BuildControl__control93_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
	''' <summary>
	''' Same ASPxMenu type as the key above but with the named skin ID MenuToolBar. Only menus that
	''' declare that SkinID get the toolbar builder, and the next two keys do the same for
	''' MenuButtons and MenuLinks, giving four distinct menu skins.
	''' </summary>
	Private Shared __BuildControl__control96_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
	Private Shared __BuildControl__control100_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
	Private Shared __BuildControl__control105_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
	Private Shared __BuildControl__control107_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
	Private Shared __BuildControl__control110_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
	Private Shared __BuildControl__control124_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
	Private Shared __BuildControl__control129_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
	Private Shared __BuildControl__control130_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
	Private Shared __BuildControl__control138_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
	Private Shared __BuildControl__control140_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
	Private Shared __BuildControl__control144_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
	Private Shared __BuildControl__control145_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
	Private Shared __BuildControl__control146_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
	Private Shared __BuildControl__control147_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
	Private Shared __BuildControl__control148_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
	Private Shared __BuildControl__control151_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
	Private Shared __BuildControl__control155_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
	Private Shared __BuildControl__control163_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
	Private Shared __BuildControl__control172_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
	Private Shared __BuildControl__control174_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
	Private Shared __BuildControl__control175_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
	Private Shared __BuildControl__control177_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
	Private Shared __BuildControl__control178_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
	Private Shared __BuildControl__control179_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
	Private Shared __BuildControl__control180_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
	Private Shared __BuildControl__control198_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
	Private Shared __BuildControl__control200_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
	Private Shared __BuildControl__control201_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
	Private Shared __BuildControl__control206_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
	Private Shared __BuildControl__control211_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
	Private Shared __BuildControl__control212_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
	Private Shared __BuildControl__control213_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
	Private Shared __BuildControl__control215_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
	Private Shared __BuildControl__control216_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
	Private Shared __BuildControl__control218_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
	Private Shared __BuildControl__control219_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
	Private Shared __BuildControl__control222_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
	Private Shared __BuildControl__control225_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
	Private Shared __BuildControl__control227_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
	Private Shared __BuildControl__control229_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

	''' <summary>
	''' Runs once for every theme instance and rebuilds the per-instance dictionary and array, while
	''' the Shared keys are reused. Entries are looked up by key, so their order does not matter.
	''' Each key must be paired with the builder for the same control type, or the CType inside that
	''' builder would throw when the skin is applied.
	''' </summary>
	Public Sub New()
		' The capacity hint of 71 equals the number of skins registered below. Adding a skin
		' without raising it still works, because the hint only sets the starting size.
		__controlSkins = New System.Collections.Specialized.HybridDictionary(71)
		' New String(18) gives an upper bound of 18, which is 19 entries, and the initializer
		' lists exactly 19 paths. VB rejects an initializer whose count differs from an explicit
		' bound, so adding or removing a path means changing the 18 as well. The folders listed
		' (Chart, Editors, GridView, HtmlEditor, PivotGrid, Scheduler, SpellChecker, TreeList,
		' Web, XtraReports) are the same ones whose Loading.gif images the helpers below point at.
		__linkedStyleSheets = _
			New String(18) _
			{"~/App_Themes/Office2003Silver/Chart/styles.css", "~/App_Themes/Office2003Silver/Editors/sprite.css", "~/App_Themes/Office2003Silver/Editors/styles.css", "~/App_Themes/Office2003Silver/GridView/sprite.css", "~/App_Themes/Office2003Silver/GridView/styles.css", "~/App_Themes/Office2003Silver/HtmlEditor/sprite.css", _
				"~/App_Themes/Office2003Silver/HtmlEditor/styles.css", "~/App_Themes/Office2003Silver/PivotGrid/sprite.css", "~/App_Themes/Office2003Silver/PivotGrid/styles.css", "~/App_Themes/Office2003Silver/Scheduler/sprite.css", "~/App_Themes/Office2003Silver/Scheduler/styles.css", "~/App_Themes/Office2003Silver/SpellChecker/styles.css", _
				"~/App_Themes/Office2003Silver/TreeList/sprite.css", "~/App_Themes/Office2003Silver/TreeList/styles.css", "~/App_Themes/Office2003Silver/Web/HESprite.css", "~/App_Themes/Office2003Silver/Web/sprite.css", "~/App_Themes/Office2003Silver/Web/styles.css", "~/App_Themes/Office2003Silver/XtraReports/sprite.css", _
				"~/App_Themes/Office2003Silver/XtraReports/styles.css"}

		' ControlSkin takes the control type and a delegate whose signature accepts and returns a
		' Control. That signature is why every builder ends with Return __ctrl.
		__controlSkins(__BuildControl__control2_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf __BuildControl__control2)
		__controlSkins(__BuildControl__control3_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf __BuildControl__control3)
		__controlSkins(__BuildControl__control4_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf __BuildControl__control4)
		__controlSkins(__BuildControl__control7_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf __BuildControl__control7)
		__controlSkins(__BuildControl__control9_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf __BuildControl__control9)
		__controlSkins(__BuildControl__control12_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf __BuildControl__control12)
		__controlSkins(__BuildControl__control13_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf __BuildControl__control13)
		__controlSkins(__BuildControl__control14_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf __BuildControl__control14)
		__controlSkins(__BuildControl__control16_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf __BuildControl__control16)
		__controlSkins(__BuildControl__control17_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf __BuildControl__control17)
		__controlSkins(__BuildControl__control19_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf __BuildControl__control19)
		__controlSkins(__BuildControl__control21_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf __BuildControl__control21)
		__controlSkins(__BuildControl__control22_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf __BuildControl__control22)
		__controlSkins(__BuildControl__control23_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf __BuildControl__control23)
		__controlSkins(__BuildControl__control27_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf __BuildControl__control27)
		__controlSkins(__BuildControl__control30_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf __BuildControl__control30)
		__controlSkins(__BuildControl__control31_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf __BuildControl__control31)
		__controlSkins(__BuildControl__control34_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf __BuildControl__control34)
		__controlSkins(__BuildControl__control38_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf __BuildControl__control38)
		__controlSkins(__BuildControl__control42_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf __BuildControl__control42)
		__controlSkins(__BuildControl__control53_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf __BuildControl__control53)
		__controlSkins(__BuildControl__control64_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf __BuildControl__control64)
		__controlSkins(__BuildControl__control71_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf __BuildControl__control71)
		__controlSkins(__BuildControl__control79_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf __BuildControl__control79)
		__controlSkins(__BuildControl__control80_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf __BuildControl__control80)
		__controlSkins(__BuildControl__control84_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf __BuildControl__control84)
		__controlSkins(__BuildControl__control87_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf __BuildControl__control87)
		__controlSkins(__BuildControl__control88_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf __BuildControl__control88)
		__controlSkins(__BuildControl__control90_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf __BuildControl__control90)
		__controlSkins(__BuildControl__control92_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf __BuildControl__control92)
		__controlSkins(__BuildControl__control93_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control93)
		' The indexer assigns rather than adds, so reusing a key would silently replace the
		' earlier builder instead of raising an error. The four ASPxMenu entries stay apart only
		' because their keys carry different skin IDs.
		__controlSkins(__BuildControl__control96_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control96)
		__controlSkins(__BuildControl__control100_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control100)
		__controlSkins(__BuildControl__control105_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control105)
		__controlSkins(__BuildControl__control107_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf __BuildControl__control107)
		__controlSkins(__BuildControl__control110_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf __BuildControl__control110)
		__controlSkins(__BuildControl__control124_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf __BuildControl__control124)
		__controlSkins(__BuildControl__control129_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf __BuildControl__control129)
		__controlSkins(__BuildControl__control130_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf __BuildControl__control130)
		__controlSkins(__BuildControl__control138_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf __BuildControl__control138)
		__controlSkins(__BuildControl__control140_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf __BuildControl__control140)
		__controlSkins(__BuildControl__control144_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf __BuildControl__control144)
		__controlSkins(__BuildControl__control145_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf __BuildControl__control145)
		__controlSkins(__BuildControl__control146_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf __BuildControl__control146)
		__controlSkins(__BuildControl__control147_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf __BuildControl__control147)
		__controlSkins(__BuildControl__control148_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf __BuildControl__control148)
		__controlSkins(__BuildControl__control151_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf __BuildControl__control151)
		__controlSkins(__BuildControl__control155_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf __BuildControl__control155)
		__controlSkins(__BuildControl__control163_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf __BuildControl__control163)
		__controlSkins(__BuildControl__control172_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf __BuildControl__control172)
		__controlSkins(__BuildControl__control174_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf __BuildControl__control174)
		__controlSkins(__BuildControl__control175_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf __BuildControl__control175)
		__controlSkins(__BuildControl__control177_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf __BuildControl__control177)
		__controlSkins(__BuildControl__control178_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf __BuildControl__control178)
		__controlSkins(__BuildControl__control179_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf __BuildControl__control179)
		__controlSkins(__BuildControl__control180_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf __BuildControl__control180)
		__controlSkins(__BuildControl__control198_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf __BuildControl__control198)
		__controlSkins(__BuildControl__control200_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf __BuildControl__control200)
		__controlSkins(__BuildControl__control201_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf __BuildControl__control201)
		__controlSkins(__BuildControl__control206_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf __BuildControl__control206)
		__controlSkins(__BuildControl__control211_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf __BuildControl__control211)
		__controlSkins(__BuildControl__control212_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf __BuildControl__control212)
		__controlSkins(__BuildControl__control213_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf __BuildControl__control213)
		__controlSkins(__BuildControl__control215_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf __BuildControl__control215)
		__controlSkins(__BuildControl__control216_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf __BuildControl__control216)
		__controlSkins(__BuildControl__control218_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf __BuildControl__control218)
		__controlSkins(__BuildControl__control219_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf __BuildControl__control219)
		__controlSkins(__BuildControl__control222_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf __BuildControl__control222)
		__controlSkins(__BuildControl__control225_skinKey) = New ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf __BuildControl__control225)
		__controlSkins(__BuildControl__control227_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf __BuildControl__control227)
		__controlSkins(__BuildControl__control229_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf __BuildControl__control229)
		' A one-time switch: the first instance flips the shared flag, and later instances find it
		' already True and skip the assignment.
		If Not __initialized Then
			__initialized = True
		End If
	End Sub

	''' <summary>
	''' Per-instance map from skin key to ControlSkin, filled only in the constructor and handed to
	''' the base class through ControlSkins.
	''' </summary>
	Private __controlSkins As System.Collections.Specialized.HybridDictionary
	''' <summary>
	''' Returned as-is by LinkedStyleSheets, so callers get this same array reference rather than a
	''' copy.
	''' </summary>
	Private __linkedStyleSheets As String()

	Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
		Get
			' Same folder name as in every asset path below, written with the same leading "~"
			' that those paths use. A change to the theme folder has to be made here and in all
			' the path literals at once.
			Return "~/App_Themes/Office2003Silver/"
		End Get
	End Property

	''' <summary>
	''' The base PageTheme looks up a control's skin in this dictionary by a key built the same way
	''' as the Shared fields above.
	''' </summary>
	Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
		Get
			Return __controlSkins
		End Get
	End Property

	''' <summary>
	''' Returns the 19 app-relative style sheet paths built in the constructor.
	''' </summary>
	Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
		Get
			Return __linkedStyleSheets
		End Get
	End Property

	''' <summary>
	''' Default ASPxButton skin. It casts the incoming control, sets the sprite and style sheet
	''' patterns and the class suffix, and returns the same instance. The cast would throw
	''' InvalidCastException for any other control type, which the type-matched registration rules
	''' out.
	''' </summary>
	Private Function __BuildControl__control2(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
		' The {0} stays a raw format placeholder. The theme never formats it, so the literal must
		' keep exactly one {0} for whatever fills it in.
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		' The same suffix string appears inside the explicit class names set later in this class,
		' such as dxWeb_hlTail_Office2003Silver. Changing it here does not change those literals.
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Same three settings as the button skin but in a different order. The assignments are
	''' independent of one another, so their order has no effect.
	''' </summary>
	Private Function __BuildControl__control3(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Sets the calendar's loading panel image to the shared Web/Loading.gif. The same URL is
	''' repeated in many one-line helpers, each tied to one control, so swapping the image means
	''' editing every one of them.
	''' </summary>
	Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Gives 12 pixels of spacing to the footer style object that the calendar owns and passes in.
	''' </summary>
	Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(12.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' The calendar is the first builder to reach into sub-objects. LoadingPanelImage and
	''' FooterStyle are changed in place by the helpers, and nothing is assigned back to the
	''' calendar.
	''' </summary>
	Private Function __BuildControl__control4(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control5(__ctrl.LoadingPanelImage)
		__BuildControl__control6(__ctrl.FooterStyle)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the callback panel, the same Web/Loading.gif as the calendar helper.
	''' </summary>
	Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Sets only the style sheet pattern and suffix plus the loading image. Unlike most editor
	''' skins, it sets no SpriteCssFilePath.
	''' </summary>
	Private Function __BuildControl__control7(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control8(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Border width 1 plus two opaque colors from FromArgb(red, green, blue). The border triple
	''' 124,124,148 is reused for the form layout caption, the HTML editor view area border, the
	''' page control content border and the report viewer loading text, so those stay matched only
	''' if they are edited together.
	''' </summary>
	Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
		__ctrl.BorderWidth = CType(1, Integer)
		__ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(227,Integer),CType(227,Integer),CType(236,Integer))
		__ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(124,Integer),CType(124,Integer),CType(148,Integer))
	End Sub

	''' <summary>
	''' Loading image for the captcha, reached through the captcha's own LoadingPanelImage property.
	''' </summary>
	Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Captcha skin. Its challenge image settings and its loading image are applied through two
	''' separate helpers after the CSS settings.
	''' </summary>
	Private Function __BuildControl__control9(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__BuildControl__control10(__ctrl.ChallengeImage)
		__BuildControl__control11(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Check box skin with the standard three settings and no nested objects.
	''' </summary>
	Private Function __BuildControl__control12(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Check box list skin, identical in content to the check box skin.
	''' </summary>
	Private Function __BuildControl__control13(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Disabled text color 170,170,170. The title index disabled style further down uses the same
	''' triple.
	''' </summary>
	Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
		__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(170,Integer),CType(170,Integer),CType(170,Integer))
	End Sub

	''' <summary>
	''' Cloud control skin. It sets no sprite path but adds three colors and a disabled style.
	''' </summary>
	Private Function __BuildControl__control14(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		' ItemBeginEndTextColor and MinColor share 147,145,176, while MaxColor is 92,92,116.
		' Changing one of the shared pair without the other breaks that match.
		__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(147,Integer),CType(145,Integer),CType(176,Integer))
		__ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(92,Integer),CType(92,Integer),CType(116,Integer))
		__ctrl.MinColor = System.Drawing.Color.FromArgb(CType(147,Integer),CType(145,Integer),CType(176,Integer))
		__BuildControl__control15(__ctrl.DisabledStyle)
		Return __ctrl
	End Function

	''' <summary>
	''' Color edit skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control16(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the combo box.
	''' </summary>
	Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Combo box skin: standard settings plus the shared loading image.
	''' </summary>
	Private Function __BuildControl__control17(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control18(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the data view.
	''' </summary>
	Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Data view skin. It adds a zero-pixel pager panel spacing, the same value the image gallery
	''' skin uses.
	''' </summary>
	Private Function __BuildControl__control19(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.PagerPanelSpacing = New Unit(0.0R, UnitType.Pixel)
		__BuildControl__control20(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Date edit skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control21(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Date navigator skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control22(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Nested two levels down: control24 receives the dock panel's Images object and passes its
	''' LoadingPanel here.
	''' </summary>
	Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Sets the sprite pattern on the dock panel's image collection rather than on the panel
	''' itself, then fills in its loading image.
	''' </summary>
	Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control25(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' The dock panel's style sheet pattern and suffix live on its Styles object, so this helper
	''' sets them there.
	''' </summary>
	Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
	End Sub

	''' <summary>
	''' Dock panel skin. It switches hot tracking off, as the ASPxPopupControl skin does, and sets
	''' all CSS settings through Images and Styles instead of on the panel itself.
	''' </summary>
	Private Function __BuildControl__control23(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
		__ctrl.EnableHotTrack = False
		__BuildControl__control24(__ctrl.Images)
		__BuildControl__control26(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Sets the document viewer's toolbar pane height to 30 pixels through its splitter styles
	''' object.
	''' </summary>
	Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
		__ctrl.ToolbarPaneHeight = New Unit(30.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Loading image for the document viewer.
	''' </summary>
	Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Document viewer skin: standard settings, then the splitter toolbar height and the loading
	''' image.
	''' </summary>
	Private Function __BuildControl__control27(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control28(__ctrl.StylesSplitter)
		__BuildControl__control29(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Drop-down edit skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control30(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' File manager style sheet pattern and suffix, set on its Styles object.
	''' </summary>
	Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
	End Sub

	''' <summary>
	''' Sets two image URLs directly on sub-properties instead of through further helpers.
	''' FolderContainerNodeLoadingPanel uses Web/tvNodeLoading.gif, the same file as the tree view
	''' node panel and the HTML editor's file manager.
	''' </summary>
	Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.LoadingPanel.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
		__ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2003Silver/Web/tvNodeLoading.gif"
	End Sub

	''' <summary>
	''' File manager skin. All of its settings live on its Styles and Images objects.
	''' </summary>
	Private Function __BuildControl__control31(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
		__BuildControl__control32(__ctrl.Styles)
		__BuildControl__control33(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the standalone filter control, taken from the Web folder.
	''' </summary>
	Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Filter control images: sprite pattern, then the loading image through control36.
	''' </summary>
	Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control36(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Filter control style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
	End Sub

	''' <summary>
	''' Filter control skin, built entirely from its Images and Styles objects.
	''' </summary>
	Private Function __BuildControl__control34(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
		__BuildControl__control35(__ctrl.Images)
		__BuildControl__control37(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Caption color 124,124,148 and bold text. CType(true, Boolean) is simply True.
	''' </summary>
	Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
		__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(124,Integer),CType(124,Integer),CType(148,Integer))
		__ctrl.Font.Bold = CType(true,Boolean)
	End Sub

	''' <summary>
	''' Passes the group box's Caption style on to control41.
	''' </summary>
	Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
		__BuildControl__control41(__ctrl.Caption)
	End Sub

	''' <summary>
	''' Walks from FormLayoutStyles to LayoutGroupBox. The chain 38, 39, 40, 41 exists only to reach
	''' Styles.LayoutGroupBox.Caption.
	''' </summary>
	Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
		__BuildControl__control40(__ctrl.LayoutGroupBox)
	End Sub

	''' <summary>
	''' Form layout skin: suffix and style sheet pattern, then the nested caption style.
	''' </summary>
	Private Function __BuildControl__control38(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__BuildControl__control39(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Grid loading image from the GridView folder, not from Web.
	''' </summary>
	Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/GridView/Loading.gif"
	End Sub

	''' <summary>
	''' Second grid image, gvLoadingOnStatusBar.gif, used for the panel shown on the status bar.
	''' </summary>
	Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/GridView/gvLoadingOnStatusBar.gif"
	End Sub

	''' <summary>
	''' Images for the grid embedded in the lookup: sprite pattern plus both loading images.
	''' </summary>
	Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control44(__ctrl.LoadingPanel)
		__BuildControl__control45(__ctrl.LoadingPanelOnStatusBar)
	End Sub

	''' <summary>
	''' The embedded filter control's loading image comes from the Editors folder, unlike the
	''' standalone filter control, which uses the Web folder.
	''' </summary>
	Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Editors/Loading.gif"
	End Sub

	''' <summary>
	''' Passes the lookup's filter control images on to the loading image helper.
	''' </summary>
	Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
		__BuildControl__control47(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Sets the gap between a header's caption and its sorting image to 5 pixels.
	''' </summary>
	Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
		__ctrl.SortingImageSpacing = New Unit(5.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Sets the gap beside the loading panel image to 10 pixels. The navigation bar and page
	''' control use 6 instead.
	''' </summary>
	Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = New Unit(10.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Grid styles for the lookup: header sorting spacing and loading panel spacing.
	''' </summary>
	Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
		__BuildControl__control49(__ctrl.Header)
		__BuildControl__control50(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Progress bar editor height of 25 pixels, the same as the standalone ASPxProgressBar skin.
	''' </summary>
	Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
		__ctrl.Height = New Unit(25.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Reaches the progress bar style inside the grid editor styles.
	''' </summary>
	Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
		__BuildControl__control52(__ctrl.ProgressBar)
	End Sub

	''' <summary>
	''' Grid lookup skin. Helpers 43 to 52 match 54 to 63 value for value, so any change to the
	''' grid's look should be made in both sets. The lookup also sets SpriteCssFilePath on itself,
	''' which the grid skin does not.
	''' </summary>
	Private Function __BuildControl__control42(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control43(__ctrl.GridViewImages)
		__BuildControl__control46(__ctrl.GridViewImagesFilterControl)
		__BuildControl__control48(__ctrl.GridViewStyles)
		__BuildControl__control51(__ctrl.GridViewStylesEditors)
		Return __ctrl
	End Function

	''' <summary>
	''' Grid view loading image from the GridView folder, matching control44.
	''' </summary>
	Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/GridView/Loading.gif"
	End Sub

	''' <summary>
	''' Status bar loading image, matching control45.
	''' </summary>
	Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/GridView/gvLoadingOnStatusBar.gif"
	End Sub

	''' <summary>
	''' Grid view images: sprite pattern and both loading images.
	''' </summary>
	Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control55(__ctrl.LoadingPanel)
		__BuildControl__control56(__ctrl.LoadingPanelOnStatusBar)
	End Sub

	''' <summary>
	''' Filter control loading image inside the grid, again from Editors.
	''' </summary>
	Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Editors/Loading.gif"
	End Sub

	''' <summary>
	''' Passes the grid's ImagesFilterControl on to control58.
	''' </summary>
	Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
		__BuildControl__control58(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Header sorting image spacing of 5 pixels, matching control49.
	''' </summary>
	Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
		__ctrl.SortingImageSpacing = New Unit(5.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Loading panel image spacing of 10 pixels, matching control50.
	''' </summary>
	Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = New Unit(10.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Grid styles: header and loading panel.
	''' </summary>
	Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
		__BuildControl__control60(__ctrl.Header)
		__BuildControl__control61(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Progress bar height inside grid editors, matching control52.
	''' </summary>
	Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
		__ctrl.Height = New Unit(25.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Reaches the grid editors' progress bar style.
	''' </summary>
	Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
		__BuildControl__control63(__ctrl.ProgressBar)
	End Sub

	''' <summary>
	''' Grid view skin. It sets the style sheet pattern and suffix on itself but its sprite pattern
	''' only through Images, then fills the filter control, styles and editor styles.
	''' </summary>
	Private Function __BuildControl__control53(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control54(__ctrl.Images)
		__BuildControl__control57(__ctrl.ImagesFilterControl)
		__BuildControl__control59(__ctrl.Styles)
		__BuildControl__control62(__ctrl.StylesEditors)
		Return __ctrl
	End Function

	''' <summary>
	''' Headline date spacing of 0 pixels. The news control item date style at control111 uses the
	''' same value.
	''' </summary>
	Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
		__ctrl.Spacing = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Content line height of 18 pixels, matching control112.
	''' </summary>
	Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
		__ctrl.LineHeight = New Unit(18.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Top padding of 2 pixels for the left panel.
	''' </summary>
	Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingTop = New Unit(2.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Left panel spacing of 21 pixels, then its paddings.
	''' </summary>
	Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
		__ctrl.Spacing = New Unit(21.0R, UnitType.Pixel)
		__BuildControl__control68(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' An explicit sprite class name that already includes the suffix. It has to be edited by hand
	''' if CssPostfix ever changes.
	''' </summary>
	Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
		__ctrl.CssClass = "dxWeb_hlTail_Office2003Silver"
	End Sub

	''' <summary>
	''' Reaches the tail image's sprite properties.
	''' </summary>
	Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
		__BuildControl__control70(__ctrl.SpriteProperties)
	End Sub

	''' <summary>
	''' Headline skin. Helpers 65 to 70 match 111 to 117 used by the news control, so the two stay
	''' alike only if they are edited together.
	''' </summary>
	Private Function __BuildControl__control64(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control65(__ctrl.DateStyle)
		__BuildControl__control66(__ctrl.ContentStyle)
		__BuildControl__control67(__ctrl.LeftPanelStyle)
		__BuildControl__control69(__ctrl.TailImage)
		Return __ctrl
	End Function

	''' <summary>
	''' View area border color 124,124,148, the shared border triple.
	''' </summary>
	Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
		__ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(124,Integer),CType(124,Integer),CType(148,Integer))
	End Sub

	''' <summary>
	''' HTML editor style sheet pattern and suffix, set on its Styles object, then the view area
	''' border.
	''' </summary>
	Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__BuildControl__control73(__ctrl.ViewArea)
	End Sub

	''' <summary>
	''' HTML editor loading image from its own HtmlEditor folder.
	''' </summary>
	Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/HtmlEditor/Loading.gif"
	End Sub

	''' <summary>
	''' HTML editor images: sprite pattern and loading image.
	''' </summary>
	Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control75(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Loading image for the editor's built-in file manager, taken from Web rather than HtmlEditor.
	''' </summary>
	Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Folder node loading image, the same Web/tvNodeLoading.gif as the standalone file manager.
	''' </summary>
	Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/tvNodeLoading.gif"
	End Sub

	''' <summary>
	''' File manager images inside the HTML editor.
	''' </summary>
	Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
		__BuildControl__control77(__ctrl.LoadingPanel)
		__BuildControl__control78(__ctrl.FolderContainerNodeLoadingPanel)
	End Sub

	''' <summary>
	''' HTML editor skin. It fixes the width at 689 pixels and styles its own Styles, Images and
	''' file manager images.
	''' </summary>
	Private Function __BuildControl__control71(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
		__ctrl.Width = New Unit(689.0R, UnitType.Pixel)
		__BuildControl__control72(__ctrl.Styles)
		__BuildControl__control74(__ctrl.Images)
		__BuildControl__control76(__ctrl.ImagesFileManager)
		Return __ctrl
	End Function

	''' <summary>
	''' Hyperlink skin: style sheet pattern and suffix only, with no sprite path.
	''' </summary>
	Private Function __BuildControl__control79(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the image gallery.
	''' </summary>
	Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Image gallery images: sprite pattern and loading image.
	''' </summary>
	Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control82(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Image gallery style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
	End Sub

	''' <summary>
	''' Image gallery skin. It uses the same zero-pixel pager spacing as the data view, with CSS set
	''' through Images and Styles.
	''' </summary>
	Private Function __BuildControl__control80(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
		__ctrl.PagerPanelSpacing = New Unit(0.0R, UnitType.Pixel)
		__BuildControl__control81(__ctrl.Images)
		__BuildControl__control83(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Image slider sprite pattern, set on its Images object.
	''' </summary>
	Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
	End Sub

	''' <summary>
	''' Image slider style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
	End Sub

	''' <summary>
	''' Image slider skin, built only from its Images and Styles objects.
	''' </summary>
	Private Function __BuildControl__control84(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
		__BuildControl__control85(__ctrl.Images)
		__BuildControl__control86(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Label skin: style sheet pattern and suffix only.
	''' </summary>
	Private Function __BuildControl__control87(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the list box.
	''' </summary>
	Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' List box skin: standard settings plus the loading image.
	''' </summary>
	Private Function __BuildControl__control88(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control89(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' The loading panel control's main image, which is set through its Image property rather than
	''' LoadingPanelImage.
	''' </summary>
	Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Loading panel skin.
	''' </summary>
	Private Function __BuildControl__control90(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control91(__ctrl.Image)
		Return __ctrl
	End Function

	''' <summary>
	''' Memo skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control92(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Submenu offset of 2 for the first, last and other items. The popup menu uses the same three
	''' values in control141 and control142.
	''' </summary>
	Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemX = CType(2,Integer)
		__ctrl.LastItemX = CType(2,Integer)
		__ctrl.X = CType(2,Integer)
	End Sub

	''' <summary>
	''' Loading image for the default menu.
	''' </summary>
	Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Default menu skin for ASPxMenu controls without a matching SkinID. DefaultBoolean is
	''' tri-state, and True is written in brackets because it is a VB keyword. HideAll removes the
	''' border between an item and its submenu.
	''' </summary>
	Private Function __BuildControl__control93(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
		__ctrl.BorderBetweenItemAndSubMenu = DevExpress.Web.ASPxMenu.BorderBetweenItemAndSubMenuMode.HideAll
		__BuildControl__control94(__ctrl.ItemSubMenuOffset)
		__BuildControl__control95(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Zero-pixel gutter for the toolbar's submenus.
	''' </summary>
	Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
		__ctrl.GutterWidth = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Shifts toolbar root submenus by -1 on both axes, for the first item and for the rest.
	''' </summary>
	Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemX = CType(-1,Integer)
		__ctrl.X = CType(-1,Integer)
		__ctrl.FirstItemY = CType(-1,Integer)
		__ctrl.Y = CType(-1,Integer)
	End Sub

	''' <summary>
	''' Loading image for the toolbar menu.
	''' </summary>
	Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Skin for menus with SkinID MenuToolBar. Width 100 percent stretches the menu across its
	''' container, separators take the full item height, automatic separators appear only at root
	''' level, and items do not size themselves automatically.
	''' </summary>
	Private Function __BuildControl__control96(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.SeparatorHeight = New Unit(100.0R, UnitType.Percentage)
		__ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
		__ctrl.Width = New Unit(100.0R, UnitType.Percentage)
		__ctrl.ItemAutoWidth = CType(False,Boolean)
		__BuildControl__control97(__ctrl.SubMenuStyle)
		__BuildControl__control98(__ctrl.RootItemSubMenuOffset)
		__BuildControl__control99(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Zero-pixel border on the buttons menu.
	''' </summary>
	Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
		__ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Root submenu offset of -1 on X for the first, last and other items. Unlike the toolbar, it
	''' sets no Y offset.
	''' </summary>
	Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.X = CType(-1,Integer)
		__ctrl.LastItemX = CType(-1,Integer)
		__ctrl.FirstItemX = CType(-1,Integer)
	End Sub

	''' <summary>
	''' Keeps submenu item text from wrapping.
	''' </summary>
	Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
		__ctrl.Wrap = DevExpress.Utils.DefaultBoolean.[False]
	End Sub

	''' <summary>
	''' Loading image for the buttons menu.
	''' </summary>
	Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Skin for menus with SkinID MenuButtons. CssClass holds two space-separated class names, a
	''' plain one and one with the suffix. Items are spaced 5 pixels apart, separators get zero
	''' height, and root-level automatic separators are on.
	''' </summary>
	Private Function __BuildControl__control100(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
		__ctrl.ItemSpacing = New Unit(5.0R, UnitType.Pixel)
		__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssClass = "menuButtons menuButtons_Office2003Silver"
		__ctrl.SeparatorHeight = New Unit(0.0R, UnitType.Pixel)
		__BuildControl__control101(__ctrl.Border)
		__BuildControl__control102(__ctrl.RootItemSubMenuOffset)
		__BuildControl__control103(__ctrl.SubMenuItemStyle)
		__BuildControl__control104(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the links menu.
	''' </summary>
	Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Skin for menus with SkinID MenuLinks. It differs from the default menu mainly by its
	''' CssClass and sets no submenu offsets.
	''' </summary>
	Private Function __BuildControl__control105(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssClass = "menuLinks_Office2003Silver"
		__BuildControl__control106(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Navigation bar loading panel image spacing of 6 pixels, matching the page control.
	''' </summary>
	Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = New Unit(6.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Loading image for the navigation bar.
	''' </summary>
	Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Navigation bar skin.
	''' </summary>
	Private Function __BuildControl__control107(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control108(__ctrl.LoadingPanelStyle)
		__BuildControl__control109(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' News item date spacing, matching the headline's control65.
	''' </summary>
	Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
		__ctrl.Spacing = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' News item content line height of 18 pixels, matching control66.
	''' </summary>
	Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
		__ctrl.LineHeight = New Unit(18.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Top padding of 2 pixels for the news item left panel.
	''' </summary>
	Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingTop = New Unit(2.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' News item left panel spacing of 21 pixels, matching control67.
	''' </summary>
	Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
		__ctrl.Spacing = New Unit(21.0R, UnitType.Pixel)
		__BuildControl__control114(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' The same explicit tail sprite class as control70.
	''' </summary>
	Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
		__ctrl.CssClass = "dxWeb_hlTail_Office2003Silver"
	End Sub

	''' <summary>
	''' Reaches the tail image's sprite properties for news items.
	''' </summary>
	Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
		__BuildControl__control117(__ctrl.SpriteProperties)
	End Sub

	''' <summary>
	''' Passes the news item settings' TailImage on.
	''' </summary>
	Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
		__BuildControl__control116(__ctrl.TailImage)
	End Sub

	''' <summary>
	''' The five pager button helpers that follow each assign one identical Text value. They differ
	''' only in the button type they receive, so a change has to be made in each of them.
	''' </summary>
	Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
		__ctrl.Text = ""
	End Sub

	Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
		__ctrl.Text = ""
	End Sub

	Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
		__ctrl.Text = ""
	End Sub

	Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
		__ctrl.Text = ""
	End Sub

	Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
		__ctrl.Text = ""
	End Sub

	Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
		' A composite format in which {0} becomes the page number, so page 3 is shown as 3 with no
		' surrounding text.
		__ctrl.CurrentPageNumberFormat = CType("{0}",String)
		__BuildControl__control119(__ctrl.AllButton)
		__BuildControl__control120(__ctrl.FirstPageButton)
		__BuildControl__control121(__ctrl.LastPageButton)
		__BuildControl__control122(__ctrl.NextPageButton)
		__BuildControl__control123(__ctrl.PrevPageButton)
	End Sub

	''' <summary>
	''' News control skin: standard settings, 2-pixel item spacing, item styles shared in value with
	''' the headline, tail image and pager.
	''' </summary>
	Private Function __BuildControl__control110(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.ItemSpacing = New Unit(2.0R, UnitType.Pixel)
		__BuildControl__control111(__ctrl.ItemDateStyle)
		__BuildControl__control112(__ctrl.ItemContentStyle)
		__BuildControl__control113(__ctrl.ItemLeftPanelStyle)
		__BuildControl__control115(__ctrl.ItemSettings)
		__BuildControl__control118(__ctrl.PagerSettings)
		Return __ctrl
	End Function

	''' <summary>
	''' Content border color 124,124,148, solid, 1 pixel wide.
	''' </summary>
	Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
		__ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(124,Integer),CType(124,Integer),CType(148,Integer))
		__ctrl.BorderStyle = BorderStyle.Solid
		__ctrl.BorderWidth = New Unit(1.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Reaches the page control content's border wrapper.
	''' </summary>
	Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
		__BuildControl__control126(__ctrl.Border)
	End Sub

	''' <summary>
	''' Loading panel image spacing of 6 pixels.
	''' </summary>
	Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = New Unit(6.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Loading image for the page control.
	''' </summary>
	Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Page control skin: standard settings, then the content border and the loading panel.
	''' </summary>
	Private Function __BuildControl__control124(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control125(__ctrl.ContentStyle)
		__BuildControl__control127(__ctrl.LoadingPanelStyle)
		__BuildControl__control128(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Pager skin. It uses the same {0} page number format as the news control pager, so page 7
	''' shows as 7.
	''' </summary>
	Private Function __BuildControl__control129(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
		__ctrl.CurrentPageNumberFormat = CType("{0}",String)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Background image for the pivot grid's customization fields, from the PivotGrid folder.
	''' </summary>
	Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/PivotGrid/pgCustomizationFormBackground.gif"
	End Sub

	''' <summary>
	''' Pivot grid loading image from its own folder.
	''' </summary>
	Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/PivotGrid/Loading.gif"
	End Sub

	''' <summary>
	''' Tree node loading image from PivotGrid, not the Web/tvNodeLoading.gif used elsewhere.
	''' </summary>
	Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/PivotGrid/tvNodeLoading.gif"
	End Sub

	''' <summary>
	''' Pivot grid images: sprite pattern and the three images above.
	''' </summary>
	Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control132(__ctrl.CustomizationFieldsBackground)
		__BuildControl__control133(__ctrl.LoadingPanel)
		__BuildControl__control134(__ctrl.TreeViewNodeLoadingPanel)
	End Sub

	''' <summary>
	''' Popup window paddings of 6 pixels on the right and 12 on the left. Top and bottom carry no
	''' value of their own here.
	''' </summary>
	Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingRight = New Unit(6.0R, UnitType.Pixel)
		__ctrl.PaddingLeft = New Unit(12.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Passes the popup window paddings to control137.
	''' </summary>
	Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPopupWindowStyle)
		__BuildControl__control137(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Pivot grid style sheet pattern and suffix, then the customization fields header style.
	''' </summary>
	Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control136(__ctrl.CustomizationFieldsHeaderStyle)
	End Sub

	''' <summary>
	''' Pivot grid skin, built only from its Images and Styles objects.
	''' </summary>
	Private Function __BuildControl__control130(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
		__BuildControl__control131(__ctrl.Images)
		__BuildControl__control135(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the popup control.
	''' </summary>
	Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Popup control skin. Hot tracking is switched off, as in the dock panel skin.
	''' </summary>
	Private Function __BuildControl__control138(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.EnableHotTrack = False
		__BuildControl__control139(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Item submenu offset of 2, matching the default menu.
	''' </summary>
	Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemX = CType(2,Integer)
		__ctrl.LastItemX = CType(2,Integer)
		__ctrl.X = CType(2,Integer)
	End Sub

	''' <summary>
	''' Root item submenu offset, identical to control141 but applied to a different property.
	''' </summary>
	Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
		__ctrl.FirstItemX = CType(2,Integer)
		__ctrl.LastItemX = CType(2,Integer)
		__ctrl.X = CType(2,Integer)
	End Sub

	''' <summary>
	''' Loading image for the popup menu.
	''' </summary>
	Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Popup menu skin.
	''' </summary>
	Private Function __BuildControl__control140(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
		__BuildControl__control141(__ctrl.ItemSubMenuOffset)
		__BuildControl__control142(__ctrl.RootItemSubMenuOffset)
		__BuildControl__control143(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Progress bar skin. Its 25-pixel height is the same value used for progress bars inside grid
	''' editors.
	''' </summary>
	Private Function __BuildControl__control144(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
		__ctrl.Height = New Unit(25.0R, UnitType.Pixel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Radio button skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control145(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Radio button list skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control146(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Rating control skin. It sets no CSS pattern or suffix at all, only an image map and item
	''' sizes. ItemWidth 19 and ItemHeight 17 are set alongside the image, so replacing
	''' rcMapImage.png may require changing them too.
	''' </summary>
	Private Function __BuildControl__control147(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
		__ctrl.ImageMapUrl = "~/App_Themes/Office2003Silver/Web/rcMapImage.png"
		__ctrl.ItemWidth = 19
		__ctrl.ItemHeight = 17
		Return __ctrl
	End Function

	''' <summary>
	''' Ribbon sprite pattern, set on its Images object.
	''' </summary>
	Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
	End Sub

	''' <summary>
	''' Ribbon style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
	End Sub

	''' <summary>
	''' Ribbon skin, built only from its Images and Styles objects.
	''' </summary>
	Private Function __BuildControl__control148(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
		__BuildControl__control149(__ctrl.Images)
		__BuildControl__control150(__ctrl.Styles)
		Return __ctrl
	End Function

	''' <summary>
	''' Sets the all-sides Padding to 2 pixels and the top and bottom to 10 pixels each. Left and
	''' right get no value of their own here.
	''' </summary>
	Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.Padding = New Unit(2.0R, UnitType.Pixel)
		__ctrl.PaddingTop = New Unit(10.0R, UnitType.Pixel)
		__ctrl.PaddingBottom = New Unit(10.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Header paddings: all sides 0, left and right 2, bottom 7. Top has no separate value.
	''' </summary>
	Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.Padding = New Unit(0.0R, UnitType.Pixel)
		__ctrl.PaddingLeft = New Unit(2.0R, UnitType.Pixel)
		__ctrl.PaddingRight = New Unit(2.0R, UnitType.Pixel)
		__ctrl.PaddingBottom = New Unit(7.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Passes the round panel header's paddings to control154.
	''' </summary>
	Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
		__BuildControl__control154(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Round panel skin. The group box caption is shifted up by 25 pixels through a negative Y
	''' offset, then the content and header paddings are set.
	''' </summary>
	Private Function __BuildControl__control151(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.GroupBoxCaptionOffsetY = New Unit(-25.0R, UnitType.Pixel)
		__BuildControl__control152(__ctrl.ContentPaddings)
		__BuildControl__control153(__ctrl.HeaderStyle)
		Return __ctrl
	End Function

	''' <summary>
	''' Resource navigator button spacing of 3 pixels.
	''' </summary>
	Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
		__ctrl.ButtonSpacing = New Unit(3.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' View navigator button spacing of 3 pixels, matching the resource navigator.
	''' </summary>
	Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
		__ctrl.ButtonSpacing = New Unit(3.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Bottom padding of 10 pixels for scheduler popup form content, set on the Paddings object the
	''' style already holds.
	''' </summary>
	Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
		__ctrl.Paddings.PaddingBottom = New Unit(10.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Reaches the popup form content style.
	''' </summary>
	Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
		__BuildControl__control160(__ctrl.Content)
	End Sub

	''' <summary>
	''' Scheduler styles: style sheet pattern, suffix and a selection color of 156,154,183, the same
	''' triple as the title index separator. The navigators and popup form follow.
	''' </summary>
	Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(156,Integer),CType(154,Integer),CType(183,Integer))
		__BuildControl__control157(__ctrl.ResourceNavigator)
		__BuildControl__control158(__ctrl.ViewNavigator)
		__BuildControl__control159(__ctrl.PopupForm)
	End Sub

	''' <summary>
	''' Scheduler loading image from its own folder.
	''' </summary>
	Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Scheduler/Loading.gif"
	End Sub

	''' <summary>
	''' Scheduler images: sprite pattern and loading image.
	''' </summary>
	Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control162(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Scheduler skin, built only from its Styles and Images objects.
	''' </summary>
	Private Function __BuildControl__control155(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
		__BuildControl__control156(__ctrl.Styles)
		__BuildControl__control161(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Builds a new level with 5-pixel node spacing. It becomes the first entry in the site map
	''' level list.
	''' </summary>
	Private Function __BuildControl__control165() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
		Dim base As New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
		base.NodeSpacing = New Unit(5.0R, UnitType.Pixel)
		Return base
	End Function

	''' <summary>
	''' Explicit bullet sprite class that already carries the suffix.
	''' </summary>
	Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
		__ctrl.CssClass = "dxWeb_smBullet_Office2003Silver"
	End Sub

	''' <summary>
	''' Reaches the bullet image's sprite properties.
	''' </summary>
	Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__BuildControl__control168(__ctrl.SpriteProperties)
	End Sub

	''' <summary>
	''' Builds the second level, whose nodes use an image bullet drawn from the sprite class above.
	''' </summary>
	Private Function __BuildControl__control166() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
		Dim base As New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
		base.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.Image
		__BuildControl__control167(base.Image)
		Return base
	End Function

	''' <summary>
	''' Adds the two levels through the IList interface in a fixed order, so the spacing level comes
	''' first and the bullet level second.
	''' </summary>
	Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
		Dim dxo As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control165()
		CType(__ctrl, IList).Add(dxo)
		Dim dxo1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control166()
		CType(__ctrl, IList).Add(dxo1)
	End Sub

	''' <summary>
	''' Site map paddings: top 5, right 2, bottom 1, left 2 pixels.
	''' </summary>
	Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingTop = New Unit(5.0R, UnitType.Pixel)
		__ctrl.PaddingRight = New Unit(2.0R, UnitType.Pixel)
		__ctrl.PaddingBottom = New Unit(1.0R, UnitType.Pixel)
		__ctrl.PaddingLeft = New Unit(2.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Column separator paddings: right 1 pixel, left 0.
	''' </summary>
	Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingRight = New Unit(1.0R, UnitType.Pixel)
		__ctrl.PaddingLeft = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Passes the column separator's paddings to control171.
	''' </summary>
	Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
		__BuildControl__control171(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Site map skin. LevelProperties is cleared first, so the theme's two levels replace any
	''' existing ones instead of being appended after them.
	''' </summary>
	Private Function __BuildControl__control163(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.LevelProperties.Clear()
		__BuildControl__control164(__ctrl.LevelProperties)
		__BuildControl__control169(__ctrl.Paddings)
		__BuildControl__control170(__ctrl.ColumnSeparatorStyle)
		Return __ctrl
	End Function

	''' <summary>
	''' Spell checker loading image from its own folder.
	''' </summary>
	Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/SpellChecker/Loading.gif"
	End Sub

	''' <summary>
	''' Spell checker skin.
	''' </summary>
	Private Function __BuildControl__control172(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control173(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Spin edit skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control174(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Splitter sprite pattern, set on its Images object.
	''' </summary>
	Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
	End Sub

	''' <summary>
	''' Splitter skin. Its style sheet pattern is set on itself, but its sprite pattern only through
	''' Images.
	''' </summary>
	Private Function __BuildControl__control175(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__BuildControl__control176(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Tab control skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control177(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Text box skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control178(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Time edit skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control179(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
		' The caption ends with two &nbsp; entities after the colon. They add a fixed gap before
		' the filter box only if the caption is written out as markup.
		__ctrl.Caption = CType("Filter:&nbsp;&nbsp;",String)
		' Places the filter box on the left side.
		__ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
	End Sub

	Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
		' New String(0) is a one-element array, so the font list holds Tahoma alone. The size is
		' an 11-point Unit wrapped in a FontUnit.
		__ctrl.Font.Names = New String(0) {"Tahoma"}
		__ctrl.Font.Size = New FontUnit(New Unit(11.0R, UnitType.Point))
	End Sub

	''' <summary>
	''' Index panel separator 1 pixel high, filled with 156,154,183, the same triple as the
	''' scheduler selection color.
	''' </summary>
	Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
		__ctrl.Height = New Unit(1.0R, UnitType.Pixel)
		__ctrl.BackColor = System.Drawing.Color.FromArgb(CType(156,Integer),CType(154,Integer),CType(183,Integer))
	End Sub

	''' <summary>
	''' Back-to-top sprite class, again with the suffix written in.
	''' </summary>
	Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
		__ctrl.CssClass = "dxWeb_tiBackToTop_Office2003Silver"
	End Sub

	''' <summary>
	''' Reaches the back-to-top image's sprite properties.
	''' </summary>
	Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__BuildControl__control185(__ctrl.SpriteProperties)
	End Sub

	''' <summary>
	''' Loading image for the title index.
	''' </summary>
	Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Five pixels between the back-to-top image and its text.
	''' </summary>
	Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
		__ctrl.ImageSpacing = New Unit(5.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Zero left padding for columns.
	''' </summary>
	Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(0.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Passes the column style's paddings to control189.
	''' </summary>
	Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
		__BuildControl__control189(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Eight pixels of left padding for items.
	''' </summary>
	Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(8.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Passes the item style's paddings to control191.
	''' </summary>
	Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
		__BuildControl__control191(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Eight pixels of top padding for group content.
	''' </summary>
	Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingTop = New Unit(8.0R, UnitType.Pixel)
	End Sub

	''' <summary>
	''' Group content item spacing of 8 pixels plus its top padding.
	''' </summary>
	Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
		__ctrl.ItemSpacing = New Unit(8.0R, UnitType.Pixel)
		__BuildControl__control193(__ctrl.Paddings)
	End Sub

	''' <summary>
	''' Returns a column with every property left at its default, and control196 does the same. The
	''' theme contributes the number of columns, not their settings.
	''' </summary>
	Private Function __BuildControl__control195() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
		Dim base As New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn()
		Return base
	End Function

	Private Function __BuildControl__control196() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
		Dim base As New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn()
		Return base
	End Function

	''' <summary>
	''' Adds both default columns through IList, giving two columns in all.
	''' </summary>
	Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumnCollection)
		Dim dxo As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = __BuildControl__control195()
		CType(__ctrl, IList).Add(dxo)
		Dim dxo1 As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = __BuildControl__control196()
		CType(__ctrl, IList).Add(dxo1)
	End Sub

	''' <summary>
	''' Disabled text color 170,170,170, matching the cloud control.
	''' </summary>
	Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
		__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(170,Integer),CType(170,Integer),CType(170,Integer))
	End Sub

	''' <summary>
	''' Title index skin. ImageFolder is the one path pattern here that ends in a folder rather than
	''' a file, and it keeps the {0} placeholder. The filter box sits 34 pixels away and groups 35
	''' pixels apart, then the nested styles follow.
	''' </summary>
	Private Function __BuildControl__control180(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
		__ctrl.ImageFolder = "~/App_Themes/Office2003Silver/{0}/"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.FilterBoxSpacing = New Unit(34.0R, UnitType.Pixel)
		__ctrl.GroupSpacing = New Unit(35.0R, UnitType.Pixel)
		__BuildControl__control181(__ctrl.FilterBox)
		__BuildControl__control182(__ctrl.IndexPanelItemStyle)
		__BuildControl__control183(__ctrl.IndexPanelSeparatorStyle)
		__BuildControl__control184(__ctrl.BackToTopImage)
		__BuildControl__control186(__ctrl.LoadingPanelImage)
		__BuildControl__control187(__ctrl.BackToTopStyle)
		__BuildControl__control188(__ctrl.ColumnStyle)
		__BuildControl__control190(__ctrl.ItemStyle)
		__BuildControl__control192(__ctrl.GroupContentStyle)
		' Columns is cleared before the two new columns are added, so the count ends at exactly
		' two rather than growing each time the skin is applied.
		__ctrl.Columns.Clear()
		__BuildControl__control194(__ctrl.Columns)
		__BuildControl__control197(__ctrl.DisabledStyle)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the token box.
	''' </summary>
	Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Token box skin.
	''' </summary>
	Private Function __BuildControl__control198(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control199(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Track bar skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control200(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Tree list style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
	End Sub

	''' <summary>
	''' Tree list loading image from its own folder.
	''' </summary>
	Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/TreeList/Loading.gif"
	End Sub

	''' <summary>
	''' Tree list images: sprite pattern and loading image.
	''' </summary>
	Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control204(__ctrl.LoadingPanel)
	End Sub

	''' <summary>
	''' Turns on SuppressOuterGridLines; CType(true, Boolean) is just True.
	''' </summary>
	Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
		__ctrl.SuppressOuterGridLines = CType(true,Boolean)
	End Sub

	''' <summary>
	''' Tree list skin, built from its Styles, Images and Settings objects.
	''' </summary>
	Private Function __BuildControl__control201(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
		__BuildControl__control202(__ctrl.Styles)
		__BuildControl__control203(__ctrl.Images)
		__BuildControl__control205(__ctrl.Settings)
		Return __ctrl
	End Function

	''' <summary>
	''' Tree view style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
	End Sub

	''' <summary>
	''' Loading image for the whole tree view.
	''' </summary>
	Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Per-node loading image, the same tvNodeLoading.gif used by both file managers.
	''' </summary>
	Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/tvNodeLoading.gif"
	End Sub

	''' <summary>
	''' Tree view images: sprite pattern and both loading images.
	''' </summary>
	Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control209(__ctrl.LoadingPanel)
		__BuildControl__control210(__ctrl.NodeLoadingPanel)
	End Sub

	''' <summary>
	''' Tree view skin, built only from its Styles and Images objects.
	''' </summary>
	Private Function __BuildControl__control206(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
		__BuildControl__control207(__ctrl.Styles)
		__BuildControl__control208(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Upload control skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control211(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Validation summary skin: style sheet pattern and suffix only.
	''' </summary>
	Private Function __BuildControl__control212(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the month editor.
	''' </summary>
	Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Month editor skin for the scheduler's recurrence controls.
	''' </summary>
	Private Function __BuildControl__control213(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control214(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Recurrence type editor skin. It sets no loading image, unlike the month, weekday and
	''' week-of-month editors.
	''' </summary>
	Private Function __BuildControl__control215(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		Return __ctrl
	End Function

	''' <summary>
	''' The document map's Images object is of the tree view image type, so only its sprite pattern
	''' is set here.
	''' </summary>
	Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
	End Sub

	''' <summary>
	''' Report document map skin.
	''' </summary>
	Private Function __BuildControl__control216(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control217(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Report parameters panel skin with the standard three settings.
	''' </summary>
	Private Function __BuildControl__control218(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		Return __ctrl
	End Function

	''' <summary>
	''' Report toolbar style sheet pattern and suffix.
	''' </summary>
	Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
	End Sub

	''' <summary>
	''' Report toolbar sprite pattern.
	''' </summary>
	Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
	End Sub

	''' <summary>
	''' Report toolbar skin, built only from its Styles and Images objects.
	''' </summary>
	Private Function __BuildControl__control219(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
		__BuildControl__control220(__ctrl.Styles)
		__BuildControl__control221(__ctrl.Images)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading panel text color 124,124,148, the shared border triple.
	''' </summary>
	Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(124,Integer),CType(124,Integer),CType(148,Integer))
	End Sub

	''' <summary>
	''' Loading image for the report viewer.
	''' </summary>
	Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Report viewer skin: standard settings, then the loading panel's text color and image.
	''' </summary>
	Private Function __BuildControl__control222(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control223(__ctrl.LoadingPanelStyle)
		__BuildControl__control224(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Chart loading image from the Chart folder.
	''' </summary>
	Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Chart/Loading.gif"
	End Sub

	''' <summary>
	''' Chart control skin: style sheet pattern, suffix and loading image, with no sprite pattern.
	''' </summary>
	Private Function __BuildControl__control225(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__BuildControl__control226(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the weekday editor.
	''' </summary>
	Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Weekday editor skin.
	''' </summary>
	Private Function __BuildControl__control227(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control228(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

	''' <summary>
	''' Loading image for the week-of-month editor.
	''' </summary>
	Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		__ctrl.Url = "~/App_Themes/Office2003Silver/Web/Loading.gif"
	End Sub

	''' <summary>
	''' Week-of-month editor skin, the last entry registered in the constructor.
	''' </summary>
	Private Function __BuildControl__control229(ByVal ctrl as Control) As Control
		Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
		__ctrl.CssFilePath = "~/App_Themes/Office2003Silver/{0}/styles.css"
		__ctrl.CssPostfix = "Office2003Silver"
		__ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Silver/{0}/sprite.css"
		__BuildControl__control230(__ctrl.LoadingPanelImage)
		Return __ctrl
	End Function

End Class

End Namespace

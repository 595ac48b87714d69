' Defines the Aqua page theme as a PageTheme subclass and prepares the lookup keys that pair each
' themed control type with a skin ID. Each key comes from PageTheme.CreateSkinKey, which takes a
' DevExpress control type and a SkinID. An empty SkinID stands for that type's default skin, and
' ASPxMenu also gets three named skins. The keys are Shared and are set in declaration order when
' the class is first used, so they exist before any theme instance does. Per-instance state is the
' skin dictionary and the style sheet list, both Nothing until assigned, alongside one Shared
' flag.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Holds this theme instance's skins. A HybridDictionary keeps its entries in a list while they
    ''' are few and moves to a hashtable as the count grows, so lookups stay cheap for small and
    ''' large sets alike. With no initializer it is Nothing until assigned, so it has to be filled
    ''' before anything reads it.
    ''' </summary>
    Private __controlSkins As System.Collections.Specialized.HybridDictionary

    ''' <summary>
    ''' Paths of style sheets tied to the theme. As an instance field, each Aqua object has its own
    ''' array. It is Nothing, not an empty array, until set, so code reading it has to allow for
    ''' Nothing.
    ''' </summary>
    Private __linkedStyleSheets() As String

    ''' <summary>
    ''' Being Shared, one flag serves every Aqua instance in the application domain, unlike the two
    ''' per-instance fields above. It starts False and keeps whatever value it is given for the life
    ''' of the domain.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Each key below pairs a control type with a SkinID through the Shared
    ''' PageTheme.CreateSkinKey. These initializers run once, top to bottom, when Aqua is first
    ''' touched. The empty SkinID selects the skin that applies to controls of that type that set no
    ''' SkinID. If a referenced DevExpress type cannot be loaded, the Shared initialization fails
    ''' with a TypeInitializationException and Aqua stays unusable in that domain.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
    Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    Private Shared __BuildControl__control7_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    Private Shared __BuildControl__control16_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    Private Shared __BuildControl__control18_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    Private Shared __BuildControl__control21_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    Private Shared __BuildControl__control22_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    Private Shared __BuildControl__control25_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    Private Shared __BuildControl__control29_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    Private Shared __BuildControl__control34_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
    Private Shared __BuildControl__control37_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    ''' <summary>
    ''' ASPxDateNavigator comes from the scheduler namespace rather than the editors one, so this
    ''' key depends on the scheduler types being loadable. The key is tied to this exact type.
    ''' </summary>
    Private Shared __BuildControl__control44_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    Private Shared __BuildControl__control48_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    ''' <summary>
    ''' The document viewer key comes from the XtraReports web namespace, a different family of
    ''' types from the ASPx editors above it. That adds another set of types that has to resolve for
    ''' the Shared initialization to succeed.
    ''' </summary>
    Private Shared __BuildControl__control52_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    Private Shared __BuildControl__control55_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    Private Shared __BuildControl__control59_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    Private Shared __BuildControl__control65_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    Private Shared __BuildControl__control70_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    Private Shared __BuildControl__control74_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    Private Shared __BuildControl__control91_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
    Private Shared __BuildControl__control104_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    Private Shared __BuildControl__control109_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    Private Shared __BuildControl__control117_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    Private Shared __BuildControl__control118_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    Private Shared __BuildControl__control123_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    Private Shared __BuildControl__control126_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
    Private Shared __BuildControl__control127_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
    Private Shared __BuildControl__control132_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    Private Shared __BuildControl__control134_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
    ''' <summary>
    ''' ASPxMenu has four keys: this default one and three named ones that follow. A menu whose
    ''' SkinID is MenuToolBar, MenuButtons or MenuLinks maps to the matching named key instead of
    ''' this one.
    ''' </summary>
    Private Shared __BuildControl__control138_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
    ''' <summary>
    ''' The type is the same as the previous key but the SkinID differs, so CreateSkinKey yields a
    ''' separate key for the MenuToolBar skin. The same pattern repeats for MenuButtons and
    ''' MenuLinks on the next two lines.
    ''' </summary>
    Private Shared __BuildControl__control142_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
    Private Shared __BuildControl__control149_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
    Private Shared __BuildControl__control155_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
    Private Shared __BuildControl__control157_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    Private Shared __BuildControl__control159_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    ''' <summary>
    ''' ASPxPageControl shares the TabControl namespace with ASPxTabControl further down, but it is
    ''' its own type. It therefore needs its own key and does not take the tab control's skin.
    ''' </summary>
    Private Shared __BuildControl__control172_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    Private Shared __BuildControl__control177_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
    Private Shared __BuildControl__control183_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    Private Shared __BuildControl__control193_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    ''' <summary>
    ''' ASPxPopupMenu sits in the same namespace as ASPxMenu but is a distinct type with its own
    ''' default-skin key. The named menu SkinIDs above are keyed to ASPxMenu, not to this type.
    ''' </summary>
    Private Shared __BuildControl__control195_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    Private Shared __BuildControl__control199_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    Private Shared __BuildControl__control200_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    Private Shared __BuildControl__control201_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    Private Shared __BuildControl__control202_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    Private Shared __BuildControl__control203_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    Private Shared __BuildControl__control206_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    Private Shared __BuildControl__control208_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    Private Shared __BuildControl__control220_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    Private Shared __BuildControl__control243_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    Private Shared __BuildControl__control245_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    Private Shared __BuildControl__control246_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    Private Shared __BuildControl__control248_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    Private Shared __BuildControl__control252_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    Private Shared __BuildControl__control256_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    Private Shared __BuildControl__control257_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    Private Shared __BuildControl__control278_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    Private Shared __BuildControl__control283_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    Private Shared __BuildControl__control284_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    Private Shared __BuildControl__control291_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    Private Shared __BuildControl__control296_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    Private Shared __BuildControl__control297_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    ''' <summary>
    ''' MonthEdit and the other editors in the scheduler Controls namespace (RecurrenceTypeEdit,
    ''' WeekDaysEdit, WeekOfMonthEdit) each get their own default-skin key. A skin registered for a
    ''' general editor type is therefore not reused for them.
    ''' </summary>
    Private Shared __BuildControl__control298_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    Private Shared __BuildControl__control302_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    ''' <summary>
    ''' The report document map, parameters panel, toolbar and viewer keys come from the XtraReports
    ''' web namespace. Each is a separate type, so each has its own key even though they work
    ''' together in one report page.
    ''' </summary>
    Private Shared __BuildControl__control303_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
    Private Shared __BuildControl__control305_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
    Private Shared __BuildControl__control306_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
    Private Shared __BuildControl__control309_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
    ''' <summary>
    ''' WebChartControl is the only key from the XtraCharts web namespace. That makes the charting
    ''' types a further requirement for this class to initialize.
    ''' </summary>
    Private Shared __BuildControl__control312_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
    Private Shared __BuildControl__control314_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    ''' <summary>
    ''' This is the last of the Shared keys. No initializer here reads another key, so reordering
    ''' these declarations changes only the order they run, not the keys produced. Each type and
    ''' SkinID pair here appears once.
    ''' </summary>
    Private Shared __BuildControl__control318_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
End Class
End Namespace

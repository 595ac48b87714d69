' Defines a page theme that targets DevExpress web controls and builds, once per application
' domain, one lookup key for each skin it covers. Each key pairs a control type with a skin
' identifier through PageTheme.CreateSkinKey, so a control's exact type and SkinID together select
' one entry. The instance fields have the types that PageTheme's ControlSkins (a dictionary) and
' LinkedStyleSheets (a string array) expose, and the shared flag is common to every instance. The
' shared keys are set in declaration order by the type initializer, before any instance or shared
' member is first used. Option Strict Off allows late binding and implicit narrowing conversions
' in this class, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' HybridDictionary keeps its entries in a small list and switches to a hash table once it
    ''' grows, so a lookup stays cheap whether the theme holds a few skins or many. Being an
    ''' instance field, each theme object carries its own dictionary.
    ''' </summary>
    Private __controlSkins As Global.System.Collections.Specialized.HybridDictionary
    
    ''' <summary>
    ''' A string array of style sheet paths, matching the type that PageTheme.LinkedStyleSheets
    ''' returns. It is Nothing until something assigns it.
    ''' </summary>
    Private __linkedStyleSheets() As String
    
    ''' <summary>
    ''' Shared, so one value is seen by every instance of the theme. It starts as False.
    ''' </summary>
    Private Shared __initialized As Boolean
    
    ''' <summary>
    ''' An empty skin identifier makes this the default-skin key for ASPxButton, the one matched by
    ''' a button that sets no SkinID. Two keys built from the same type and identifier compare
    ''' equal, so a key built later for a live control finds the entry stored under this one.
    ''' GetType binds at compile time, so the DevExpress assembly holding each type must load when
    ''' these shared fields initialize. If it cannot load, the error surfaces as a
    ''' TypeInitializationException on first use of the class.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButton), "")
    
    Private Shared __BuildControl__control3_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    
    Private Shared __BuildControl__control4_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    
    ''' <summary>
    ''' The key is built from the exact type given, here the one in the ASPxCallbackPanel namespace.
    ''' A control of any other type, a derived one included, does not match this entry.
    ''' </summary>
    Private Shared __BuildControl__control8_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    
    Private Shared __BuildControl__control11_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    
    Private Shared __BuildControl__control15_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    
    Private Shared __BuildControl__control16_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    
    Private Shared __BuildControl__control17_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    
    Private Shared __BuildControl__control19_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    
    Private Shared __BuildControl__control20_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    
    Private Shared __BuildControl__control23_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxDataView.ASPxDataView), "")
    
    Private Shared __BuildControl__control30_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    
    ''' <summary>
    ''' ASPxDateNavigator is taken from the scheduler namespace rather than the editors namespace,
    ''' so this key names that type.
    ''' </summary>
    Private Shared __BuildControl__control33_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    
    Private Shared __BuildControl__control36_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    
    ''' <summary>
    ''' The document viewer type comes from the reporting namespace. Because of this, the reporting
    ''' assembly must load, as well as the web controls, before any key in the class exists.
    ''' </summary>
    Private Shared __BuildControl__control41_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    
    Private Shared __BuildControl__control44_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    
    Private Shared __BuildControl__control45_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    
    Private Shared __BuildControl__control49_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    
    Private Shared __BuildControl__control55_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    
    Private Shared __BuildControl__control59_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    
    Private Shared __BuildControl__control75_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxGridView.ASPxGridView), "")
    
    Private Shared __BuildControl__control90_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    
    Private Shared __BuildControl__control95_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    
    Private Shared __BuildControl__control107_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    
    Private Shared __BuildControl__control108_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    
    Private Shared __BuildControl__control114_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    
    Private Shared __BuildControl__control117_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxLabel), "")
    
    Private Shared __BuildControl__control118_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxListBox), "")
    
    Private Shared __BuildControl__control121_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    
    Private Shared __BuildControl__control123_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxMemo), "")
    
    Private Shared __BuildControl__control124_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), "")
    
    ''' <summary>
    ''' This is a named skin for ASPxMenu. A menu gets it only when its SkinID is exactly
    ''' "MenuToolBar". The identifier is one part of the key, so it must be spelled the same on the
    ''' control for the lookup to match.
    ''' </summary>
    Private Shared __BuildControl__control129_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
    
    ''' <summary>
    ''' This is a second named ASPxMenu skin, distinct from the default and toolbar keys because its
    ''' identifier differs.
    ''' </summary>
    Private Shared __BuildControl__control134_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
    
    Private Shared __BuildControl__control140_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
    
    Private Shared __BuildControl__control143_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    
    Private Shared __BuildControl__control146_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    
    Private Shared __BuildControl__control165_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    
    Private Shared __BuildControl__control172_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPager.ASPxPager), "")
    
    Private Shared __BuildControl__control174_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    
    Private Shared __BuildControl__control187_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    
    ''' <summary>
    ''' ASPxPopupMenu gets its own default key instead of sharing ASPxMenu's, because the key holds
    ''' the popup menu's own type.
    ''' </summary>
    Private Shared __BuildControl__control190_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    
    Private Shared __BuildControl__control196_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    
    Private Shared __BuildControl__control197_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    
    Private Shared __BuildControl__control198_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    
    Private Shared __BuildControl__control199_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    
    Private Shared __BuildControl__control200_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    
    Private Shared __BuildControl__control203_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    
    Private Shared __BuildControl__control207_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    
    Private Shared __BuildControl__control216_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    
    Private Shared __BuildControl__control236_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    
    Private Shared __BuildControl__control239_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    
    Private Shared __BuildControl__control240_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    
    Private Shared __BuildControl__control242_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    
    Private Shared __BuildControl__control246_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    
    Private Shared __BuildControl__control247_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    
    Private Shared __BuildControl__control248_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    
    Private Shared __BuildControl__control265_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    
    Private Shared __BuildControl__control268_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    
    Private Shared __BuildControl__control269_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    
    Private Shared __BuildControl__control281_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    
    Private Shared __BuildControl__control286_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    
    Private Shared __BuildControl__control287_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    
    Private Shared __BuildControl__control288_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    
    Private Shared __BuildControl__control291_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    
    Private Shared __BuildControl__control292_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportDocumentMap), "")
    
    Private Shared __BuildControl__control294_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportParametersPanel), "")
    
    Private Shared __BuildControl__control295_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportToolbar), "")
    
    Private Shared __BuildControl__control299_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportViewer), "")
    
    ''' <summary>
    ''' The chart control type comes from the charting namespace. That adds one more assembly that
    ''' must load before any key here can be built.
    ''' </summary>
    Private Shared __BuildControl__control304_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraCharts.Web.WebChartControl), "")
    
    Private Shared __BuildControl__control307_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    
    ''' <summary>
    ''' This is the last key set by the shared initializer. Once it is assigned, all of the shared
    ''' key fields hold their values for the life of the application domain.
    ''' </summary>
    Private Shared __BuildControl__control310_skinKey As Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
    
End Class
End Namespace

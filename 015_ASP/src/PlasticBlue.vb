' Sets up a page theme for DevExpress web controls. It builds a lookup key for each pairing of a
' control type and a skin ID, so the theme's skins can be matched to the controls they style.
' PageTheme.CreateSkinKey builds each key from a Type and a skin ID string. Each key is kept in a
' Shared field, so it is computed once when the class is first used and then reused by every
' instance and request. Each instance also holds a dictionary of control skins and an array of
' style sheet strings, and a Shared flag holds one Boolean for the whole type.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Collections.Specialized
Imports DevExpress.Web
Imports DevExpress.XtraReports.Web
Imports DevExpress.XtraCharts.Web
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.Web.ASPxScheduler

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class PlasticBlue
    Inherits PageTheme
    
    ''' <summary>
    ''' Being Shared, this flag holds one value for every instance in the application domain. It
    ''' reads False until some code assigns it.
    ''' </summary>
    Private Shared __initialized As Boolean
    
    ''' <summary>
    ''' HybridDictionary stores entries in a small list while there are few of them and switches to
    ''' a hash table as they grow, so lookups stay cheap either way. The field is Nothing until an
    ''' instance assigns it.
    ''' </summary>
    Private __controlSkins As HybridDictionary
    
    ''' <summary>
    ''' Holds plain strings rather than parsed style sheet objects. It is Nothing until assigned, so
    ''' readers must allow for that.
    ''' </summary>
    Private __linkedStyleSheets() As String
    
    ''' <summary>
    ''' Shared field initializers run once, in declaration order, when the type is first touched. If
    ''' any of them throws, for example because a referenced assembly cannot be loaded, the whole
    ''' class fails with a TypeInitializationException and stays unusable for the application
    ''' domain.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
    
    ''' <summary>
    ''' Each key is tied to an exact control type. A type that only derives from ASPxButton does not
    ''' match the ASPxButton key above, which is why ASPxButtonEdit gets its own key.
    ''' </summary>
    Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    
    Private Shared __BuildControl__control7_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    
    ''' <summary>
    ''' The type here is written with a repeated namespace segment, as the library declares it.
    ''' Shortening the path would point GetType at a namespace rather than a type and would not
    ''' compile.
    ''' </summary>
    Private Shared __BuildControl__control16_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    
    Private Shared __BuildControl__control18_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    
    Private Shared __BuildControl__control21_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    
    Private Shared __BuildControl__control22_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    
    Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    
    Private Shared __BuildControl__control33_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    
    Private Shared __BuildControl__control37_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    
    Private Shared __BuildControl__control42_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
    
    Private Shared __BuildControl__control49_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    
    ''' <summary>
    ''' This navigator comes from the scheduler namespace, not the editors namespace. Loading this
    ''' key therefore needs the scheduler assembly as well as the core web assembly.
    ''' </summary>
    Private Shared __BuildControl__control53_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    
    Private Shared __BuildControl__control59_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    
    ''' <summary>
    ''' This key and the report keys further down refer to XtraReports types. The report assembly
    ''' must therefore be loadable whenever this theme class is used, even on pages that show no
    ''' reports.
    ''' </summary>
    Private Shared __BuildControl__control62_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    
    Private Shared __BuildControl__control65_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    
    Private Shared __BuildControl__control69_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    
    Private Shared __BuildControl__control78_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    
    Private Shared __BuildControl__control82_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    
    Private Shared __BuildControl__control86_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    
    Private Shared __BuildControl__control105_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
    
    Private Shared __BuildControl__control120_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    
    Private Shared __BuildControl__control123_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    
    Private Shared __BuildControl__control131_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    
    Private Shared __BuildControl__control132_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    
    Private Shared __BuildControl__control140_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    
    Private Shared __BuildControl__control143_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
    
    Private Shared __BuildControl__control144_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
    
    Private Shared __BuildControl__control149_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    
    Private Shared __BuildControl__control151_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
    
    ''' <summary>
    ''' This is the ASPxMenu key with an empty skin ID. The three ASPxMenu keys that follow differ
    ''' from it only in their ID string, and each gives a separate key.
    ''' </summary>
    Private Shared __BuildControl__control155_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
    
    ''' <summary>
    ''' A menu picks up the skin for this key only when it asks for the "MenuToolBar" ID. The
    ''' spelling and casing must match exactly what the skin declares.
    ''' </summary>
    Private Shared __BuildControl__control160_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
    
    ''' <summary>
    ''' This key has the same type as the two around it and differs only by the "MenuButtons" ID, so
    ''' renaming that skin means updating this string too.
    ''' </summary>
    Private Shared __BuildControl__control164_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
    
    ''' <summary>
    ''' This is the last of the named ASPxMenu keys. Adding another named menu skin means adding
    ''' another key in the same way, with its own ID string.
    ''' </summary>
    Private Shared __BuildControl__control169_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
    
    Private Shared __BuildControl__control171_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    
    Private Shared __BuildControl__control175_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    
    Private Shared __BuildControl__control181_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    
    Private Shared __BuildControl__control184_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
    
    Private Shared __BuildControl__control188_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    
    Private Shared __BuildControl__control199_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    
    ''' <summary>
    ''' ASPxPopupMenu shares a namespace with ASPxMenu but is a separate type. It needs its own key,
    ''' because the ASPxMenu keys do not cover it.
    ''' </summary>
    Private Shared __BuildControl__control201_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    
    Private Shared __BuildControl__control205_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    
    Private Shared __BuildControl__control206_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    
    Private Shared __BuildControl__control207_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    
    Private Shared __BuildControl__control208_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    
    Private Shared __BuildControl__control209_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    
    Private Shared __BuildControl__control212_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    
    ''' <summary>
    ''' The scheduler control is keyed apart from the date navigator. Both come from the same
    ''' scheduler namespace.
    ''' </summary>
    Private Shared __BuildControl__control214_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    
    Private Shared __BuildControl__control241_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    
    Private Shared __BuildControl__control260_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    
    Private Shared __BuildControl__control262_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    
    Private Shared __BuildControl__control263_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    
    Private Shared __BuildControl__control265_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    
    Private Shared __BuildControl__control267_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    
    Private Shared __BuildControl__control271_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    
    Private Shared __BuildControl__control272_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    
    Private Shared __BuildControl__control288_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    
    Private Shared __BuildControl__control293_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    
    Private Shared __BuildControl__control294_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    
    Private Shared __BuildControl__control303_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    
    Private Shared __BuildControl__control308_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    
    Private Shared __BuildControl__control309_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    
    ''' <summary>
    ''' The scheduler editor types from here on are written with their full namespace even though it
    ''' is imported. Either form resolves to the same Type.
    ''' </summary>
    Private Shared __BuildControl__control310_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    
    Private Shared __BuildControl__control315_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    
    ''' <summary>
    ''' The report document map, parameters panel, toolbar and viewer each get their own key, so
    ''' each can be skinned on its own.
    ''' </summary>
    Private Shared __BuildControl__control316_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
    
    Private Shared __BuildControl__control318_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
    
    Private Shared __BuildControl__control319_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
    
    Private Shared __BuildControl__control322_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
    
    ''' <summary>
    ''' This chart control key means the theme also depends on the charts assembly being present
    ''' when the class loads.
    ''' </summary>
    Private Shared __BuildControl__control325_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
    
    Private Shared __BuildControl__control327_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    
    ''' <summary>
    ''' This is the final Shared key. Any key added after it is initialized after this one, because
    ''' Shared initializers follow the order in which they are declared.
    ''' </summary>
    Private Shared __BuildControl__control332_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
    
End Class
End Namespace

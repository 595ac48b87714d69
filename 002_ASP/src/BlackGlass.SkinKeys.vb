' Holds the lookup keys for the BlackGlass page theme, one per skinned DevExpress control, each
' built from a control type and a SkinID through PageTheme.CreateSkinKey. All but three keys pair
' their type with an empty SkinID. That makes each of them the default skin, which a control of
' that type receives when it sets no SkinID. The three other keys are named ASPxMenu skins, and
' each reaches only menus whose SkinID is that name. The keys are Shared and built when the class
' first initializes, so every instance of the theme uses the same key objects, while the
' dictionary and string array are per-instance fields.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Collections.Specialized
Imports System.Runtime.CompilerServices

Namespace ASP
<CompilerGlobalScope>
Partial Public Class BlackGlass
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Per-instance rather than Shared, so each theme object owns its own dictionary.
    ''' HybridDictionary keeps entries in a small list while they are few and switches to a
    ''' hashtable as the count grows, so lookups stay cheap at either size.
    ''' </summary>
    Private __controlSkins As HybridDictionary
    ''' <summary>
    ''' Shared across all instances, so it holds one value for the whole application domain, and it
    ''' begins as False.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Shared initializers run once, in declaration order, when the class is first used. The empty
    ''' SkinID makes this the default ASPxButton skin: a button whose SkinID is left empty matches
    ''' it, while a button with SkinID "X" does not.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
    Private Shared __BuildControl__control3_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    Private Shared __BuildControl__control5_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    ''' <summary>
    ''' A skin key names the control's exact runtime type, so each DevExpress control here, from
    ''' whatever namespace, needs a key of its own to be skinned.
    ''' </summary>
    Private Shared __BuildControl__control14_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    Private Shared __BuildControl__control16_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    Private Shared __BuildControl__control20_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    Private Shared __BuildControl__control22_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    Private Shared __BuildControl__control24_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    Private Shared __BuildControl__control34_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    Private Shared __BuildControl__control38_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    Private Shared __BuildControl__control43_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
    Private Shared __BuildControl__control45_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    Private Shared __BuildControl__control52_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    Private Shared __BuildControl__control58_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    ''' <summary>
    ''' Types from DevExpress.XtraReports.Web and DevExpress.XtraCharts.Web sit beside the
    ''' DevExpress.Web ones, since CreateSkinKey accepts any Type and one theme can key controls
    ''' from several namespaces.
    ''' </summary>
    Private Shared __BuildControl__control62_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    Private Shared __BuildControl__control65_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    Private Shared __BuildControl__control69_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    Private Shared __BuildControl__control77_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    Private Shared __BuildControl__control81_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    Private Shared __BuildControl__control85_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    Private Shared __BuildControl__control101_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
    Private Shared __BuildControl__control115_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    Private Shared __BuildControl__control117_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    Private Shared __BuildControl__control125_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    Private Shared __BuildControl__control126_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    Private Shared __BuildControl__control130_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    Private Shared __BuildControl__control133_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
    Private Shared __BuildControl__control134_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
    Private Shared __BuildControl__control137_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    Private Shared __BuildControl__control139_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
    ''' <summary>
    ''' ASPxMenu has four keys: this one with an empty SkinID plus three named ones that follow.
    ''' They differ only by SkinID, so they never collide. A menu with no SkinID matches this key,
    ''' while a menu with SkinID "MenuLinks" matches the MenuLinks key instead.
    ''' </summary>
    Private Shared __BuildControl__control141_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
    ''' <summary>
    ''' Named skin, used only by an ASPxMenu whose SkinID is "MenuToolBar". This literal must stay
    ''' in step with the SkinID that pages set and with the skin definition it names. Renaming it on
    ''' one side alone leaves those menus without this skin.
    ''' </summary>
    Private Shared __BuildControl__control145_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
    Private Shared __BuildControl__control149_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
    Private Shared __BuildControl__control154_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
    Private Shared __BuildControl__control156_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    Private Shared __BuildControl__control158_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    ''' <summary>
    ''' ASPxPageControl and ASPxTabControl share a namespace but are distinct types, so each gets
    ''' its own default key and neither picks up the other's skin.
    ''' </summary>
    Private Shared __BuildControl__control175_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    Private Shared __BuildControl__control180_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
    Private Shared __BuildControl__control181_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    Private Shared __BuildControl__control200_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    ''' <summary>
    ''' ASPxPopupMenu is keyed apart from the ASPxMenu keys. Lookup uses the control's own type, so
    ''' the named menu skins do not reach a popup menu even if it sets SkinID "MenuLinks"; only this
    ''' empty-SkinID key applies to it.
    ''' </summary>
    Private Shared __BuildControl__control202_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    Private Shared __BuildControl__control204_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    Private Shared __BuildControl__control205_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    Private Shared __BuildControl__control207_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    Private Shared __BuildControl__control209_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    Private Shared __BuildControl__control210_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    Private Shared __BuildControl__control213_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    Private Shared __BuildControl__control217_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    Private Shared __BuildControl__control229_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    Private Shared __BuildControl__control250_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    Private Shared __BuildControl__control252_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    Private Shared __BuildControl__control253_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    Private Shared __BuildControl__control255_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    Private Shared __BuildControl__control258_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    Private Shared __BuildControl__control262_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    Private Shared __BuildControl__control263_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    Private Shared __BuildControl__control274_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    Private Shared __BuildControl__control279_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    Private Shared __BuildControl__control280_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    Private Shared __BuildControl__control288_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    Private Shared __BuildControl__control293_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    Private Shared __BuildControl__control294_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    ''' <summary>
    ''' MonthEdit, RecurrenceTypeEdit, WeekDaysEdit and WeekOfMonthEdit each get a separate default
    ''' key here. Being their own types, they do not inherit the ASPxScheduler or ASPxDateNavigator
    ''' skins.
    ''' </summary>
    Private Shared __BuildControl__control295_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    Private Shared __BuildControl__control300_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    Private Shared __BuildControl__control302_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
    Private Shared __BuildControl__control304_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
    Private Shared __BuildControl__control305_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
    Private Shared __BuildControl__control308_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
    Private Shared __BuildControl__control311_skinKey As Object = CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
    Private Shared __BuildControl__control313_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    ''' <summary>
    ''' Every key is declared As Object because CreateSkinKey returns an opaque value. The keys mean
    ''' something only as lookup values handed back to the theme, not as data to inspect.
    ''' </summary>
    Private Shared __BuildControl__control318_skinKey As Object = CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

    ''' <summary>
    ''' Instance field rather than Shared, so each theme object carries its own array, which stays
    ''' Nothing until assigned.
    ''' </summary>
    Private __linkedStyleSheets() As String

End Class
End Namespace

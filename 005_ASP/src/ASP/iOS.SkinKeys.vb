' Declares the iOS page theme as a partial class that derives from PageTheme. It holds two
' per-instance fields, one shared flag, and one shared lookup key for each skinned DevExpress
' control type. Each key is built once, during the class's shared initialization, by passing a
' control type and a skin ID to PageTheme.CreateSkinKey. Most types get one key with an empty skin
' ID. ASPxCheckBox, ASPxGridView, ASPxPageControl, ASPxPopupControl and ASPxTabControl each get a
' second key with a named ID, so a control of those types can pick between two skins through its
' SkinID.
Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class iOS
        Inherits Global.System.Web.UI.PageTheme

        ''' <summary>
        ''' Per-instance dictionary typed as HybridDictionary, which implements IDictionary, the
        ''' type PageTheme's ControlSkins property returns. A HybridDictionary stays a small list
        ''' while it holds few entries and switches to a hash table as it grows. Because the field
        ''' is per-instance, each theme object has its own dictionary, unlike the shared keys below.
        ''' </summary>
        Private __controlSkins As Global.System.Collections.Specialized.HybridDictionary

        ''' <summary>
        ''' Per-instance array of strings, the element type PageTheme's LinkedStyleSheets property
        ''' returns. It has no initializer, so it is Nothing on each new instance until assigned.
        ''' </summary>
        Private __linkedStyleSheets() As String

        ''' <summary>
        ''' Shared, so one flag serves the whole class across all theme instances rather than one
        ''' per object. As a Boolean with no initializer, it starts as False.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Key pairing ASPxButton with an empty skin ID. Like every key in this class, its
        ''' initializer runs once, in declaration order with the other shared fields, before the
        ''' class is first used. All instances therefore see the same key objects.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButton), "")

        Private Shared __BuildControl__control3_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")

        Private Shared __BuildControl__control4_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCalendar), "")

        ''' <summary>
        ''' ASPxCallbackPanel lives in its own DevExpress namespace rather than with the editors.
        ''' The key is still formed the same way, from the type alone plus the skin ID, so the
        ''' namespace plays no part beyond identifying the type.
        ''' </summary>
        Private Shared __BuildControl__control10_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")

        Private Shared __BuildControl__control13_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCaptcha), "")

        Private Shared __BuildControl__control20_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBox), "")

        ''' <summary>
        ''' Second ASPxCheckBox key, differing from the one above only by the skin ID "Switch".
        ''' CreateSkinKey folds the ID into the key, so the two keys address separate skin entries.
        ''' A check box is matched to this one only through its SkinID.
        ''' </summary>
        Private Shared __BuildControl__control21_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBox), "Switch")

        Private Shared __BuildControl__control26_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")

        Private Shared __BuildControl__control31_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")

        Private Shared __BuildControl__control43_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxColorEdit), "")

        Private Shared __BuildControl__control44_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxComboBox), "")

        Private Shared __BuildControl__control47_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxDataView.ASPxDataView), "")

        Private Shared __BuildControl__control55_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDateEdit), "")

        ''' <summary>
        ''' ASPxDateNavigator comes from the scheduler namespace. Every GetType in these
        ''' initializers is bound at compile time, so the assembly holding each type must load at
        ''' run time. A failure to load any one of them breaks the shared initialization for the
        ''' whole class, not just that key.
        ''' </summary>
        Private Shared __BuildControl__control59_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")

        Private Shared __BuildControl__control60_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxDocking.ASPxDockPanel), "")

        Private Shared __BuildControl__control65_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ASPxDocumentViewer), "")

        Private Shared __BuildControl__control69_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")

        Private Shared __BuildControl__control70_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxFileManager.ASPxFileManager), "")

        Private Shared __BuildControl__control75_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxFilterControl), "")

        Private Shared __BuildControl__control81_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")

        Private Shared __BuildControl__control82_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")

        Private Shared __BuildControl__control99_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxGridView.ASPxGridView), "")

        ''' <summary>
        ''' Second ASPxGridView key, with the skin ID "Switch", the same ID used for the check box
        ''' earlier. The two keys still differ because their type parts differ. For example,
        ''' (ASPxCheckBox, "Switch") and (ASPxGridView, "Switch") never collide.
        ''' </summary>
        Private Shared __BuildControl__control112_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxGridView.ASPxGridView), "Switch")

        Private Shared __BuildControl__control121_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxHeadline.ASPxHeadline), "")

        Private Shared __BuildControl__control125_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")

        Private Shared __BuildControl__control132_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxHyperLink), "")

        Private Shared __BuildControl__control133_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")

        Private Shared __BuildControl__control139_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")

        Private Shared __BuildControl__control142_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxLabel), "")

        Private Shared __BuildControl__control143_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxListBox), "")

        Private Shared __BuildControl__control146_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")

        Private Shared __BuildControl__control148_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxMemo), "")

        Private Shared __BuildControl__control149_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), "")

        Private Shared __BuildControl__control154_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxNavBar.ASPxNavBar), "")

        Private Shared __BuildControl__control157_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")

        Private Shared __BuildControl__control171_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxPageControl), "")

        ''' <summary>
        ''' ASPxPageControl's named key uses "TabBar", an ID that ASPxTabControl also uses further
        ''' down. Again the type part keeps the two keys apart, so a skin entry for one type does
        ''' not reach the other even though the IDs are equal.
        ''' </summary>
        Private Shared __BuildControl__control172_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxPageControl), "TabBar")

        Private Shared __BuildControl__control176_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPager.ASPxPager), "")

        Private Shared __BuildControl__control178_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")

        Private Shared __BuildControl__control188_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")

        ''' <summary>
        ''' ASPxPopupControl's named key uses "Alert". That makes three distinct named IDs in this
        ''' class, "Switch", "TabBar" and "Alert", spread over five types, each alongside that
        ''' type's empty-ID key.
        ''' </summary>
        Private Shared __BuildControl__control191_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "Alert")

        ''' <summary>
        ''' ASPxPopupMenu gets its own key, separate from ASPxMenu's. A key is built from one exact
        ''' type, so this is the key that matches a control declared with the popup menu's own type.
        ''' </summary>
        Private Shared __BuildControl__control194_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")

        Private Shared __BuildControl__control200_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxProgressBar), "")

        Private Shared __BuildControl__control201_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButton), "")

        Private Shared __BuildControl__control202_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")

        Private Shared __BuildControl__control205_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")

        Private Shared __BuildControl__control206_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRibbon.ASPxRibbon), "")

        Private Shared __BuildControl__control209_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")

        Private Shared __BuildControl__control213_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxScheduler), "")

        ''' <summary>
        ''' The scheduler's popup form and popup menu each get a key of their own. They are separate
        ''' from ASPxScheduler's key above, since each key names one type.
        ''' </summary>
        Private Shared __BuildControl__control231_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerPopupForm), "")

        Private Shared __BuildControl__control232_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerPopupMenu), "")

        Private Shared __BuildControl__control233_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")

        Private Shared __BuildControl__control251_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")

        Private Shared __BuildControl__control253_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")

        Private Shared __BuildControl__control255_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxSplitter.ASPxSplitter), "")

        Private Shared __BuildControl__control257_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxTabControl), "")

        ''' <summary>
        ''' Second ASPxTabControl key, with the skin ID "TabBar". It mirrors the ASPxPageControl
        ''' pair above: one key with an empty ID and one with "TabBar" for each of the two types.
        ''' </summary>
        Private Shared __BuildControl__control259_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxTabControl), "TabBar")

        Private Shared __BuildControl__control261_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTextBox), "")

        Private Shared __BuildControl__control262_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")

        Private Shared __BuildControl__control263_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")

        Private Shared __BuildControl__control274_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTokenBox), "")

        Private Shared __BuildControl__control277_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTrackBar), "")

        Private Shared __BuildControl__control278_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTreeList.ASPxTreeList), "")

        Private Shared __BuildControl__control286_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxTreeView.ASPxTreeView), "")

        Private Shared __BuildControl__control291_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")

        Private Shared __BuildControl__control293_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")

        ''' <summary>
        ''' MonthEdit and the later RecurrenceTypeEdit, WeekDaysEdit and WeekOfMonthEdit come from
        ''' the scheduler's Controls sub-namespace. Each has only the empty-ID key, so no named skin
        ''' ID applies to them.
        ''' </summary>
        Private Shared __BuildControl__control294_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")

        Private Shared __BuildControl__control295_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")

        ''' <summary>
        ''' The report types (ReportDocumentMap, ReportParametersPanel, ReportToolbar, ReportViewer
        ''' and ASPxDocumentViewer above) come from the XtraReports web namespace. Each gets a
        ''' single empty-ID key built the same way as the editor keys.
        ''' </summary>
        Private Shared __BuildControl__control296_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportDocumentMap), "")

        Private Shared __BuildControl__control298_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportParametersPanel), "")

        Private Shared __BuildControl__control299_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportToolbar), "")

        Private Shared __BuildControl__control302_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraReports.Web.ReportViewer), "")

        ''' <summary>
        ''' WebChartControl comes from the XtraCharts web namespace. Like the report types, it needs
        ''' its assembly present when the shared fields initialize, or initialization of this class
        ''' fails.
        ''' </summary>
        Private Shared __BuildControl__control304_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.XtraCharts.Web.WebChartControl), "")

        Private Shared __BuildControl__control306_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")

        ''' <summary>
        ''' Last shared key, WeekOfMonthEdit with an empty skin ID. Since shared initializers run in
        ''' declaration order, it is the final key created before the class's shared initialization
        ''' completes.
        ''' </summary>
        Private Shared __BuildControl__control307_skinKey As Global.System.Object = Global.System.Web.UI.PageTheme.CreateSkinKey(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
    End Class
End Namespace

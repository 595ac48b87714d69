' Defines Office2010Silver, a page theme class that derives from the ASP.NET PageTheme base class.
' Each instance holds a skin collection and an array of style sheet paths. All instances share a
' single Boolean flag and a large set of skin keys. Each key is built once by
' PageTheme.CreateSkinKey from a DevExpress control type and a skin ID, and together they cover
' editors, containers, navigation, grid, scheduler, report and chart controls. Because the keys
' are shared fields set by initializers, they exist before any instance is constructed, and every
' instance in the application domain sees the same key objects.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class Office2010Silver
        Inherits PageTheme

        ''' <summary>
        ''' Instance field, so each theme object has its own collection. A HybridDictionary holds a
        ''' small number of entries as a list and switches to a hash table once it grows, so lookups
        ''' stay cheap whether few or many entries are stored.
        ''' </summary>
        Private __controlSkins As System.Collections.Specialized.HybridDictionary
        ''' <summary>
        ''' Instance array of strings, left Nothing until something assigns it. Code that reads it
        ''' must allow for Nothing as well as an empty array.
        ''' </summary>
        Private __linkedStyleSheets() As String
        ''' <summary>
        ''' Shared across every instance in the application domain, unlike the two fields above. As
        ''' a Boolean it starts False and changes only when code assigns it.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Shared field initializers run once, in declaration order, before the class is first
        ''' used. Each call pairs a control type with a skin ID, giving one key object per pair. For
        ''' example, this key stands for ASPxButton with an empty skin ID. Changing either argument
        ''' produces a different key, so it would no longer match entries filed under the old pair.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
        Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
        Private Shared __BuildControl__control4_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
        ''' <summary>
        ''' ASPxCallbackPanel sits in its own namespace, distinct from the editors namespace used by
        ''' the keys around it. The type passed here must be exactly this one for the key to
        ''' describe the same pair.
        ''' </summary>
        Private Shared __BuildControl__control8_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
        Private Shared __BuildControl__control11_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
        Private Shared __BuildControl__control15_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
        Private Shared __BuildControl__control16_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
        Private Shared __BuildControl__control17_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
        Private Shared __BuildControl__control19_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
        Private Shared __BuildControl__control20_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
        Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
        Private Shared __BuildControl__control30_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
        Private Shared __BuildControl__control33_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
        Private Shared __BuildControl__control36_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
        ''' <summary>
        ''' ASPxDocumentViewer from the reports library gets its own key, separate from the
        ''' ReportViewer key declared further down. Because the two types differ, the two keys never
        ''' coincide.
        ''' </summary>
        Private Shared __BuildControl__control41_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
        Private Shared __BuildControl__control44_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
        Private Shared __BuildControl__control45_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
        Private Shared __BuildControl__control49_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
        Private Shared __BuildControl__control55_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
        Private Shared __BuildControl__control59_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
        ''' <summary>
        ''' Grid keys follow the same pattern. Each is one control type with an empty skin ID, so
        ''' each type has exactly one key of this kind in the list.
        ''' </summary>
        Private Shared __BuildControl__control72_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
        Private Shared __BuildControl__control84_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
        Private Shared __BuildControl__control89_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
        Private Shared __BuildControl__control101_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
        Private Shared __BuildControl__control102_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
        Private Shared __BuildControl__control108_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
        Private Shared __BuildControl__control111_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
        Private Shared __BuildControl__control112_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
        Private Shared __BuildControl__control115_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
        Private Shared __BuildControl__control117_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
        ''' <summary>
        ''' First of four ASPxMenu keys. This one has an empty skin ID, and the three that follow
        ''' use named IDs, so one control type is represented by four separate keys.
        ''' </summary>
        Private Shared __BuildControl__control118_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
        ''' <summary>
        ''' Named skin ID "MenuToolBar" on the same ASPxMenu type. Because the key combines type and
        ''' ID, it differs from the empty-ID key above and from the "MenuButtons" and "MenuLinks"
        ''' keys below. Renaming the string changes which pair the key describes.
        ''' </summary>
        Private Shared __BuildControl__control123_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
        Private Shared __BuildControl__control128_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
        Private Shared __BuildControl__control134_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
        Private Shared __BuildControl__control137_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
        Private Shared __BuildControl__control140_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
        ''' <summary>
        ''' ASPxPageControl is declared under the ASPxTabControl namespace, and ASPxTabControl
        ''' itself gets its own key further down. Sharing a namespace does not make the two keys
        ''' overlap.
        ''' </summary>
        Private Shared __BuildControl__control159_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
        Private Shared __BuildControl__control166_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
        Private Shared __BuildControl__control168_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
        Private Shared __BuildControl__control178_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
        ''' <summary>
        ''' ASPxPopupMenu is a different type from ASPxMenu, so it gets its own key even though both
        ''' live in the same namespace. None of the four ASPxMenu keys stand for it.
        ''' </summary>
        Private Shared __BuildControl__control181_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
        Private Shared __BuildControl__control187_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
        Private Shared __BuildControl__control188_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
        Private Shared __BuildControl__control189_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
        Private Shared __BuildControl__control190_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
        Private Shared __BuildControl__control191_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
        Private Shared __BuildControl__control194_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
        Private Shared __BuildControl__control198_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
        Private Shared __BuildControl__control207_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
        Private Shared __BuildControl__control227_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
        Private Shared __BuildControl__control230_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
        Private Shared __BuildControl__control231_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
        Private Shared __BuildControl__control233_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
        ''' <summary>
        ''' Text entry editors, such as ASPxTextBox and ASPxTimeEdit below, each get one empty-ID
        ''' key, just like the editors near the top of the list.
        ''' </summary>
        Private Shared __BuildControl__control237_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
        Private Shared __BuildControl__control238_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
        Private Shared __BuildControl__control239_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
        Private Shared __BuildControl__control256_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
        Private Shared __BuildControl__control259_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
        Private Shared __BuildControl__control260_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
        Private Shared __BuildControl__control269_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
        Private Shared __BuildControl__control274_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
        Private Shared __BuildControl__control275_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
        ''' <summary>
        ''' From here on, the keys cover scheduler form controls, found under
        ''' DevExpress.Web.ASPxScheduler.Controls, and reporting helper controls. Each of these
        ''' types also gets one key with an empty skin ID.
        ''' </summary>
        Private Shared __BuildControl__control276_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
        Private Shared __BuildControl__control279_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
        Private Shared __BuildControl__control280_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
        Private Shared __BuildControl__control282_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
        Private Shared __BuildControl__control283_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
        ''' <summary>
        ''' ReportViewer is paired with the DocumentViewer key above. Both are report display types,
        ''' but their keys are distinct because the types differ.
        ''' </summary>
        Private Shared __BuildControl__control287_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
        ''' <summary>
        ''' WebChartControl comes from the charting library rather than the Web or reports
        ''' namespaces. It uses the same shared key pattern as every other control type in the list.
        ''' </summary>
        Private Shared __BuildControl__control292_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
        Private Shared __BuildControl__control295_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
        ''' <summary>
        ''' Last shared initializer in declaration order. Once it has run, every key field in the
        ''' class has been assigned, and none are created again for the rest of the application
        ''' domain's life.
        ''' </summary>
        Private Shared __BuildControl__control298_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
    End Class
End Namespace

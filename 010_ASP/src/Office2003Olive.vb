' Supplies a complete ASP.NET page theme for a family of ASPx web controls. It tells the page
' which style sheets to link and, for each control type plus a few named variants, which property
' values to set on the control. The constructor fills a dictionary that maps a skin key (control
' type plus SkinID) to a ControlSkin wrapping one of the private builder functions. The
' ControlSkins, LinkedStyleSheets and AppRelativeTemplateSourceDirectory overrides hand that state
' to the PageTheme base. When ASP.NET themes a control, it looks up the key for the control's type
' and SkinID and invokes the matching builder, which casts the control, sets CSS paths, class
' suffix and images, then calls small helper Subs that adjust nested style and image objects.
' Every path and class name here embeds the theme folder name, so renaming the theme means
' changing all of them together.
Imports System.Web.UI

Namespace ASP
    
    ''' <summary>
    ''' Derives from PageTheme and overrides only its three protected lookup members. All
    ''' per-instance state lives in __skins and __styleSheets; both are filled once in the
    ''' constructor and are not written again by this class. When the class serves as a page Theme,
    ''' the values it sets override those declared in markup; when it serves as a StyleSheetTheme,
    ''' markup values win instead.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>  _
    Public Class Office2003Olive
        Inherits System.Web.UI.PageTheme
        
        Private Shared __initialized As Boolean
        
        ''' <summary>
        ''' Theme-relative style sheet URLs returned by LinkedStyleSheets; a new array is created
        ''' for each theme instance in the constructor.
        ''' </summary>
        Private __styleSheets() As String
        
        ''' <summary>
        ''' Maps each static skin key to a ControlSkin. It is exposed through ControlSkins and is
        ''' the only place the PageTheme base can find the builders.
        ''' </summary>
        Private __skins As System.Collections.Specialized.HybridDictionary
        
        ''' <summary>
        ''' Each static key pairs a control type with a SkinID. The empty SkinID used here marks the
        ''' default skin, which applies to any ASPxButton whose SkinID is not set. Keys are built
        ''' once, when the class is first touched, and are shared by all instances; the ControlSkin
        ''' values stored under them are created per instance.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
        
        Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
        
        Private Shared __BuildControl__control4_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
        
        Private Shared __BuildControl__control7_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
        
        Private Shared __BuildControl__control9_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
        
        Private Shared __BuildControl__control12_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
        
        Private Shared __BuildControl__control13_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
        
        Private Shared __BuildControl__control14_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
        
        Private Shared __BuildControl__control16_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
        
        Private Shared __BuildControl__control17_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
        
        Private Shared __BuildControl__control19_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
        
        Private Shared __BuildControl__control21_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
        
        Private Shared __BuildControl__control22_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
        
        Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
        
        ''' <summary>
        ''' The document viewer comes from the reporting namespace rather than the web editors one,
        ''' but it is keyed the same way: by its own type and an empty SkinID.
        ''' </summary>
        Private Shared __BuildControl__control27_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
        
        Private Shared __BuildControl__control30_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
        
        Private Shared __BuildControl__control31_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
        
        Private Shared __BuildControl__control34_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
        
        Private Shared __BuildControl__control38_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
        
        Private Shared __BuildControl__control42_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
        
        Private Shared __BuildControl__control53_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
        
        Private Shared __BuildControl__control64_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
        
        Private Shared __BuildControl__control71_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
        
        Private Shared __BuildControl__control79_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
        
        Private Shared __BuildControl__control80_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
        
        Private Shared __BuildControl__control84_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
        
        Private Shared __BuildControl__control87_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
        
        Private Shared __BuildControl__control88_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
        
        Private Shared __BuildControl__control90_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
        
        Private Shared __BuildControl__control92_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
        
        Private Shared __BuildControl__control93_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
        
        ''' <summary>
        ''' This key and the next two reuse the ASPxMenu type and differ only in SkinID. A menu
        ''' declared with SkinID "MenuToolBar" gets the control96 skin instead of the default
        ''' control93 one; a menu with no SkinID keeps the default.
        ''' </summary>
        Private Shared __BuildControl__control96_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuToolBar")
        
        ''' <summary>
        ''' Named ASPxMenu skin selected with SkinID "MenuButtons"; its builder is
        ''' __BuildControl__control100.
        ''' </summary>
        Private Shared __BuildControl__control100_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuButtons")
        
        ''' <summary>
        ''' Named ASPxMenu skin selected with SkinID "MenuLinks"; its builder is
        ''' __BuildControl__control105.
        ''' </summary>
        Private Shared __BuildControl__control105_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "MenuLinks")
        
        Private Shared __BuildControl__control107_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
        
        Private Shared __BuildControl__control110_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
        
        Private Shared __BuildControl__control124_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
        
        Private Shared __BuildControl__control129_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
        
        Private Shared __BuildControl__control130_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
        
        Private Shared __BuildControl__control138_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
        
        Private Shared __BuildControl__control140_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
        
        Private Shared __BuildControl__control144_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
        
        Private Shared __BuildControl__control145_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
        
        Private Shared __BuildControl__control146_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
        
        Private Shared __BuildControl__control147_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
        
        Private Shared __BuildControl__control148_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
        
        Private Shared __BuildControl__control151_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
        
        Private Shared __BuildControl__control155_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
        
        Private Shared __BuildControl__control163_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
        
        Private Shared __BuildControl__control172_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
        
        Private Shared __BuildControl__control174_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
        
        Private Shared __BuildControl__control175_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
        
        Private Shared __BuildControl__control177_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
        
        Private Shared __BuildControl__control178_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
        
        Private Shared __BuildControl__control179_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
        
        Private Shared __BuildControl__control180_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
        
        Private Shared __BuildControl__control198_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
        
        Private Shared __BuildControl__control200_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
        
        Private Shared __BuildControl__control201_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
        
        Private Shared __BuildControl__control206_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
        
        Private Shared __BuildControl__control211_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
        
        Private Shared __BuildControl__control212_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
        
        ''' <summary>
        ''' Skin lookup uses the control's own type. The scheduler editor controls in the Controls
        ''' namespace therefore need keys of their own, and so do the four report controls below; no
        ''' key for another type reaches them.
        ''' </summary>
        Private Shared __BuildControl__control213_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
        
        Private Shared __BuildControl__control215_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
        
        Private Shared __BuildControl__control216_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
        
        Private Shared __BuildControl__control218_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
        
        Private Shared __BuildControl__control219_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
        
        Private Shared __BuildControl__control222_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
        
        Private Shared __BuildControl__control225_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
        
        Private Shared __BuildControl__control227_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
        
        Private Shared __BuildControl__control229_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")
        
        ''' <summary>
        ''' Builds the per-instance theme state: the style sheet list, and one ControlSkin per
        ''' static key, 71 in all. The dictionary's initial size matches that count. The
        ''' DebuggerNonUserCode attribute here and on every builder makes a debugger running with
        ''' Just My Code step over these members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Sizing the HybridDictionary for all 71 entries up front makes it start as a hash
            ' table, so it never switches over from its small-list form while the entries are
            ' added.
            Me.__skins = New System.Collections.Specialized.HybridDictionary(71)
            ' Nineteen sheets, one or two per control folder. They are linked in array order, so
            ' when two sheets define the same selector with equal specificity, the later one wins.
            ' ASP.NET adds these links through the page header, so a themed page needs a
            ' server-side head element.
            Me.__styleSheets = New String() {"~/App_Themes/Office2003Olive/Chart/styles.css", "~/App_Themes/Office2003Olive/Editors/sprite.css", "~/App_Themes/Office2003Olive/Editors/styles.css", "~/App_Themes/Office2003Olive/GridView/sprite.css", "~/App_Themes/Office2003Olive/GridView/styles.css", "~/App_Themes/Office2003Olive/HtmlEditor/sprite.css", "~/App_Themes/Office2003Olive/HtmlEditor/styles.css", "~/App_Themes/Office2003Olive/PivotGrid/sprite.css", "~/App_Themes/Office2003Olive/PivotGrid/styles.css", "~/App_Themes/Office2003Olive/Scheduler/sprite.css", "~/App_Themes/Office2003Olive/Scheduler/styles.css", "~/App_Themes/Office2003Olive/SpellChecker/styles.css", "~/App_Themes/Office2003Olive/TreeList/sprite.css", "~/App_Themes/Office2003Olive/TreeList/styles.css", "~/App_Themes/Office2003Olive/Web/HESprite.css", "~/App_Themes/Office2003Olive/Web/sprite.css", "~/App_Themes/Office2003Olive/Web/styles.css", "~/App_Themes/Office2003Olive/XtraReports/sprite.css", "~/App_Themes/Office2003Olive/XtraReports/styles.css"}
            ' Each registration names the control type twice: once inside the static key and once
            ' in the ControlSkin. The two must agree, because the builder casts the incoming
            ' control to that type, and a mismatch would fail with an InvalidCastException when
            ' the skin is applied.
            Me.__skins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control2))
            Me.__skins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control3))
            Me.__skins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control4))
            Me.__skins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control7))
            Me.__skins(__BuildControl__control9_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control9))
            Me.__skins(__BuildControl__control12_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control12))
            Me.__skins(__BuildControl__control13_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control13))
            Me.__skins(__BuildControl__control14_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control14))
            Me.__skins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control16))
            Me.__skins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control17))
            Me.__skins(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control19))
            Me.__skins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control21))
            Me.__skins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control22))
            Me.__skins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control23))
            Me.__skins(__BuildControl__control27_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control27))
            Me.__skins(__BuildControl__control30_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control30))
            Me.__skins(__BuildControl__control31_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control31))
            Me.__skins(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control34))
            Me.__skins(__BuildControl__control38_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control38))
            Me.__skins(__BuildControl__control42_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control42))
            Me.__skins(__BuildControl__control53_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control53))
            Me.__skins(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control64))
            Me.__skins(__BuildControl__control71_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control71))
            Me.__skins(__BuildControl__control79_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control79))
            Me.__skins(__BuildControl__control80_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control80))
            Me.__skins(__BuildControl__control84_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control84))
            Me.__skins(__BuildControl__control87_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control87))
            Me.__skins(__BuildControl__control88_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control88))
            Me.__skins(__BuildControl__control90_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control90))
            Me.__skins(__BuildControl__control92_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control92))
            ' These four ASPxMenu registrations use four distinct keys, so none overwrites
            ' another. The indexer assigns rather than adds, so registering a second skin under an
            ' existing key would silently replace the first.
            Me.__skins(__BuildControl__control93_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control93))
            Me.__skins(__BuildControl__control96_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control96))
            Me.__skins(__BuildControl__control100_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control100))
            Me.__skins(__BuildControl__control105_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control105))
            Me.__skins(__BuildControl__control107_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control107))
            Me.__skins(__BuildControl__control110_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control110))
            Me.__skins(__BuildControl__control124_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control124))
            Me.__skins(__BuildControl__control129_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control129))
            Me.__skins(__BuildControl__control130_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control130))
            Me.__skins(__BuildControl__control138_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control138))
            Me.__skins(__BuildControl__control140_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control140))
            Me.__skins(__BuildControl__control144_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control144))
            Me.__skins(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control145))
            Me.__skins(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control146))
            Me.__skins(__BuildControl__control147_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control147))
            Me.__skins(__BuildControl__control148_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control148))
            Me.__skins(__BuildControl__control151_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control151))
            Me.__skins(__BuildControl__control155_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control155))
            Me.__skins(__BuildControl__control163_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control163))
            Me.__skins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control172))
            Me.__skins(__BuildControl__control174_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control174))
            Me.__skins(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control175))
            Me.__skins(__BuildControl__control177_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control177))
            Me.__skins(__BuildControl__control178_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control178))
            Me.__skins(__BuildControl__control179_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control179))
            Me.__skins(__BuildControl__control180_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control180))
            Me.__skins(__BuildControl__control198_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control198))
            Me.__skins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control200))
            Me.__skins(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control201))
            Me.__skins(__BuildControl__control206_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control206))
            Me.__skins(__BuildControl__control211_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control211))
            Me.__skins(__BuildControl__control212_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control212))
            Me.__skins(__BuildControl__control213_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control213))
            Me.__skins(__BuildControl__control215_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control215))
            Me.__skins(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control216))
            Me.__skins(__BuildControl__control218_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control218))
            Me.__skins(__BuildControl__control219_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control219))
            Me.__skins(__BuildControl__control222_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control222))
            Me.__skins(__BuildControl__control225_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control225))
            Me.__skins(__BuildControl__control227_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control227))
            Me.__skins(__BuildControl__control229_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control229))
            If (Not (Office2003Olive.__initialized) = true) Then
                Office2003Olive.__initialized = true
            End If
        End Sub
        
        ''' <summary>
        ''' Theme folder reported to the base class. It names the same directory that every style
        ''' sheet, image and CSS path in this class starts with.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/Office2003Olive/"
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the dictionary itself, not a copy, so the base class sees exactly the 71 skins
        ''' registered in the constructor.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return Me.__skins
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the array built in the constructor; the base class emits one linked style sheet
        ''' for each entry, in the same order.
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return Me.__styleSheets
            End Get
        End Property
        
        ''' <summary>
        ''' Default ASPxButton skin. Like every top-level builder, it receives the control typed as
        ''' Control, casts it to the registered type, assigns theme values in place and returns the
        ''' same instance. The {0} in both paths is left unformatted so one pattern serves every
        ''' control folder. CssPostfix is the suffix that this theme's CSS class names carry, as in
        ''' dxWeb_hlTail_Office2003Olive further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxButtonEdit skin: the same three assignments as the button skin (styles path,
        ''' class suffix, sprite path) and nothing else.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the calendar skin. It points the calendar's loading-panel image at the shared
        ''' Web/Loading.gif. Helpers like this one take a nested object and return nothing, so their
        ''' effect exists only on the object the caller passes in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the calendar skin: gives the footer style a Spacing of 12 pixels, built as a
        ''' Unit with an explicit Pixel type rather than parsed from a string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Default ASPxCalendar skin. After the three common CSS settings, it hands the calendar's
        ''' LoadingPanelImage and FooterStyle objects to the two helpers above. Splitting nested
        ''' settings into per-object helpers is the pattern the rest of the class follows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control5(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control6(__ctrl.FooterStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the callback panel skin: sets its loading-panel image to the shared
        ''' Web/Loading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxCallbackPanel skin. It sets the styles path and class suffix but no sprite
        ''' path, then delegates the loading image to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control7(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control8(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the captcha challenge image. FromArgb with three components yields a fully
        ''' opaque color, here red 226, green 232, blue 201 for the background. Each component goes
        ''' through Byte before Integer, so every literal must lie in 0–255; a constant outside that
        ''' range does not compile. The border color 117,141,94 recurs for the HTML editor view
        ''' area, the page control content border and the report viewer loading text, so a palette
        ''' change must touch all four places.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
            ' BorderWidth on the captcha image properties takes a plain integer, unlike the Unit
            ' values used for widths elsewhere in this class.
            __ctrl.BorderWidth = 1
            __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(201,Byte),Integer))
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(141,Byte),Integer), CType(CType(94,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Helper for the captcha loading image. Unlike most controls, which use Web/Loading.gif,
        ''' the captcha takes the image from the Editors folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxCaptcha skin. It applies the common CSS trio, then styles the challenge
        ''' image and the loading image through the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control9(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Me.__BuildControl__control10(__ctrl.ChallengeImage)
            Me.__BuildControl__control11(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxCheckBox skin: styles path, sprite path and class suffix only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control12(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxCheckBoxList skin: the same three values as the single check box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control13(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the cloud control's disabled style. All three components are 170, which gives
        ''' a neutral gray; the title index skin sets the identical color through
        ''' __BuildControl__control197.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Default ASPxCloudControl skin. It sets the styles path and suffix (no sprite path) and
        ''' three colors, then the disabled style. MaxColor 72,87,58 and MinColor 181,196,143 are
        ''' the two ends the control is given; each component of MaxColor is lower than the matching
        ''' one in MinColor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control14(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(125,Byte),Integer), CType(CType(169,Byte),Integer), CType(CType(83,Byte),Integer))
            __ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(87,Byte),Integer), CType(CType(58,Byte),Integer))
            __ctrl.MinColor = System.Drawing.Color.FromArgb(CType(CType(181,Byte),Integer), CType(CType(196,Byte),Integer), CType(CType(143,Byte),Integer))
            Me.__BuildControl__control15(__ctrl.DisabledStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxColorEdit skin: the common CSS trio with no nested settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the combo box: loading-panel image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxComboBox skin: the common CSS trio, then the loading image through the
        ''' helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control18(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the data view: loading-panel image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxDataView skin. Besides the CSS trio, it zeroes PagerPanelSpacing with an
        ''' explicit 0-pixel Unit. The image gallery skin sets the same zero spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            ' A 0-pixel Unit is set explicitly here rather than left unset, so this skin's value
            ' replaces whatever spacing the control had before the skin ran.
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control20(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxDateEdit skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control21(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxDateNavigator skin from the scheduler namespace: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control22(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the dock panel: loading-panel image inside the panel's image collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the dock panel's Images object, which has the popup-control image type. The
        ''' sprite path is set here on the image collection instead of on the control, and the
        ''' loading image is passed on to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control25(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the dock panel's Styles object, which has the popup-control style type; the
        ''' styles path and class suffix live here rather than on the control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Default ASPxDockPanel skin. It sets nothing CSS-related on the control itself; all paths
        ''' go through the Images and Styles helpers. It also turns hot tracking off, as the popup
        ''' control skin does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
            __ctrl.EnableHotTrack = false
            Me.__BuildControl__control24(__ctrl.Images)
            Me.__BuildControl__control26(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the document viewer's splitter styles: fixes the toolbar pane height at 30
        ''' pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
            __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the document viewer: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxDocumentViewer skin. It applies the CSS trio, then the splitter pane height
        ''' and the loading image through the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control27(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control28(__ctrl.StylesSplitter)
            Me.__BuildControl__control29(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxDropDownEdit skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control30(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the file manager's Styles object: the styles path and class suffix are set
        ''' here because the file manager skin sets none on the control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the file manager's Images object. It sets the sprite path and reaches two
        ''' nested image properties directly through dotted access instead of separate helpers: the
        ''' general loading image and the tvNodeLoading.gif used while a folder node loads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.LoadingPanel.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
            __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2003Olive/Web/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxFileManager skin: it only dispatches to the styles and images helpers above,
        ''' in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control31(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
            Me.__BuildControl__control32(__ctrl.Styles)
            Me.__BuildControl__control33(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the filter control: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the filter control's Images object: sprite path plus the loading image from
        ''' the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control36(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the filter control's Styles object: styles path and class suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Default ASPxFilterControl skin: like the file manager, all CSS settings go through its
        ''' Images and Styles objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control34(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
            Me.__BuildControl__control35(__ctrl.Images)
            Me.__BuildControl__control37(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Innermost helper of the form layout chain: group box captions get the color 96,128,88
        ''' and bold text. Font.Bold is set on the existing font object rather than by replacing the
        ''' font.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(88,Byte),Integer))
            __ctrl.Font.Bold = true
        End Sub
        
        ''' <summary>
        ''' Middle link of the form layout chain: it forwards the group box's Caption style to the
        ''' helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
            Me.__BuildControl__control41(__ctrl.Caption)
        End Sub
        
        ''' <summary>
        ''' Outer link of the form layout chain: Styles passes LayoutGroupBox to the helper above.
        ''' The three one-line helpers mirror the nesting Styles.LayoutGroupBox.Caption.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
            Me.__BuildControl__control40(__ctrl.LayoutGroupBox)
        End Sub
        
        ''' <summary>
        ''' Default ASPxFormLayout skin. It sets the suffix and styles path, with no sprite path,
        ''' then walks the style chain down to the group box caption.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control38(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Me.__BuildControl__control39(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the grid lookup's embedded grid: main loading image from the GridView folder
        ''' rather than the shared Web one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/GridView/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's embedded grid: the loading image shown on the status bar,
        ''' gvLoadingOnStatusBar.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/GridView/gvLoadingOnStatusBar.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's GridViewImages: sprite path, then the two loading images
        ''' above. This matches what __BuildControl__control54 does for a standalone grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control44(__ctrl.LoadingPanel)
            Me.__BuildControl__control45(__ctrl.LoadingPanelOnStatusBar)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's filter control loading image, which comes from the Editors
        ''' folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's filter-control images: it only forwards LoadingPanel to the
        ''' helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            Me.__BuildControl__control47(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's header style: 5 pixels between the header text and the
        ''' sorting glyph.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's loading panel style: 10 pixels between the loading image
        ''' and its text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's GridViewStyles: header spacing and loading panel spacing
        ''' through the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            Me.__BuildControl__control49(__ctrl.Header)
            Me.__BuildControl__control50(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the progress bar used as an in-grid editor: 25 pixels high, the same height
        ''' the standalone progress bar skin uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid lookup's editor styles: it only forwards ProgressBar to the helper
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            Me.__BuildControl__control52(__ctrl.ProgressBar)
        End Sub
        
        ''' <summary>
        ''' Default ASPxGridLookup skin. It applies the CSS trio to the lookup itself, then
        ''' configures its embedded grid through four helpers: images, filter-control images, styles
        ''' and editor styles. The values match the ASPxGridView skin, so a change to one usually
        ''' belongs in both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control42(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control43(__ctrl.GridViewImages)
            Me.__BuildControl__control46(__ctrl.GridViewImagesFilterControl)
            Me.__BuildControl__control48(__ctrl.GridViewStyles)
            Me.__BuildControl__control51(__ctrl.GridViewStylesEditors)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the standalone grid: main loading image from the GridView folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/GridView/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the standalone grid: status-bar loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/GridView/gvLoadingOnStatusBar.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's Images object: sprite path plus both loading images. The grid skin
        ''' has no sprite path on the control itself, so this is the only place it is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control55(__ctrl.LoadingPanel)
            Me.__BuildControl__control56(__ctrl.LoadingPanelOnStatusBar)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's filter-control loading image, taken from the Editors folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Editors/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's filter-control images: it forwards LoadingPanel to the helper
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            Me.__BuildControl__control58(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's header style: 5-pixel gap before the sorting glyph.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
            __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's loading panel style: 10-pixel gap between image and text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's Styles object: header spacing first, then loading panel spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            Me.__BuildControl__control60(__ctrl.Header)
            Me.__BuildControl__control61(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's in-cell progress bar: 25 pixels high.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the grid's editor styles: it forwards ProgressBar to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            Me.__BuildControl__control63(__ctrl.ProgressBar)
        End Sub
        
        ''' <summary>
        ''' Default ASPxGridView skin. It sets only the styles path and suffix on the control; the
        ''' sprite path and every image and spacing value go through four helpers whose calls mirror
        ''' the grid lookup skin one for one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control53(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control54(__ctrl.Images)
            Me.__BuildControl__control57(__ctrl.ImagesFilterControl)
            Me.__BuildControl__control59(__ctrl.Styles)
            Me.__BuildControl__control62(__ctrl.StylesEditors)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the headline date style: spacing set to an explicit 0 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the headline content style: 18-pixel line height.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(18, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the headline left panel paddings: only the top is set, to 2 pixels; the other
        ''' sides keep whatever value they had.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the headline left panel: 21-pixel spacing, then the paddings helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control68(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Helper for the headline tail image sprite. The class name ends with the theme suffix, so
        ''' it must stay in step with CssPostfix and the sprite sheet if the theme is renamed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_hlTail_Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the headline tail image: it forwards SpriteProperties to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
            Me.__BuildControl__control70(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' Default ASPxHeadline skin. After the CSS trio it styles four parts in turn (date,
        ''' content, left panel, tail image). The news control repeats the same four settings for
        ''' its items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control65(__ctrl.DateStyle)
            Me.__BuildControl__control66(__ctrl.ContentStyle)
            Me.__BuildControl__control67(__ctrl.LeftPanelStyle)
            Me.__BuildControl__control69(__ctrl.TailImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the HTML editor view area: border color 117,141,94. Only the color is set
        ''' here; border style and width are left as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
            __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(141,Byte),Integer), CType(CType(94,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's Styles object: suffix and styles path, then the view area
        ''' border.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Me.__BuildControl__control73(__ctrl.ViewArea)
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's main loading image, taken from the HtmlEditor folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/HtmlEditor/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's Images object: sprite path plus the loading image above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control75(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's built-in file manager: general loading image from the Web
        ''' folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's built-in file manager: the loading image shown while a
        ''' folder node loads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the HTML editor's file-manager images: both loading images, through the two
        ''' helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
            Me.__BuildControl__control77(__ctrl.LoadingPanel)
            Me.__BuildControl__control78(__ctrl.FolderContainerNodeLoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Default ASPxHtmlEditor skin. Nothing is set on the control itself; styles, images and
        ''' the embedded file manager's images are configured through three helpers, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control71(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            Me.__BuildControl__control72(__ctrl.Styles)
            Me.__BuildControl__control74(__ctrl.Images)
            Me.__BuildControl__control76(__ctrl.ImagesFileManager)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxHyperLink skin: styles path and suffix only, with no sprite path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control79(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the image gallery: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the image gallery's Images object: sprite path plus the loading image above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control82(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the image gallery's Styles object: suffix and styles path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Default ASPxImageGallery skin. It zeroes PagerPanelSpacing as the data view skin does,
        ''' then hands images and styles to the helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control80(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control81(__ctrl.Images)
            Me.__BuildControl__control83(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the image slider's Images object: sprite path only, with no loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Helper for the image slider's Styles object: suffix and styles path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Default ASPxImageSlider skin: it only dispatches to the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control84(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control85(__ctrl.Images)
            Me.__BuildControl__control86(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxLabel skin: styles path and suffix only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control87(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the list box: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxListBox skin: the CSS trio, then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control88(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control89(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the loading panel control: its Image property gets the shared
        ''' Web/Loading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxLoadingPanel skin. The panel's own image is reached through Image, not
        ''' through the LoadingPanelImage property the other controls use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control90(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control91(__ctrl.Image)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxMemo skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control92(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the default menu's sub-menu offset: X, FirstItemX and LastItemX all become 2,
        ''' while the Y offsets keep their prior values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Helper for the default menu: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxMenu skin, used when a menu has no SkinID. It sets the CSS trio, shows
        ''' pop-out images and sets the item/sub-menu border mode, then applies the sub-menu offset
        ''' and the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control93(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            ' DefaultBoolean has a Default member besides True and False, so assigning True
            ' explicitly makes pop-out images show regardless of the control's own default.
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            ' Assigns the member of BorderBetweenItemAndSubMenuMode whose underlying value is 1.
            ' The member name is not written out here, so check the enum before editing this
            ' number.
            __ctrl.BorderBetweenItemAndSubMenu = CType(1,DevExpress.Web.ASPxMenu.BorderBetweenItemAndSubMenuMode)
            Me.__BuildControl__control94(__ctrl.ItemSubMenuOffset)
            Me.__BuildControl__control95(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the MenuToolBar skin: the sub-menu gutter width becomes 0 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
            __ctrl.GutterWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the MenuToolBar root sub-menu offset: X, Y and both first-item values become
        ''' -1, pulling root sub-menus one pixel against the default placement direction; LastItemX
        ''' is left alone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub
        
        ''' <summary>
        ''' Helper for the MenuToolBar skin: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Named ASPxMenu skin for SkinID "MenuToolBar". Besides the CSS trio and pop-out images,
        ''' it stretches the menu to 100 percent width with ItemAutoWidth off, and draws separators
        ''' only between root items at 100 percent height. It then applies the gutter, root offset
        ''' and loading image helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control96(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            ' Percentage units here and on Width below are relative to the containing element, so
            ' the toolbar fills whatever holds it; a value of 100 Pixel would mean something quite
            ' different.
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            ' With ItemAutoWidth off and the menu at 100 percent width, item widths are not sized
            ' automatically.
            __ctrl.ItemAutoWidth = false
            Me.__BuildControl__control97(__ctrl.SubMenuStyle)
            Me.__BuildControl__control98(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control99(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the MenuButtons border: width set to 0 pixels. Color and style are untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the MenuButtons root sub-menu offset: X, FirstItemX and LastItemX become -1;
        ''' the Y values are left as they were, unlike the toolbar variant, which also moves Y.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub
        
        ''' <summary>
        ''' Helper for the MenuButtons sub-menu items: Wrap is set to DefaultBoolean.False, so
        ''' sub-menu item text is kept from wrapping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.[False]
        End Sub
        
        ''' <summary>
        ''' Helper for the MenuButtons skin: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Named ASPxMenu skin for SkinID "MenuButtons". It keeps root-only separators but at
        ''' 0-pixel height, spaces items 5 pixels apart, adds two CSS classes and removes the
        ''' border, then applies the offset, sub-menu item and loading image helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control100(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            __ctrl.CssPostfix = "Office2003Olive"
            ' Two space-separated class names: a plain one and one with the theme suffix. As a
            ' page Theme, this replaces any CssClass the menu declares in markup rather than
            ' adding to it.
            __ctrl.CssClass = "menuButtons menuButtons_Office2003Olive"
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control101(__ctrl.Border)
            Me.__BuildControl__control102(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control103(__ctrl.SubMenuItemStyle)
            Me.__BuildControl__control104(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the MenuLinks skin: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Named ASPxMenu skin for SkinID "MenuLinks". It is the CSS trio, pop-out images and a
        ''' single suffixed CssClass, with no offsets, spacing or separators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control105(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_Office2003Olive"
            Me.__BuildControl__control106(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the nav bar loading panel style: 6 pixels between image and text, as the page
        ''' control also uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the nav bar: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxNavBar skin: the CSS trio, then the loading panel spacing and the loading
        ''' image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control107(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control108(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control109(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the news control's item date style: explicit 0-pixel spacing, as in the
        ''' headline skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the news control's item content style: 18-pixel line height.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(18, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the news item left panel paddings: top 2 pixels only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the news item left panel: 21-pixel spacing, then the paddings helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control114(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Helper for the news item tail image sprite class. It carries the same class name as the
        ''' headline skin, so both controls draw the tail from one sprite rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_hlTail_Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the news item tail image: it forwards SpriteProperties to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
            Me.__BuildControl__control117(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' Helper for the news control's item settings: only the tail image is touched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            Me.__BuildControl__control116(__ctrl.TailImage)
        End Sub
        
        ''' <summary>
        ''' Helper for the news pager's "all" button: Text is set to an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Helper for the news pager's first-page button: Text set to an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Helper for the news pager's last-page button: Text set to an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Helper for the news pager's next-page button: Text set to an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Helper for the news pager's previous-page button: Text set to an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Helper for the news control's pager. The current page number is formatted with "{0}"
        ''' alone, so page 4 shows as "4" with no surrounding words. All five navigation buttons
        ''' then get empty Text through the helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control119(__ctrl.AllButton)
            Me.__BuildControl__control120(__ctrl.FirstPageButton)
            Me.__BuildControl__control121(__ctrl.LastPageButton)
            Me.__BuildControl__control122(__ctrl.NextPageButton)
            Me.__BuildControl__control123(__ctrl.PrevPageButton)
        End Sub
        
        ''' <summary>
        ''' Default ASPxNewsControl skin. It applies the CSS trio and a 2-pixel item spacing, then
        ''' five helpers for date, content, left panel, item tail image and pager. The first four
        ''' repeat the headline skin's values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control110(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control111(__ctrl.ItemDateStyle)
            Me.__BuildControl__control112(__ctrl.ItemContentStyle)
            Me.__BuildControl__control113(__ctrl.ItemLeftPanelStyle)
            Me.__BuildControl__control115(__ctrl.ItemSettings)
            Me.__BuildControl__control118(__ctrl.PagerSettings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the page control content border: color 117,141,94, Solid style and a 1-pixel
        ''' width. All three are set, because a border with only a color may not render.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(141,Byte),Integer), CType(CType(94,Byte),Integer))
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the page control content style: it forwards Border to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            Me.__BuildControl__control126(__ctrl.Border)
        End Sub
        
        ''' <summary>
        ''' Helper for the page control loading panel style: 6-pixel gap between image and text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the page control: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxPageControl skin: the CSS trio, then the content border, loading panel
        ''' spacing and loading image, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control124(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control125(__ctrl.ContentStyle)
            Me.__BuildControl__control127(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control128(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxPager skin. The current page number is formatted with "{0}" alone, as in the
        ''' news pager, but the button texts are left untouched here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control129(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the pivot grid customization form: its background image comes from the
        ''' PivotGrid folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/PivotGrid/pgCustomizationFormBackground.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid: main loading image from the PivotGrid folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/PivotGrid/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid: loading image for tree view nodes, also from the PivotGrid
        ''' folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/PivotGrid/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid's Images object: sprite path, then the three images above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control132(__ctrl.CustomizationFieldsBackground)
            Me.__BuildControl__control133(__ctrl.LoadingPanel)
            Me.__BuildControl__control134(__ctrl.TreeViewNodeLoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid customization header paddings: right 6 pixels and left 12
        ''' pixels; top and bottom are not set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid customization header style: it forwards Paddings to the helper
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPopupWindowStyle)
            Me.__BuildControl__control137(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Helper for the pivot grid's Styles object: styles path and suffix, then the
        ''' customization header paddings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control136(__ctrl.CustomizationFieldsHeaderStyle)
        End Sub
        
        ''' <summary>
        ''' Default ASPxPivotGrid skin. Nothing is set on the control itself; images and styles each
        ''' go through their own helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control130(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
            Me.__BuildControl__control131(__ctrl.Images)
            Me.__BuildControl__control135(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the popup control: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxPopupControl skin: the CSS trio, hot tracking off, then the loading image.
        ''' The dock panel skin disables hot tracking the same way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control138(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.EnableHotTrack = false
            Me.__BuildControl__control139(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the popup menu's item sub-menu offset: X, FirstItemX and LastItemX become 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Helper for the popup menu's root sub-menu offset: the same three values of 2. Unlike the
        ''' default ASPxMenu skin, the popup menu sets both offsets.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Helper for the popup menu: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxPopupMenu skin: the CSS trio, pop-out images shown, both sub-menu offsets
        ''' and the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control140(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
            Me.__BuildControl__control141(__ctrl.ItemSubMenuOffset)
            Me.__BuildControl__control142(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control143(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxProgressBar skin. Its 25-pixel height matches the in-grid progress bar
        ''' height set by the grid and grid lookup helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control144(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxRadioButton skin: sprite path, suffix and styles path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control145(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxRadioButtonList skin: the same three values as the radio button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control146(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxRatingControl skin. It uses no CSS paths; it points the control at one image
        ''' map and gives the item size as plain integers, 19 wide and 17 high. A replacement image
        ''' and these two numbers therefore belong together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control147(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            __ctrl.ImageMapUrl = "~/App_Themes/Office2003Olive/Web/rcMapImage.png"
            __ctrl.ItemWidth = 19
            __ctrl.ItemHeight = 17
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the ribbon's Images object: sprite path only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Helper for the ribbon's Styles object: styles path and suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Default ASPxRibbon skin: it only dispatches to the images and styles helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control148(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
            Me.__BuildControl__control149(__ctrl.Images)
            Me.__BuildControl__control150(__ctrl.Styles)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the round panel content paddings. Padding first gives every side 2 pixels,
        ''' and the next two lines give top and bottom their own 10 pixels, leaving left and right
        ''' at the general 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the round panel header paddings. The general padding is 0; left and right
        ''' then get 2 pixels and bottom gets 7, so only the top stays at the general 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the round panel header style: it forwards Paddings to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
            Me.__BuildControl__control154(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Default ASPxRoundPanel skin. After the CSS trio, the group box caption offset is a
        ''' negative 25 pixels on the Y axis; content and header paddings follow through the helpers
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control151(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-25, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control152(__ctrl.ContentPaddings)
            Me.__BuildControl__control153(__ctrl.HeaderStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the scheduler resource navigator: 3 pixels between buttons.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler view navigator: the same 3-pixel button spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
            __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler popup form content: only the bottom padding is set, to 10
        ''' pixels, reached through the style's Paddings object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
            __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler popup form styles: it forwards Content to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
            Me.__BuildControl__control160(__ctrl.Content)
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler's Styles object: styles path, suffix and the selection color
        ''' 171,185,132, then both navigators and the popup form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(185,Byte),Integer), CType(CType(132,Byte),Integer))
            Me.__BuildControl__control157(__ctrl.ResourceNavigator)
            Me.__BuildControl__control158(__ctrl.ViewNavigator)
            Me.__BuildControl__control159(__ctrl.PopupForm)
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler: main loading image from the Scheduler folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Scheduler/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the scheduler's Images object: sprite path plus the loading image above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control162(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Default ASPxScheduler skin. Styles are applied before images, and nothing is set on the
        ''' control itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control155(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
            Me.__BuildControl__control156(__ctrl.Styles)
            Me.__BuildControl__control161(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Factory for the first site map level entry: a new LevelProperties with 5 pixels between
        ''' nodes. Unlike the other helpers, it creates the object and returns it rather than
        ''' changing one passed in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control165() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl.NodeSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the site map bullet sprite: the class name carries the theme suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_smBullet_Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the site map level image: it forwards SpriteProperties to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control168(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' Factory for the second site map level entry. Its bullet style is the NodeBulletStyle
        ''' member with underlying value 1, given by number rather than by name, and its image uses
        ''' the bullet sprite class above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control166() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
            __ctrl.BulletStyle = CType(1,DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle)
            Me.__BuildControl__control167(__ctrl.Image)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Fills the site map's level collection with exactly two entries, in order: the 5-pixel
        ''' node spacing entry first, then the bullet entry. The caller clears the collection
        ''' beforehand, so repeated application still leaves two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
            Dim __item As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control165
            __ctrl.Add(__item)
            Dim __item2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control166
            __ctrl.Add(__item2)
        End Sub
        
        ''' <summary>
        ''' Helper for the site map control's own paddings: top 5, right 2, bottom 1, left 2 pixels,
        ''' with every side set explicitly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the site map column separator paddings: right 1 pixel and left an explicit 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the site map column separator style: it forwards Paddings to the helper
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
            Me.__BuildControl__control171(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Default ASPxSiteMapControl skin: the CSS trio, then the level collection, the control
        ''' paddings and the column separator paddings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control163(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2003Olive"
            ' Clearing first makes the result independent of any levels declared in markup or
            ' added earlier; without it, the two themed levels would be appended after existing
            ' ones and end up at different positions.
            __ctrl.LevelProperties.Clear
            Me.__BuildControl__control164(__ctrl.LevelProperties)
            Me.__BuildControl__control169(__ctrl.Paddings)
            Me.__BuildControl__control170(__ctrl.ColumnSeparatorStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the spell checker: loading image from the SpellChecker folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/SpellChecker/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxSpellChecker skin: the CSS trio, then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control172(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control173(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxSpinEdit skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control174(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the splitter's Images object: sprite path only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Default ASPxSplitter skin. The suffix and styles path go on the control, while the
        ''' sprite path goes on its Images object through the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control175(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Me.__BuildControl__control176(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxTabControl skin: the common CSS trio only, with none of the border or
        ''' loading settings the page control skin adds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control177(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxTextBox skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control178(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxTimeEdit skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control179(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the title index filter box: it sets the caption and the horizontal position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
            ' The caption carries two &nbsp; entities to keep a gap between the label and the box.
            ' If the caption is ever HTML-encoded, they show up as literal text.
            __ctrl.Caption = "Filter:&nbsp;&nbsp;"
            ' Assigns the FilterBoxPosition member whose underlying value is 0, given by number
            ' rather than by name.
            __ctrl.HorizontalPosition = CType(0,DevExpress.Web.ASPxTitleIndex.FilterBoxPosition)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index panel items. The font family array holds only "Tahoma", so no
        ''' fallback family is listed; the size is 11 points, wrapped from a Unit into a FontUnit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
            __ctrl.Font.Names = New String() {"Tahoma"}
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Point))
        End Sub
        
        ''' <summary>
        ''' Helper for the title index panel separator: 1 pixel high, filled with background color
        ''' 164,178,109.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(164,Byte),Integer), CType(CType(178,Byte),Integer), CType(CType(109,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Helper for the title index back-to-top sprite: the class name carries the theme suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_tiBackToTop_Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the title index back-to-top image: it forwards SpriteProperties to the helper
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control185(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the back-to-top style: 5 pixels between the image and its text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index column paddings: the left padding is an explicit 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index column style: it forwards Paddings to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
            Me.__BuildControl__control189(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index item paddings: left 8 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index item style: it forwards Paddings to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
            Me.__BuildControl__control191(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index group content paddings: top 8 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index group content: 8 pixels between items, then the top padding
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control193(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Factory for the first title index column. It returns a new TitleIndexColumn with no
        ''' properties set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control195() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
            Dim __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Factory for the second title index column, identical to the first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control196() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
            Dim __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the two default columns in order. Neither carries settings of its own, so only the
        ''' count of two comes from this theme.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumnCollection)
            Dim __item As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = Me.__BuildControl__control195
            __ctrl.Add(__item)
            Dim __item2 As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = Me.__BuildControl__control196
            __ctrl.Add(__item2)
        End Sub
        
        ''' <summary>
        ''' Helper for the title index disabled style: the same neutral gray, 170 on each component,
        ''' used by the cloud control skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Default ASPxTitleIndex skin. Beyond the CSS trio, it sets an image folder that also
        ''' keeps a {0} placeholder, 34 pixels of filter box spacing and 35 of group spacing. It
        ''' then applies ten helpers covering the filter box, index panel, back-to-top, loading
        ''' image, column, item, group content, columns and disabled style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control180(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
            __ctrl.ImageFolder = "~/App_Themes/Office2003Olive/{0}/"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(34, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(35, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control181(__ctrl.FilterBox)
            Me.__BuildControl__control182(__ctrl.IndexPanelItemStyle)
            Me.__BuildControl__control183(__ctrl.IndexPanelSeparatorStyle)
            Me.__BuildControl__control184(__ctrl.BackToTopImage)
            Me.__BuildControl__control186(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control187(__ctrl.BackToTopStyle)
            Me.__BuildControl__control188(__ctrl.ColumnStyle)
            Me.__BuildControl__control190(__ctrl.ItemStyle)
            Me.__BuildControl__control192(__ctrl.GroupContentStyle)
            ' The columns are cleared just before the two themed ones are added, so the control
            ' ends up with exactly two columns however many it had before the skin ran.
            __ctrl.Columns.Clear
            Me.__BuildControl__control194(__ctrl.Columns)
            Me.__BuildControl__control197(__ctrl.DisabledStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the token box: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ASPxTokenBox skin: the CSS trio, then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control198(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control199(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxTrackBar skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the tree list's Styles object: styles path and suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
        End Sub
        
        ''' <summary>
        ''' Helper for the tree list: main loading image from the TreeList folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/TreeList/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the tree list's Images object: sprite path plus the loading image above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control204(__ctrl.LoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Helper for the tree list settings: SuppressOuterGridLines is turned on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
            __ctrl.SuppressOuterGridLines = true
        End Sub
        
        ''' <summary>
        ''' Default ASPxTreeList skin. Styles, images and settings are each applied through a
        ''' helper, and nothing is set on the control directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control201(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
            Me.__BuildControl__control202(__ctrl.Styles)
            Me.__BuildControl__control203(__ctrl.Images)
            Me.__BuildControl__control205(__ctrl.Settings)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the tree view's Styles object: suffix and styles path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Helper for the tree view: general loading image from the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the tree view: the image shown while a single node loads, tvNodeLoading.gif
        ''' from the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/tvNodeLoading.gif"
        End Sub
        
        ''' <summary>
        ''' Helper for the tree view's Images object: sprite path, then the general and per-node
        ''' loading images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control209(__ctrl.LoadingPanel)
            Me.__BuildControl__control210(__ctrl.NodeLoadingPanel)
        End Sub
        
        ''' <summary>
        ''' Default ASPxTreeView skin: styles first, then images, both through helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control206(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
            Me.__BuildControl__control207(__ctrl.Styles)
            Me.__BuildControl__control208(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxUploadControl skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control211(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ASPxValidationSummary skin: styles path and suffix, with no sprite path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control212(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the scheduler MonthEdit control: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default MonthEdit skin: the CSS trio, then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control213(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control214(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default RecurrenceTypeEdit skin: the common CSS trio only, with no loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control215(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the report document map's Images object, which has the tree view image type;
        ''' only the sprite path is set, and no loading images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Default ReportDocumentMap skin: styles path and suffix on the control, sprite path on
        ''' its images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control216(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control217(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Default ReportParametersPanel skin: the common CSS trio only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control218(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the report toolbar's Styles object: suffix and styles path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
        End Sub
        
        ''' <summary>
        ''' Helper for the report toolbar's Images object: sprite path only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
        End Sub
        
        ''' <summary>
        ''' Default ReportToolbar skin: it only dispatches to the two helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control219(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
            Me.__BuildControl__control220(__ctrl.Styles)
            Me.__BuildControl__control221(__ctrl.Images)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the report viewer's loading panel: the text color is 117,141,94, the same
        ''' value used for several borders in this theme.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(117,Byte),Integer), CType(CType(141,Byte),Integer), CType(CType(94,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Helper for the report viewer: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default ReportViewer skin: the CSS trio, then the loading panel text color and the
        ''' loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control222(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control223(__ctrl.LoadingPanelStyle)
            Me.__BuildControl__control224(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the chart: loading image from the Chart folder, the only skin that uses it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control226(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Chart/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default WebChartControl skin: styles path and suffix, no sprite path, then the loading
        ''' image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control225(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            Me.__BuildControl__control226(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the scheduler WeekDaysEdit control: loading image from the shared Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default WeekDaysEdit skin: the CSS trio, then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control227(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control228(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Helper for the scheduler WeekOfMonthEdit control: loading image from the shared Web
        ''' folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2003Olive/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Default WeekOfMonthEdit skin: the CSS trio, then the loading image; it is the last of
        ''' the 71 registered builders.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control229(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            __ctrl.CssFilePath = "~/App_Themes/Office2003Olive/{0}/styles.css"
            __ctrl.CssPostfix = "Office2003Olive"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Olive/{0}/sprite.css"
            Me.__BuildControl__control230(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
    End Class
End Namespace

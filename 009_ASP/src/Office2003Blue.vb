' Applies one theme's skin settings to a wide set of DevExpress web controls and names the style
' sheets the theme links into each page. The constructor fills a per-instance dictionary that maps
' a skin key to a ControlSkin wrapping one private build function; each key is made from a control
' type and a skin ID. ASP.NET reads the dictionary through ControlSkins and calls the matching
' delegate for each control whose type and SkinID fit. Each build function casts the control,
' writes CSS paths, a class postfix and layout values, passes nested style and image objects to
' small helper subs, and returns the same control.
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI

Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxCallbackPanel
Imports DevExpress.Web.ASPxDataView
Imports DevExpress.Web.ASPxDocking
Imports DevExpress.XtraReports.Web.DocumentViewer
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxGridLookup
Imports DevExpress.Web.ASPxHeadline
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.ASPxImageGallery
Imports DevExpress.Web.ASPxImageSlider
Imports DevExpress.Web.ASPxLoadingPanel
Imports DevExpress.Web.ASPxMenu
Imports DevExpress.Web.ASPxNavBar
Imports DevExpress.Web.ASPxNewsControl
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxPopupControl
Imports DevExpress.Web.ASPxRibbon
Imports DevExpress.Web.ASPxRoundPanel
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.Web.ASPxSiteMapControl
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxTitleIndex
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxTreeView
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.XtraReports.Web
Imports DevExpress.Utils
Imports DevExpress.XtraCharts.Web

Namespace ASP
''' <summary>
''' Theme class that ASP.NET creates for pages using this theme. Its only instance state is the skin
''' table and the style sheet list. Both are set in the constructor and read back through the three
''' overridden properties. The build functions change the controls they receive and never change the
''' theme itself.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>  _
Public Class Office2003Blue
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Skin table. Each key comes from CreateSkinKey, and each value is a ControlSkin holding the
    ''' control type and its build delegate. Adding a skin takes three matching pieces: a shared key
    ''' field, a build function, and the constructor line that stores the second under the first.
    ''' </summary>
    Dim __controlSkins As Collections.Specialized.HybridDictionary
    ''' <summary>
    ''' Style sheet list for this instance. It holds app-relative paths beginning with ~/, which
    ''' ASP.NET resolves against the application root when it links them into a page.
    ''' </summary>
    Dim __linkedStyleSheets() As String
    ''' <summary>
    ''' Shared by all instances in the AppDomain. It is false until the first constructor run, then
    ''' set to true, and this class never sets it back.
    ''' </summary>
    Shared __initialized As Boolean
    ''' <summary>
    ''' Shared key for the default ASPxButton skin. Each key field pairs one control type with one
    ''' skin ID, and the empty string marks the skin for controls of that type whose SkinID is
    ''' empty. Matching is on the exact runtime type, so a class derived from ASPxButton does not
    ''' pick up this entry. Because the fields are shared, each key is computed once, when the type
    ''' is first used, and every instance stores the same key objects.
    ''' </summary>
    Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton),"")
    Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit),"")
    Shared __BuildControl__control4_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar),"")
    Shared __BuildControl__control7_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel),"")
    Shared __BuildControl__control9_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha),"")
    Shared __BuildControl__control12_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox),"")
    Shared __BuildControl__control13_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList),"")
    Shared __BuildControl__control14_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl),"")
    Shared __BuildControl__control16_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit),"")
    Shared __BuildControl__control17_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox),"")
    Shared __BuildControl__control19_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView),"")
    Shared __BuildControl__control21_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit),"")
    Shared __BuildControl__control22_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator),"")
    Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel),"")
    Shared __BuildControl__control27_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer),"")
    Shared __BuildControl__control30_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit),"")
    Shared __BuildControl__control31_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager),"")
    Shared __BuildControl__control34_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl),"")
    Shared __BuildControl__control38_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout),"")
    Shared __BuildControl__control42_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup),"")
    Shared __BuildControl__control53_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView),"")
    Shared __BuildControl__control64_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline),"")
    Shared __BuildControl__control71_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor),"")
    Shared __BuildControl__control79_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink),"")
    Shared __BuildControl__control80_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery),"")
    Shared __BuildControl__control84_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider),"")
    Shared __BuildControl__control87_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel),"")
    Shared __BuildControl__control88_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox),"")
    Shared __BuildControl__control90_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel),"")
    Shared __BuildControl__control92_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo),"")
    Shared __BuildControl__control93_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu),"")
    ''' <summary>
    ''' This key and the next two reuse the ASPxMenu type with the skin IDs MenuToolBar, MenuButtons
    ''' and MenuLinks. They are distinct from the default menu key above, so all four menu entries
    ''' coexist in the table. A control gets exactly one skin, so a menu with SkinID MenuButtons
    ''' never also receives the default menu settings.
    ''' </summary>
    Shared __BuildControl__control96_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu),"MenuToolBar")
    Shared __BuildControl__control101_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu),"MenuButtons")
    Shared __BuildControl__control106_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu),"MenuLinks")
    Shared __BuildControl__control108_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar),"")
    Shared __BuildControl__control111_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl),"")
    Shared __BuildControl__control125_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl),"")
    Shared __BuildControl__control130_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager),"")
    Shared __BuildControl__control131_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid),"")
    Shared __BuildControl__control139_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl),"")
    Shared __BuildControl__control141_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu),"")
    Shared __BuildControl__control145_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar),"")
    Shared __BuildControl__control146_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton),"")
    Shared __BuildControl__control147_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList),"")
    Shared __BuildControl__control148_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl),"")
    Shared __BuildControl__control149_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon),"")
    Shared __BuildControl__control152_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel),"")
    Shared __BuildControl__control156_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler),"")
    Shared __BuildControl__control164_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl),"")
    Shared __BuildControl__control173_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker),"")
    Shared __BuildControl__control175_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit),"")
    Shared __BuildControl__control176_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter),"")
    Shared __BuildControl__control178_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl),"")
    Shared __BuildControl__control179_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox),"")
    Shared __BuildControl__control180_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit),"")
    Shared __BuildControl__control181_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex),"")
    Shared __BuildControl__control199_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox),"")
    Shared __BuildControl__control201_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar),"")
    Shared __BuildControl__control202_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList),"")
    Shared __BuildControl__control207_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView),"")
    Shared __BuildControl__control212_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl),"")
    Shared __BuildControl__control213_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary),"")
    ''' <summary>
    ''' Scheduler form editors such as MonthEdit come from the ASPxScheduler.Controls namespace and
    ''' get their own default keys here. A type with no key in this table gets no settings from this
    ''' class at all.
    ''' </summary>
    Shared __BuildControl__control214_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit),"")
    Shared __BuildControl__control216_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit),"")
    Shared __BuildControl__control217_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap),"")
    Shared __BuildControl__control219_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel),"")
    Shared __BuildControl__control220_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar),"")
    Shared __BuildControl__control223_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer),"")
    Shared __BuildControl__control226_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl),"")
    Shared __BuildControl__control228_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit),"")
    Shared __BuildControl__control230_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit),"")
    
    ''' <summary>
    ''' Fills the instance state in a fixed order: base constructor, empty skin table, style sheet
    ''' array, then one dictionary entry per shared key. AddressOf Me binds each delegate to this
    ''' instance, so a build function later runs on the theme object that stored it. No build
    ''' function runs during construction; each runs only when ASP.NET applies a skin to a matching
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' The initial size of 71 equals the number of entries stored just below, one per shared
        ' key field. It is only a sizing hint: storing more entries still works, and the
        ' dictionary simply grows.
        Me.__controlSkins = New Collections.Specialized.HybridDictionary(71)
        ' New String(18) declares an upper bound of 18, which in VB means 19 slots, and the
        ' initializer supplies exactly 19 paths. Adding or removing a path means changing the
        ' bound too, or the array literal will not compile. Pages link the sheets in this array
        ' order, so where two sheets give one selector equal specificity, the later sheet wins.
        ' For example, a rule in Web/styles.css would override the same rule in
        ' Editors/styles.css.
        Me.__linkedStyleSheets = New String(18) {"~/App_Themes/Office2003Blue/Chart/styles.css", "~/App_Themes/Office2003Blue/Editors/sprite.css", "~/App_Themes/Office2003Blue/Editors/styles.css", "~/App_Themes/Office2003Blue/GridView/sprite.css", "~/App_Themes/Office2003Blue/GridView/styles.css", "~/App_Themes/Office2003Blue/HtmlEditor/sprite.css", "~/App_Themes/Office2003Blue/HtmlEditor/styles.css", "~/App_Themes/Office2003Blue/PivotGrid/sprite.css", "~/App_Themes/Office2003Blue/PivotGrid/styles.css", "~/App_Themes/Office2003Blue/Scheduler/sprite.css", "~/App_Themes/Office2003Blue/Scheduler/styles.css", "~/App_Themes/Office2003Blue/SpellChecker/styles.css", "~/App_Themes/Office2003Blue/TreeList/sprite.css", "~/App_Themes/Office2003Blue/TreeList/styles.css", "~/App_Themes/Office2003Blue/Web/HESprite.css", "~/App_Themes/Office2003Blue/Web/sprite.css", "~/App_Themes/Office2003Blue/Web/styles.css", "~/App_Themes/Office2003Blue/XtraReports/sprite.css", "~/App_Themes/Office2003Blue/XtraReports/styles.css"}
        ' Item assignment adds the key or overwrites an existing one, so a duplicated key would
        ' silently keep only the last entry. On each line, the key's type, the type given to
        ' ControlSkin and the type the build function casts to are the same. If the key's type and
        ' the cast type ever differed, the cast would throw InvalidCastException when the skin was
        ' applied.
        Me.__controlSkins.Item(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control2))
        Me.__controlSkins.Item(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control3))
        Me.__controlSkins.Item(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control4))
        Me.__controlSkins.Item(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control7))
        Me.__controlSkins.Item(__BuildControl__control9_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control9))
        Me.__controlSkins.Item(__BuildControl__control12_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control12))
        Me.__controlSkins.Item(__BuildControl__control13_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control13))
        Me.__controlSkins.Item(__BuildControl__control14_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control14))
        Me.__controlSkins.Item(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control16))
        Me.__controlSkins.Item(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control17))
        Me.__controlSkins.Item(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control19))
        Me.__controlSkins.Item(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control21))
        Me.__controlSkins.Item(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control22))
        Me.__controlSkins.Item(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control23))
        Me.__controlSkins.Item(__BuildControl__control27_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control27))
        Me.__controlSkins.Item(__BuildControl__control30_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control30))
        Me.__controlSkins.Item(__BuildControl__control31_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control31))
        Me.__controlSkins.Item(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control34))
        Me.__controlSkins.Item(__BuildControl__control38_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control38))
        Me.__controlSkins.Item(__BuildControl__control42_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control42))
        Me.__controlSkins.Item(__BuildControl__control53_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control53))
        Me.__controlSkins.Item(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control64))
        Me.__controlSkins.Item(__BuildControl__control71_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control71))
        Me.__controlSkins.Item(__BuildControl__control79_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control79))
        Me.__controlSkins.Item(__BuildControl__control80_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control80))
        Me.__controlSkins.Item(__BuildControl__control84_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control84))
        Me.__controlSkins.Item(__BuildControl__control87_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control87))
        Me.__controlSkins.Item(__BuildControl__control88_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control88))
        Me.__controlSkins.Item(__BuildControl__control90_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control90))
        Me.__controlSkins.Item(__BuildControl__control92_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control92))
        Me.__controlSkins.Item(__BuildControl__control93_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control93))
        ' From here, three more ASPxMenu skins are stored under keys that differ only in skin ID.
        ' A menu with SkinID MenuToolBar is therefore handed to the toolbar build function alone.
        Me.__controlSkins.Item(__BuildControl__control96_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control96))
        Me.__controlSkins.Item(__BuildControl__control101_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control101))
        Me.__controlSkins.Item(__BuildControl__control106_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control106))
        Me.__controlSkins.Item(__BuildControl__control108_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control108))
        Me.__controlSkins.Item(__BuildControl__control111_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control111))
        Me.__controlSkins.Item(__BuildControl__control125_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control125))
        Me.__controlSkins.Item(__BuildControl__control130_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control130))
        Me.__controlSkins.Item(__BuildControl__control131_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control131))
        Me.__controlSkins.Item(__BuildControl__control139_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control139))
        Me.__controlSkins.Item(__BuildControl__control141_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control141))
        Me.__controlSkins.Item(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control145))
        Me.__controlSkins.Item(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control146))
        Me.__controlSkins.Item(__BuildControl__control147_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control147))
        Me.__controlSkins.Item(__BuildControl__control148_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control148))
        Me.__controlSkins.Item(__BuildControl__control149_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control149))
        Me.__controlSkins.Item(__BuildControl__control152_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control152))
        Me.__controlSkins.Item(__BuildControl__control156_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control156))
        Me.__controlSkins.Item(__BuildControl__control164_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control164))
        Me.__controlSkins.Item(__BuildControl__control173_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control173))
        Me.__controlSkins.Item(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control175))
        Me.__controlSkins.Item(__BuildControl__control176_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control176))
        Me.__controlSkins.Item(__BuildControl__control178_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control178))
        Me.__controlSkins.Item(__BuildControl__control179_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control179))
        Me.__controlSkins.Item(__BuildControl__control180_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control180))
        Me.__controlSkins.Item(__BuildControl__control181_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control181))
        Me.__controlSkins.Item(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control199))
        Me.__controlSkins.Item(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control201))
        Me.__controlSkins.Item(__BuildControl__control202_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control202))
        Me.__controlSkins.Item(__BuildControl__control207_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control207))
        Me.__controlSkins.Item(__BuildControl__control212_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control212))
        Me.__controlSkins.Item(__BuildControl__control213_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control213))
        Me.__controlSkins.Item(__BuildControl__control214_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control214))
        Me.__controlSkins.Item(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control216))
        Me.__controlSkins.Item(__BuildControl__control217_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control217))
        Me.__controlSkins.Item(__BuildControl__control219_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control219))
        Me.__controlSkins.Item(__BuildControl__control220_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control220))
        Me.__controlSkins.Item(__BuildControl__control223_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control223))
        Me.__controlSkins.Item(__BuildControl__control226_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control226))
        Me.__controlSkins.Item(__BuildControl__control228_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control228))
        Me.__controlSkins.Item(__BuildControl__control230_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control230))
        ' Check-then-set on a shared flag, with no lock. Two instances built at the same moment
        ' can both see false, but both then write true, so the end state is the same either way.
        If Not Office2003Blue.__initialized Then
            Office2003Blue.__initialized = true
        End If
    End Sub
    
    ''' <summary>
    ''' Tells the base class which app-relative folder holds this theme; the trailing slash is part
    ''' of the value. Every path string in this class writes out the same folder prefix in full
    ''' rather than building on this value. Moving the theme folder therefore means changing this
    ''' value and every path string together.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return "~/App_Themes/Office2003Blue/"
        End Get
    End Property
    
    ''' <summary>
    ''' ASP.NET builds a key from a control's type and SkinID and looks it up here. On a miss, the
    ''' control keeps its own settings. The field itself is returned, so anything that changes this
    ''' dictionary changes the skins of this instance.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As Collections.IDictionary
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.__controlSkins
        End Get
    End Property
    
    ''' <summary>
    ''' ASP.NET reads this when it adds the theme's style sheets to the page head. The field's own
    ''' array is returned on every call.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property
    
    ''' <summary>
    ''' Default ASPxButton skin. The {0} in each path is left for the control to fill, and nothing
    ''' here formats it. CssPostfix gives the suffix the control adds to its CSS class names so they
    ''' match rules in the linked sheets. Every build function that sets it uses Office2003Blue, so
    ''' all these controls share one class family. Like every attributed member here, the debugger
    ''' steps over it by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' CType throws InvalidCastException for any other type. The dictionary pairs this function
        ' only with the ASPxButton key, and that pairing is what keeps the cast valid.
        Dim p As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        ' ControlSkinDelegate must return a Control. Every registered build function returns the
        ' same instance it was handed, now carrying the skin values.
        Return p
    End Function
    
    ''' <summary>
    ''' Button-edit skin with the same three settings as the button skin, assigned in a different
    ''' order. The three properties are independent, so the order makes no difference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Sets the calendar's loading image to the animated picture in the theme's Web folder. Many
    ''' subs below set the same URL, each for one control, so editing this one affects the calendar
    ''' only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Footer spacing of 12 pixels for the calendar. Unit(12, Pixel) renders as 12px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Calendar skin. The three theme paths go on the control, then its loading image and footer
    ''' style go through helpers. The helpers return nothing; they write into the objects read from
    ''' LoadingPanelImage and FooterStyle.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control5(p.LoadingPanelImage)
        Me.__BuildControl__control6(p.FooterStyle)
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the callback panel, the shared Web/Loading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Callback panel skin: CSS path, postfix and loading image only. Unlike the editors, it sets
    ''' no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control7(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control8(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Challenge image colors for the captcha. Each Color.FromArgb(r, g, b) call takes three
    ''' channels from 0 to 255 and returns an opaque color. The inner CType to Byte turns any
    ''' literal outside that range into a compile-time overflow rather than a run-time error.
    ''' Example: FromArgb(0, 45, 150) means red 0, green 45, blue 150. The same value is used for
    ''' the cloud control's MaxColor, the HTML editor view area border and the page control content
    ''' border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' BorderWidth takes a plain integer here, not the Unit that most sizes in this class use.
        __ctrl.BorderWidth = 1
        __ctrl.ForegroundColor = System.Drawing.Color.Black
        __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(221,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(254,Byte),Integer))
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(45,Byte),Integer), CType(CType(150,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' The captcha's loading image comes from the Editors folder, not the Web folder that most
    ''' controls here use.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Captcha skin: theme paths on the control, then challenge image colors and the loading image
    ''' through helpers. The two helpers touch different objects, so their call order does not
    ''' matter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control9(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Me.__BuildControl__control10(p.ChallengeImage)
        Me.__BuildControl__control11(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Check box skin: theme paths and postfix only, with no nested settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control12(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Check box list skin, with the same three settings as the single check box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control13(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Disabled text color for the cloud control. Equal red, green and blue values of 170 give a
    ''' neutral gray. The title index skin sets the identical value through its own separate helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Cloud control skin. It sets the CSS path and postfix but no sprite path. It also sets three
    ''' colors, MinColor (123, 164, 224), MaxColor (0, 45, 150) and the begin/end text color (98,
    ''' 157, 182), then the disabled style through a helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control14(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(157,Byte),Integer), CType(CType(182,Byte),Integer))
        p.MaxColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(45,Byte),Integer), CType(CType(150,Byte),Integer))
        p.MinColor = System.Drawing.Color.FromArgb(CType(CType(123,Byte),Integer), CType(CType(164,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.__BuildControl__control15(p.DisabledStyle)
        Return p
    End Function
    
    ''' <summary>
    ''' Color edit skin: plain theme paths, with no loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Combo box loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Combo box skin: theme paths, then its loading image through the helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control18(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Data view loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Data view skin. PagerPanelSpacing is set to an explicit 0 px, which is a real value.
    ''' Unit.Empty, used for the toolbar menu below, means no value at all and leaves the control's
    ''' own default in place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control20(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Date edit skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Date navigator skin. Its type comes from the scheduler namespace, yet it carries the same
    ''' three theme settings as the plain editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the dock panel, reached through the panel's Images object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Dock panel images. The sprite path is set on this images object rather than on the control,
    ''' and the nested loading image gets the Web loading picture.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control25(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Dock panel styles: CSS path and postfix, set on the styles object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Dock panel skin. Its theme paths arrive only through the Images and Styles helpers. The only
    ''' setting made directly on the control is turning hot tracking off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
        p.EnableHotTrack = false
        Me.__BuildControl__control24(p.Images)
        Me.__BuildControl__control26(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Document viewer splitter: the toolbar pane is fixed at 30 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(30,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Document viewer loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Document viewer skin: theme paths on the control, then the splitter styles and loading image
    ''' through helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control28(p.StylesSplitter)
        Me.__BuildControl__control29(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Drop-down edit skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' File manager styles: CSS path and postfix live on the styles object, not on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' File manager images. It sets the sprite path and two loading pictures straight on nested
    ''' properties, with no extra helper. The general Loading.gif goes to LoadingPanel and
    ''' tvNodeLoading.gif to FolderContainerNodeLoadingPanel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2003Blue/Web/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' File manager skin. All theme settings go through Styles and Images, and nothing is set on
    ''' the control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control32(p.Styles)
        Me.__BuildControl__control33(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the filter control, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Filter control images: sprite path, then the loading image through the helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control36(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Filter control styles: CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Filter control skin. Like the file manager, it is themed only through its Images and Styles
    ''' objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control35(p.Images)
        Me.__BuildControl__control37(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Caption of form layout group boxes: color (106, 140, 203) and bold text. Bold is set on the
    ''' style's own Font object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(106,Byte),Integer), CType(CType(140,Byte),Integer), CType(CType(203,Byte),Integer))
        __ctrl.Font.Bold = true
    End Sub
    
    ''' <summary>
    ''' Middle link of the chain: passes the group box style's Caption on to the caption helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        Me.__BuildControl__control41(__ctrl.Caption)
    End Sub
    
    ''' <summary>
    ''' First link of the chain: passes LayoutGroupBox from the form layout styles on to the next
    ''' helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        Me.__BuildControl__control40(__ctrl.LayoutGroupBox)
    End Sub
    
    ''' <summary>
    ''' Form layout skin. The three helper subs run as a chain (Styles, then LayoutGroupBox, then
    ''' Caption), so among nested styles only the group box caption changes. No sprite path is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control38(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Me.__BuildControl__control39(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Main loading image of the grid inside the lookup, taken from the GridView folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/GridView/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Status-bar loading image of the lookup grid, a separate picture from the main one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    
    ''' <summary>
    ''' Images of the lookup's grid: sprite path, main loading image and status-bar loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control44(__ctrl.LoadingPanel)
        Me.__BuildControl__control45(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    
    ''' <summary>
    ''' Loading image for the filter control of the lookup grid, taken from the Editors folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Filter control images of the lookup grid. Only the loading image is set, with no sprite
    ''' path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control47(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Header style of the lookup grid: SortingImageSpacing of 5 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Loading panel style of the lookup grid: ImageSpacing of 10 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Grid styles of the lookup: the header and loading panel styles, each through its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control49(__ctrl.Header)
        Me.__BuildControl__control50(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Progress bar style inside the lookup grid's editors: 25 px high, the same height the
    ''' standalone progress bar skin uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Editor styles of the lookup grid. Only the progress bar style is touched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control52(__ctrl.ProgressBar)
    End Sub
    
    ''' <summary>
    ''' Grid lookup skin. The lookup holds its own grid settings (GridViewImages,
    ''' GridViewImagesFilterControl, GridViewStyles and GridViewStylesEditors). These receive the
    ''' same values the grid view skin gives a standalone grid, but through separate helper copies.
    ''' Changing only the grid view skin leaves lookups as they were.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control42(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control43(p.GridViewImages)
        Me.__BuildControl__control46(p.GridViewImagesFilterControl)
        Me.__BuildControl__control48(p.GridViewStyles)
        Me.__BuildControl__control51(p.GridViewStylesEditors)
        Return p
    End Function
    
    ''' <summary>
    ''' Main loading image for the standalone grid view, the same file the lookup grid uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/GridView/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Status-bar loading image for the standalone grid view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    
    ''' <summary>
    ''' Grid view images: sprite path and both loading images. This is the only place a sprite path
    ''' reaches the grid view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control55(__ctrl.LoadingPanel)
        Me.__BuildControl__control56(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    
    ''' <summary>
    ''' Filter control loading image for the grid view, from the Editors folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Grid view filter control images; only the loading image is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control58(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Grid view header: SortingImageSpacing of 5 px, matching the lookup grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Grid view loading panel style: ImageSpacing of 10 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Grid view styles: header and loading panel through the two helpers above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control60(__ctrl.Header)
        Me.__BuildControl__control61(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Progress bar style inside grid view editors, 25 px high.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Grid view editor styles; only the progress bar style is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control63(__ctrl.ProgressBar)
    End Sub
    
    ''' <summary>
    ''' Grid view skin. CSS path and postfix go on the control, but the sprite path only through
    ''' Images. The nested settings match the lookup's grid value for value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control54(p.Images)
        Me.__BuildControl__control57(p.ImagesFilterControl)
        Me.__BuildControl__control59(p.Styles)
        Me.__BuildControl__control62(p.StylesEditors)
        Return p
    End Function
    
    ''' <summary>
    ''' Headline date style with spacing 0 px, an explicit zero rather than an unset value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Headline content line height of 18 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(18,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Top padding of 2 px for the headline's left panel. The other sides are left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Headline left panel: spacing of 21 px, then the paddings through a helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(21,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control68(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Sprite CSS class for the headline tail image. The _Office2003Blue suffix is written out in
    ''' the string, not taken from CssPostfix, so renaming the postfix means editing this class name
    ''' as well.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_hlTail_Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Passes the tail image's sprite properties to the class-name helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        Me.__BuildControl__control70(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Headline skin: theme paths, then date, content, left panel and tail image settings, each
    ''' through its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control65(p.DateStyle)
        Me.__BuildControl__control66(p.ContentStyle)
        Me.__BuildControl__control67(p.LeftPanelStyle)
        Me.__BuildControl__control69(p.TailImage)
        Return p
    End Function
    
    ''' <summary>
    ''' HTML editor view area border color (0, 45, 150), set on the style's nested Border object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(45,Byte),Integer), CType(CType(150,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' HTML editor styles. CSS path and postfix go on the styles object, followed by the view area
    ''' border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Me.__BuildControl__control73(__ctrl.ViewArea)
    End Sub
    
    ''' <summary>
    ''' HTML editor loading image, from its own HtmlEditor folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/HtmlEditor/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' HTML editor images: sprite path and its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control75(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Loading image for the file manager built into the HTML editor, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Node loading image for the HTML editor's file manager folder tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' HTML editor file manager images: the general and folder-node loading images. No sprite path
    ''' is set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        Me.__BuildControl__control77(__ctrl.LoadingPanel)
        Me.__BuildControl__control78(__ctrl.FolderContainerNodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' HTML editor skin. It is the only control here given a fixed width, 689 px. Theme paths reach
    ''' it through Styles and Images, not through the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        p.Width = New System.Web.UI.WebControls.Unit(689,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control72(p.Styles)
        Me.__BuildControl__control74(p.Images)
        Me.__BuildControl__control76(p.ImagesFileManager)
        Return p
    End Function
    
    ''' <summary>
    ''' Hyperlink skin: CSS path and postfix only, with no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control79(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Image gallery loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Image gallery images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control82(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Image gallery styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Image gallery skin. It sets an explicit 0 px pager panel spacing, as the data view does,
    ''' then its images and styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control80(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        p.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control81(p.Images)
        Me.__BuildControl__control83(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Image slider images: sprite path only, with no loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Image slider styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Image slider skin, themed entirely through Images and Styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        Me.__BuildControl__control85(p.Images)
        Me.__BuildControl__control86(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Label skin: CSS path and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' List box loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' List box skin: theme paths, then its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control89(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Image for the standalone loading panel control, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Loading panel skin. Here the picture is the control's Image property, not a
    ''' LoadingPanelImage as on other controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control91(p.Image)
        Return p
    End Function
    
    ''' <summary>
    ''' Memo skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control92(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Submenu offset for the default menu: X, FirstItemX and LastItemX are all 2. The Y fields are
    ''' not set here, so they keep the control's defaults.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
    ''' <summary>
    ''' Default menu loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Default ASPxMenu skin, used when SkinID is empty. After the theme paths, it forces pop-out
    ''' images on, sets the item-to-submenu border mode and applies the submenu offset above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        ' DefaultBoolean has True, False and Default. Choosing True switches pop-out images on
        ' explicitly instead of leaving the choice to the control's default.
        p.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        ' Border mode set to HideAll for the default menu only. The three named menu skins leave
        ' this setting alone.
        p.BorderBetweenItemAndSubMenu = DevExpress.Web.ASPxMenu.BorderBetweenItemAndSubMenuMode.HideAll
        Me.__BuildControl__control94(p.ItemSubMenuOffset)
        Me.__BuildControl__control95(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Submenu gutter width of 0 px for the toolbar menu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
        __ctrl.GutterWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Root submenu offset for the toolbar menu: X, Y, FirstItemX and FirstItemY are all -1.
    ''' LastItemX is not set here, unlike in the default menu's offset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = -1
        __ctrl.X = -1
        __ctrl.FirstItemY = -1
        __ctrl.Y = -1
    End Sub
    
    ''' <summary>
    ''' Unit.Empty clears DropDownButtonSpacing to no value, which differs from an explicit 0 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.DropDownButtonSpacing = System.Web.UI.WebControls.Unit.Empty
    End Sub
    
    ''' <summary>
    ''' Toolbar menu loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxMenu controls with SkinID MenuToolBar. It stretches across the container with
    ''' 100% width, does not size items automatically, draws full-height separators between root
    ''' items only, and applies the submenu, offset, item style and loading image helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        ' Unit(100, Percentage) renders as 100%, so separators span the full item height.
        p.SeparatorHeight = New System.Web.UI.WebControls.Unit(100,System.Web.UI.WebControls.UnitType.Percentage)
        p.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        p.Width = New System.Web.UI.WebControls.Unit(100,System.Web.UI.WebControls.UnitType.Percentage)
        ' With ItemAutoWidth off, the items do not share the 100% width automatically.
        p.ItemAutoWidth = false
        Me.__BuildControl__control97(p.SubMenuStyle)
        Me.__BuildControl__control98(p.RootItemSubMenuOffset)
        Me.__BuildControl__control99(p.ItemStyle)
        Me.__BuildControl__control100(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' MenuButtons skin: border width of 0 px, set on the menu's Border wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Root submenu offset for the MenuButtons skin: X, FirstItemX and LastItemX are -1. Y is left
    ''' unset, unlike in the toolbar skin, which also sets Y to -1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.X = -1
        __ctrl.LastItemX = -1
        __ctrl.FirstItemX = -1
    End Sub
    
    ''' <summary>
    ''' Submenu items of the MenuButtons skin do not wrap their text. DefaultBoolean.False forces
    ''' this rather than deferring to the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
    End Sub
    
    ''' <summary>
    ''' MenuButtons loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxMenu controls with SkinID MenuButtons. It sets 5 px item spacing, root-only
    ''' separators at 0 px height, a zero border, and a CssClass made of two space-separated class
    ''' names. The class menuButtons_Office2003Blue writes the postfix out by hand.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        p.ItemSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        p.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        p.CssPostfix = "Office2003Blue"
        ' Two classes in one string. A page style can target the plain menuButtons name or the
        ' postfixed one, and both end up on the control.
        p.CssClass = "menuButtons menuButtons_Office2003Blue"
        p.SeparatorHeight = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control102(p.Border)
        Me.__BuildControl__control103(p.RootItemSubMenuOffset)
        Me.__BuildControl__control104(p.SubMenuItemStyle)
        Me.__BuildControl__control105(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' MenuLinks loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxMenu controls with SkinID MenuLinks. Beyond the theme paths and pop-out images,
    ''' it adds only a CssClass whose suffix is written out by hand, like the button skin's.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssClass = "menuLinks_Office2003Blue"
        Me.__BuildControl__control107(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Navigation bar loading panel style: ImageSpacing of 6 px, the same value the page control
    ''' uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Navigation bar loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Navigation bar skin: theme paths, then its loading panel style and image through helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control109(p.LoadingPanelStyle)
        Me.__BuildControl__control110(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' News item date spacing of 0 px. This is the headline skin's value, set again through its own
    ''' helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' News item content line height of 18 px, matching the headline skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(18,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Top padding of 2 px for the news item left panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' News item left panel: spacing of 21 px plus the padding above, the same values as the
    ''' headline left panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(21,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control115(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Sprite class for the news item tail image. It is the same hand-written class name the
    ''' headline uses, so the two must be renamed together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_hlTail_Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Passes the news tail image's sprite properties to the class-name helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        Me.__BuildControl__control118(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' News item settings; only the tail image is changed here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        Me.__BuildControl__control117(__ctrl.TailImage)
    End Sub
    
    ''' <summary>
    ''' Text of the pager's All button: a single opening bracket.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Text = "["
    End Sub
    
    ''' <summary>
    ''' Text of the first-page button: an opening bracket.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Text = "["
    End Sub
    
    ''' <summary>
    ''' Text of the last-page button: a closing bracket.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Text = "]"
    End Sub
    
    ''' <summary>
    ''' Text of the next-page button: a closing bracket.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Text = "]"
    End Sub
    
    ''' <summary>
    ''' Text of the previous-page button: an opening bracket. Opening brackets sit on the All, first
    ''' and previous buttons, closing ones on the next and last buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Text = "["
    End Sub
    
    ''' <summary>
    ''' News control pager: a bare page number format, then the five button texts through one helper
    ''' each.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        ' The page number replaces {0} with nothing around it, so page 7 shows as 7.
        __ctrl.CurrentPageNumberFormat = "{0}"
        Me.__BuildControl__control120(__ctrl.AllButton)
        Me.__BuildControl__control121(__ctrl.FirstPageButton)
        Me.__BuildControl__control122(__ctrl.LastPageButton)
        Me.__BuildControl__control123(__ctrl.NextPageButton)
        Me.__BuildControl__control124(__ctrl.PrevPageButton)
    End Sub
    
    ''' <summary>
    ''' News control skin: theme paths, 2 px item spacing, then the item date, content, left panel,
    ''' item settings and pager settings through helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.ItemSpacing = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control112(p.ItemDateStyle)
        Me.__BuildControl__control113(p.ItemContentStyle)
        Me.__BuildControl__control114(p.ItemLeftPanelStyle)
        Me.__BuildControl__control116(p.ItemSettings)
        Me.__BuildControl__control119(p.PagerSettings)
        Return p
    End Function
    
    ''' <summary>
    ''' Page control content border: color (0, 45, 150), solid, 1 px. All three values are set, so
    ''' the border does not rely on defaults for any of them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(45,Byte),Integer), CType(CType(150,Byte),Integer))
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the content style's Border object to the border helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control127(__ctrl.Border)
    End Sub
    
    ''' <summary>
    ''' Page control loading panel style: ImageSpacing of 6 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Page control loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Page control skin: theme paths, then the content border, loading panel style and loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control125(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control126(p.ContentStyle)
        Me.__BuildControl__control128(p.LoadingPanelStyle)
        Me.__BuildControl__control129(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Standalone pager skin with the same bare {0} page number format as the news control pager;
    ''' page 3 is shown as 3. Unlike that pager, it sets no button texts.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        p.CurrentPageNumberFormat = "{0}"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Background image for the pivot grid customization fields, taken from the PivotGrid folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/PivotGrid/pgCustomizationFormBackground.gif"
    End Sub
    
    ''' <summary>
    ''' Pivot grid loading image, from the PivotGrid folder rather than the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/PivotGrid/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Loading image for pivot grid tree view nodes, also from the PivotGrid folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/PivotGrid/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Pivot grid images: the sprite path plus three separate image settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control133(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control134(__ctrl.LoadingPanel)
        Me.__BuildControl__control135(__ctrl.TreeViewNodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Pivot grid popup padding: right 6 px, left 12 px. Top and bottom are left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(6,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the popup window style's paddings to the padding helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPopupWindowStyle)
        Me.__BuildControl__control138(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Pivot grid styles: CSS path and postfix, then the customization fields header style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control137(__ctrl.CustomizationFieldsHeaderStyle)
    End Sub
    
    ''' <summary>
    ''' Pivot grid skin, themed entirely through Images and Styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control131(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        Me.__BuildControl__control132(p.Images)
        Me.__BuildControl__control136(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Popup control loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Popup control skin: theme paths, hot tracking off as for the dock panel, and the loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control139(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.EnableHotTrack = false
        Me.__BuildControl__control140(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Popup menu item submenu offset: X, FirstItemX and LastItemX are 2, the same values as the
    ''' default menu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
    ''' <summary>
    ''' Popup menu root item submenu offset, with the same three values of 2 set through a second,
    ''' separate helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
    ''' <summary>
    ''' Popup menu loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Popup menu skin: theme paths, forced pop-out images, both submenu offsets and the loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control141(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        p.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        Me.__BuildControl__control142(p.ItemSubMenuOffset)
        Me.__BuildControl__control143(p.RootItemSubMenuOffset)
        Me.__BuildControl__control144(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Progress bar skin with a 25 px height, matching the progress bars inside grid editors. CSS
    ''' path and postfix are set, but no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control145(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        p.Height = New System.Web.UI.WebControls.Unit(25,System.Web.UI.WebControls.UnitType.Pixel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Radio button skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control146(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Radio button list skin, with the same three settings as the radio button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control147(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Rating control skin. It is the only skin here that sets no CSS path or postfix. It points
    ''' ImageMapUrl at a PNG in the Web folder and sets ItemWidth to 19 and ItemHeight to 17 as
    ''' plain integers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control148(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        p.ImageMapUrl = "~/App_Themes/Office2003Blue/Web/rcMapImage.png"
        p.ItemWidth = 19
        p.ItemHeight = 17
        Return p
    End Function
    
    ''' <summary>
    ''' Ribbon images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Ribbon styles: CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Ribbon skin, themed only through Images and Styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control149(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
        Me.__BuildControl__control150(p.Images)
        Me.__BuildControl__control151(p.Styles)
        Return p
    End Function
    
    ''' <summary>
    ''' Round panel content paddings. Padding gives a shared 2 px, then top and bottom get their own
    ''' 10 px, so only the left and right sides rely on the shared value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Round panel header paddings. The shared value is 0 px, and left 2, right 2 and bottom 7 are
    ''' set on their own, so only the top side relies on the shared 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(7,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the round panel header style's paddings to the padding helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        Me.__BuildControl__control155(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Round panel skin: theme paths, a group box caption offset, content paddings and header
    ''' paddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control152(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        ' A negative vertical offset of 25 px. Unit accepts negative pixel values.
        p.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-25,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control153(p.ContentPaddings)
        Me.__BuildControl__control154(p.HeaderStyle)
        Return p
    End Function
    
    ''' <summary>
    ''' Scheduler resource navigator: ButtonSpacing of 3 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Scheduler view navigator: ButtonSpacing of 3 px, the same as the resource navigator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Bottom padding of 10 px for scheduler popup form content, set directly on the nested
    ''' Paddings object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        __ctrl.Paddings.PaddingBottom = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Scheduler popup form styles; only the content style is changed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxScheduler.PopupFormStyles)
        Me.__BuildControl__control161(__ctrl.Content)
    End Sub
    
    ''' <summary>
    ''' Scheduler styles: CSS path, postfix and a selection color (113, 158, 220), then the two
    ''' navigators and the popup form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(113,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(220,Byte),Integer))
        Me.__BuildControl__control158(__ctrl.ResourceNavigator)
        Me.__BuildControl__control159(__ctrl.ViewNavigator)
        Me.__BuildControl__control160(__ctrl.PopupForm)
    End Sub
    
    ''' <summary>
    ''' Scheduler loading image, from the Scheduler folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Scheduler/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Scheduler images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control163(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Scheduler skin, themed entirely through its Styles and Images objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control156(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
        Me.__BuildControl__control157(p.Styles)
        Me.__BuildControl__control162(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Builds a new level entry with node spacing of 5 px. This entry is added first to the site
    ''' map's level list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim o As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        o.NodeSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        Return o
    End Function
    
    ''' <summary>
    ''' Sprite class for the site map bullet image. It carries a hand-written suffix like the other
    ''' sprite class names here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_smBullet_Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Passes a level's image sprite properties to the bullet class helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control169(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Builds the second level entry: bullet style None, plus a sprite class on its image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim o As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        o.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
        Me.__BuildControl__control168(o.Image)
        Return o
    End Function
    
    ''' <summary>
    ''' Fills the level collection in call order. The 5 px spacing entry lands at index 0 and the
    ''' no-bullet entry at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        Dim objA As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control166
        __ctrl.Add(objA)
        Dim objB As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control167
        __ctrl.Add(objB)
    End Sub
    
    ''' <summary>
    ''' Site map paddings: top 5 px, right 2 px, bottom 1 px, left 2 px. Every side is set, so none
    ''' relies on a shared value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Column separator paddings: right 1 px, left 0 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the column separator style's paddings to the helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
        Me.__BuildControl__control172(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Site map skin: theme paths, a rebuilt level list, the control paddings and the column
    ''' separator style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssPostfix = "Office2003Blue"
        ' Clear runs before the helper adds the two entries. Without it, they would be appended
        ' after any levels the control already has and end up at other positions.
        p.LevelProperties.Clear
        Me.__BuildControl__control165(p.LevelProperties)
        Me.__BuildControl__control170(p.Paddings)
        Me.__BuildControl__control171(p.ColumnSeparatorStyle)
        Return p
    End Function
    
    ''' <summary>
    ''' Spell checker loading image, from its own SpellChecker folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/SpellChecker/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Spell checker skin: theme paths and its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control174(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Spin edit skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Splitter images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Splitter skin. The sprite path goes through Images, while CSS path and postfix go on the
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Me.__BuildControl__control177(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Tab control skin: theme paths only. The page control, by contrast, also gets content,
    ''' loading panel and image settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        p.CssPostfix = "Office2003Blue"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Text box skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Time edit skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Filter box of the title index: a caption, placed on the left.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        ' The trailing spaces are written as two HTML entities, so the gap survives when the
        ' caption is output as HTML, where ordinary trailing spaces would collapse.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
    End Sub
    
    ''' <summary>
    ''' Index panel item font: Tahoma at 11 points.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
        ' New String(0) is a one-slot array in VB, so the font list holds exactly one name.
        __ctrl.Font.Names = New String(0) {"Tahoma"}
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(System.Web.UI.WebControls.Unit.Point(11))
    End Sub
    
    ''' <summary>
    ''' Index panel separator: 1 px high, with background color (79, 147, 227).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(79,Byte),Integer), CType(CType(147,Byte),Integer), CType(CType(227,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Sprite class for the back-to-top image, with a hand-written suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_tiBackToTop_Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Passes the back-to-top image's sprite properties to the class helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control186(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Title index loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Back-to-top style: ImageSpacing of 5 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Column left padding of 0 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the column style's paddings to the helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        Me.__BuildControl__control190(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Item left padding of 8 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Passes the item style's paddings to the helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        Me.__BuildControl__control192(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Group content paddings: top 8 px, bottom 12 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Group content: ItemSpacing of 8 px, then the paddings through a helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control194(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Returns a column with every property left at its default. The skin's only effect through
    ''' these columns is their count.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Dim o As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Return o
    End Function
    
    ''' <summary>
    ''' A second default column, built by a separate but identical function.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Dim o As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = New DevExpress.Web.ASPxTitleIndex.TitleIndexColumn
        Return o
    End Function
    
    ''' <summary>
    ''' Adds the two default columns in order, so the title index ends up with exactly two columns
    ''' after the Clear in its build function.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexColumnCollection)
        Dim objA As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = Me.__BuildControl__control196
        __ctrl.Add(objA)
        Dim objB As DevExpress.Web.ASPxTitleIndex.TitleIndexColumn = Me.__BuildControl__control197
        __ctrl.Add(objB)
    End Sub
    
    ''' <summary>
    ''' Disabled text color (170, 170, 170) for the title index, the same value the cloud control
    ''' uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer), CType(CType(170,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Title index skin, the longest here. After the image folder, theme paths, filter box spacing
    ''' of 34 px and group spacing of 35 px, it calls one helper per nested style or image, rebuilds
    ''' the column list, then sets the disabled style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' The image folder uses the same {0} placeholder as the CSS paths and ends with a slash.
        p.ImageFolder = "~/App_Themes/Office2003Blue/{0}/"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(34,System.Web.UI.WebControls.UnitType.Pixel)
        p.GroupSpacing = New System.Web.UI.WebControls.Unit(35,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control182(p.FilterBox)
        Me.__BuildControl__control183(p.IndexPanelItemStyle)
        Me.__BuildControl__control184(p.IndexPanelSeparatorStyle)
        Me.__BuildControl__control185(p.BackToTopImage)
        Me.__BuildControl__control187(p.LoadingPanelImage)
        Me.__BuildControl__control188(p.BackToTopStyle)
        Me.__BuildControl__control189(p.ColumnStyle)
        Me.__BuildControl__control191(p.ItemStyle)
        Me.__BuildControl__control193(p.GroupContentStyle)
        ' Clear comes before the two adds. Otherwise the default columns would be appended after
        ' any the control already defines.
        p.Columns.Clear
        Me.__BuildControl__control195(p.Columns)
        Me.__BuildControl__control198(p.DisabledStyle)
        Return p
    End Function
    
    ''' <summary>
    ''' Token box loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Token box skin: theme paths and its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control200(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Track bar skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Tree list styles: CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2003Blue"
    End Sub
    
    ''' <summary>
    ''' Tree list loading image, from the TreeList folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/TreeList/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Tree list images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control205(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Tree list settings: outer grid lines suppressed, the only behavior setting in this skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
        __ctrl.SuppressOuterGridLines = true
    End Sub
    
    ''' <summary>
    ''' Tree list skin, themed only through Styles, Images and Settings, with nothing set on the
    ''' control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        Me.__BuildControl__control203(p.Styles)
        Me.__BuildControl__control204(p.Images)
        Me.__BuildControl__control206(p.Settings)
        Return p
    End Function
    
    ''' <summary>
    ''' Tree view styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Tree view loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Tree view node loading image, the same tvNodeLoading.gif that the file manager folder tree
    ''' uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Tree view images: sprite path plus the general and node loading images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control210(__ctrl.LoadingPanel)
        Me.__BuildControl__control211(__ctrl.NodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Tree view skin, themed only through Styles and Images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control207(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        Me.__BuildControl__control208(p.Styles)
        Me.__BuildControl__control209(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Upload control skin: postfix and theme paths only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Validation summary skin: CSS path and postfix, with no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the scheduler's month editor, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Month editor skin: theme paths and its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control215(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Recurrence type editor skin: theme paths only, with no loading image, unlike the other
    ''' scheduler editors here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Return p
    End Function
    
    ''' <summary>
    ''' Sprite path for the document map's images, set through a helper parameter typed as
    ''' TreeViewImages.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Report document map skin: CSS path and postfix on the control, and the sprite path through
    ''' its Images object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control218(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Report parameters panel skin: theme paths and postfix only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Return p
    End Function
    
    ''' <summary>
    ''' Report toolbar styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
        __ctrl.CssPostfix = "Office2003Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Report toolbar images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Report toolbar skin, themed only through Styles and Images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        Me.__BuildControl__control221(p.Styles)
        Me.__BuildControl__control222(p.Images)
        Return p
    End Function
    
    ''' <summary>
    ''' Report viewer loading panel text color (75, 119, 184).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(184,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' Report viewer loading image, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Report viewer skin: theme paths, then the loading panel style and image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control224(p.LoadingPanelStyle)
        Me.__BuildControl__control225(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Chart loading image, from the Chart folder. The Chart style sheet is also first in the
    ''' linked style sheet list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Chart/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Web chart skin: CSS path, postfix and loading image, with no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        Me.__BuildControl__control227(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the week-days editor, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control229(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Week-days editor skin: theme paths and its loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control229(p.LoadingPanelImage)
        Return p
    End Function
    
    ''' <summary>
    ''' Loading image for the week-of-month editor, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2003Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Week-of-month editor skin, the last entry in the table. It uses the same pattern as the
    ''' month editor: theme paths, then the loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim p As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        p.CssFilePath = "~/App_Themes/Office2003Blue/{0}/styles.css"
        p.CssPostfix = "Office2003Blue"
        p.SpriteCssFilePath = "~/App_Themes/Office2003Blue/{0}/sprite.css"
        Me.__BuildControl__control231(p.LoadingPanelImage)
        Return p
    End Function
End Class
End Namespace

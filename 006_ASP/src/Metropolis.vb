Option Strict On
Option Explicit On

Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports System.Web.UI
Imports System.Web.UI.WebControls
Namespace ASP
''' <summary>
''' Theme class for the Metropolis look. ASP.NET asks ControlSkins for a skin matching each themed
''' control's type and skin id, then runs the matching build function on that control. The sheets in
''' LinkedStyleSheets are linked into every page that uses the theme. Whether these skin values
''' override the page's own markup or yield to it depends on whether the page names the theme as
''' Theme or as StyleSheetTheme, not on anything in this class.
''' </summary>
Public Class Metropolis
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Maps each skin key to the ControlSkin registered for it. The constructor fills it once and
    ''' ControlSkins hands out this same object. HybridDictionary keeps small sets in a list and
    ''' larger ones in a hash table, and the 68 entries stored here are well past the small range.
    ''' </summary>
    Private __controlSkins As System.Collections.Specialized.HybridDictionary
    ''' <summary>
    ''' App-relative stylesheet paths, each starting with "~/". They are set once in the constructor
    ''' and returned as-is by LinkedStyleSheets.
    ''' </summary>
    Private __linkedStyleSheets As String()
    ''' <summary>
    ''' Shared, so one value serves every Metropolis instance in the application domain. Only the
    ''' constructor writes it, and only from False to True. Nothing shown here sets it back.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Each key is built once from a control type and a skin id. Lookups build their key the same
    ''' way, so the constructor must store the skin under this exact field. A key with no matching
    ''' registration is never found. Two registrations under equal keys keep only the later skin.
    ''' </summary>
    Private Shared __BuildControl__control2_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
    ''' <summary>
    ''' Shared field initializers run before the first instance is constructed, so every key already
    ''' exists when the constructor reads them. This key, for the button edit, is paired with
    ''' __BuildControl__control3.
    ''' </summary>
    Private Shared __BuildControl__control3_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
    ''' <summary>
    ''' Calendar key, paired with __BuildControl__control4. No key uses the number 5, because
    ''' __BuildControl__control5 only sets the calendar's loading image and is never registered as a
    ''' skin.
    ''' </summary>
    Private Shared __BuildControl__control4_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
    ''' <summary>
    ''' Callback panel key for __BuildControl__control6. Number 7 is skipped for the same reason as
    ''' 5: it is the callback panel's loading-image helper, not a skin.
    ''' </summary>
    Private Shared __BuildControl__control6_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
    ''' <summary>
    ''' Captcha key for __BuildControl__control8. Numbers 9, 10 and 11 are the captcha's helpers for
    ''' the loading image, refresh-button text and challenge image, so none of them has a key.
    ''' </summary>
    Private Shared __BuildControl__control8_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
    ''' <summary>
    ''' Check box key for __BuildControl__control12. The check box skin sets only the three
    ''' theme-file properties and has no helpers, so the next number follows directly.
    ''' </summary>
    Private Shared __BuildControl__control12_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
    ''' <summary>
    ''' Check box list key for __BuildControl__control13. Like the check box, it has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control13_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
    ''' <summary>
    ''' Cloud control key for __BuildControl__control14. Numbers 15 to 22 are the rank-collection
    ''' filler and its seven rank factories, so the next key is 23.
    ''' </summary>
    Private Shared __BuildControl__control14_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
    ''' <summary>
    ''' Color edit key for __BuildControl__control23. It has no helper, so 24 follows.
    ''' </summary>
    Private Shared __BuildControl__control23_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
    ''' <summary>
    ''' Combo box key for __BuildControl__control24. Number 25 is its Editors loading-image helper.
    ''' </summary>
    Private Shared __BuildControl__control24_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
    ''' <summary>
    ''' Data view key for __BuildControl__control26. Numbers 27 to 30 cover its pager text,
    ''' page-size popup shadow, loading image and pager spacing.
    ''' </summary>
    Private Shared __BuildControl__control26_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
    ''' <summary>
    ''' Date edit key for __BuildControl__control31. Numbers 32 to 35 style its drop-down calendar:
    ''' loading image, style, and the border inside that style.
    ''' </summary>
    Private Shared __BuildControl__control31_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
    ''' <summary>
    ''' Date navigator key for __BuildControl__control36. The type comes from the scheduler
    ''' namespace, not the editors one, and the key must use that exact type to be found.
    ''' </summary>
    Private Shared __BuildControl__control36_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
    ''' <summary>
    ''' Dock panel key for __BuildControl__control37. Numbers 38 to 41 are its Images, loading
    ''' image, Styles and header helpers.
    ''' </summary>
    Private Shared __BuildControl__control37_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
    ''' <summary>
    ''' Document viewer key for __BuildControl__control42. The type is in the reports namespace.
    ''' Numbers 43 and 44 set its toolbar pane height and loading image.
    ''' </summary>
    Private Shared __BuildControl__control42_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
    ''' <summary>
    ''' Drop-down edit key for __BuildControl__control45. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control45_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
    ''' <summary>
    ''' File manager key for __BuildControl__control46. Numbers 47 to 50 cover its Styles, folder
    ''' settings, Images and loading image.
    ''' </summary>
    Private Shared __BuildControl__control46_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
    ''' <summary>
    ''' Filter control key for __BuildControl__control51. Numbers 52 to 54 are its Images, loading
    ''' image and Styles helpers.
    ''' </summary>
    Private Shared __BuildControl__control51_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
    ''' <summary>
    ''' Form layout key for __BuildControl__control55. Numbers 56 to 58 walk down from Styles to the
    ''' group box caption.
    ''' </summary>
    Private Shared __BuildControl__control55_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
    ''' <summary>
    ''' Grid lookup key for __BuildControl__control59. Numbers 60 to 73 all style the grid embedded
    ''' in the lookup, which is why the gap is wide.
    ''' </summary>
    Private Shared __BuildControl__control59_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
    ''' <summary>
    ''' Grid view key for __BuildControl__control74. Numbers 75 to 85 are its own helpers. Their
    ''' bodies match several grid lookup helpers, but they are separate methods, so editing one
    ''' leaves the other unchanged.
    ''' </summary>
    Private Shared __BuildControl__control74_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
    ''' <summary>
    ''' Headline key for __BuildControl__control86. Number 87 sets its tail image.
    ''' </summary>
    Private Shared __BuildControl__control86_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
    ''' <summary>
    ''' HTML editor key for __BuildControl__control88. Numbers 89 to 94 cover its Styles, view-area
    ''' border, Images, loading image and round panel parts.
    ''' </summary>
    Private Shared __BuildControl__control88_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
    ''' <summary>
    ''' Hyperlink key for __BuildControl__control95. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control95_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
    ''' <summary>
    ''' Image gallery key for __BuildControl__control96. Numbers 97 to 102 cover its Images, Styles,
    ''' pager and page-size settings.
    ''' </summary>
    Private Shared __BuildControl__control96_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
    ''' <summary>
    ''' Image slider key for __BuildControl__control103. Numbers 104 and 105 set its Images and
    ''' Styles.
    ''' </summary>
    Private Shared __BuildControl__control103_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
    ''' <summary>
    ''' Label key for __BuildControl__control106. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control106_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
    ''' <summary>
    ''' List box key for __BuildControl__control107. Number 108 is its loading image.
    ''' </summary>
    Private Shared __BuildControl__control107_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
    ''' <summary>
    ''' Loading panel key for __BuildControl__control109. Number 110 sets its Image.
    ''' </summary>
    Private Shared __BuildControl__control109_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
    ''' <summary>
    ''' Memo key for __BuildControl__control111. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control111_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
    ''' <summary>
    ''' Menu key for __BuildControl__control112. Number 113 is its loading image.
    ''' </summary>
    Private Shared __BuildControl__control112_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
    ''' <summary>
    ''' Nav bar key for __BuildControl__control114. Number 115 is its loading image.
    ''' </summary>
    Private Shared __BuildControl__control114_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
    ''' <summary>
    ''' News control key for __BuildControl__control116. Numbers 117 to 123 cover item layout, tail
    ''' image, back-to-top image, pager, loading image and pager spacing.
    ''' </summary>
    Private Shared __BuildControl__control116_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
    ''' <summary>
    ''' Page control key for __BuildControl__control124. Its type lives in the tab-control
    ''' namespace, next to the tab control registered under its own key further down.
    ''' </summary>
    Private Shared __BuildControl__control124_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
    ''' <summary>
    ''' Standalone pager key for __BuildControl__control126. Number 127 turns off the page-size
    ''' popup shadow.
    ''' </summary>
    Private Shared __BuildControl__control126_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
    ''' <summary>
    ''' Pivot grid key for __BuildControl__control128. Numbers 129 to 138 cover its pager options,
    ''' loading panel, images, styles and pager style.
    ''' </summary>
    Private Shared __BuildControl__control128_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
    ''' <summary>
    ''' Popup control key for __BuildControl__control139. Numbers 140 and 141 set its loading image
    ''' and header spacing.
    ''' </summary>
    Private Shared __BuildControl__control139_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
    ''' <summary>
    ''' Popup menu key for __BuildControl__control142. A skin lookup uses the control's exact type,
    ''' so the popup menu needs its own key and does not pick up the menu skin.
    ''' </summary>
    Private Shared __BuildControl__control142_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
    ''' <summary>
    ''' Progress bar key for __BuildControl__control144. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control144_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
    ''' <summary>
    ''' Radio button key for __BuildControl__control145.
    ''' </summary>
    Private Shared __BuildControl__control145_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
    ''' <summary>
    ''' Radio button list key for __BuildControl__control146.
    ''' </summary>
    Private Shared __BuildControl__control146_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
    ''' <summary>
    ''' Rating control key for __BuildControl__control147. It sets item size and image map directly,
    ''' with no helpers.
    ''' </summary>
    Private Shared __BuildControl__control147_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
    ''' <summary>
    ''' Ribbon key for __BuildControl__control148. Numbers 149 and 150 set its Images and Styles.
    ''' </summary>
    Private Shared __BuildControl__control148_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
    ''' <summary>
    ''' Round panel key for __BuildControl__control151. It has no helpers.
    ''' </summary>
    Private Shared __BuildControl__control151_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
    ''' <summary>
    ''' Scheduler key for __BuildControl__control152. Numbers 153 to 171 style its five views, its
    ''' Styles and its Images, which is the widest gap in the list.
    ''' </summary>
    Private Shared __BuildControl__control152_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
    ''' <summary>
    ''' Site map control key for __BuildControl__control172.
    ''' </summary>
    Private Shared __BuildControl__control172_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
    ''' <summary>
    ''' Spell checker key for __BuildControl__control173. Number 174 is its loading image.
    ''' </summary>
    Private Shared __BuildControl__control173_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
    ''' <summary>
    ''' Spin edit key for __BuildControl__control175.
    ''' </summary>
    Private Shared __BuildControl__control175_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
    ''' <summary>
    ''' Splitter key for __BuildControl__control176. Numbers 177 and 178 set its Styles and Images.
    ''' </summary>
    Private Shared __BuildControl__control176_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
    ''' <summary>
    ''' Tab control key for __BuildControl__control179. This is a separate key from the page
    ''' control's.
    ''' </summary>
    Private Shared __BuildControl__control179_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
    ''' <summary>
    ''' Text box key for __BuildControl__control180.
    ''' </summary>
    Private Shared __BuildControl__control180_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
    ''' <summary>
    ''' Time edit key for __BuildControl__control181.
    ''' </summary>
    Private Shared __BuildControl__control181_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
    ''' <summary>
    ''' Title index key for __BuildControl__control182. Numbers 183 to 188 cover its images, index
    ''' panel, separator and group content padding.
    ''' </summary>
    Private Shared __BuildControl__control182_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
    ''' <summary>
    ''' Token box key for __BuildControl__control189. Number 190 is its loading image.
    ''' </summary>
    Private Shared __BuildControl__control189_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
    ''' <summary>
    ''' Track bar key for __BuildControl__control191.
    ''' </summary>
    Private Shared __BuildControl__control191_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
    ''' <summary>
    ''' Tree list key for __BuildControl__control192. Numbers 193 to 203 cover its settings, pager,
    ''' images, styles and calendar border.
    ''' </summary>
    Private Shared __BuildControl__control192_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
    ''' <summary>
    ''' Tree view key for __BuildControl__control204. Numbers 205 to 208 set its images and styles.
    ''' </summary>
    Private Shared __BuildControl__control204_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
    ''' <summary>
    ''' Upload control key for __BuildControl__control209.
    ''' </summary>
    Private Shared __BuildControl__control209_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
    ''' <summary>
    ''' Validation summary key for __BuildControl__control210.
    ''' </summary>
    Private Shared __BuildControl__control210_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
    ''' <summary>
    ''' Key for the scheduler's MonthEdit control, paired with __BuildControl__control211. The type
    ''' is in the scheduler's Controls namespace.
    ''' </summary>
    Private Shared __BuildControl__control211_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
    ''' <summary>
    ''' Key for the scheduler's RecurrenceTypeEdit, paired with __BuildControl__control212.
    ''' </summary>
    Private Shared __BuildControl__control212_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
    ''' <summary>
    ''' Report document map key for __BuildControl__control213. Numbers 214 and 215 set its Styles
    ''' and Images.
    ''' </summary>
    Private Shared __BuildControl__control213_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
    ''' <summary>
    ''' Report parameters panel key for __BuildControl__control216.
    ''' </summary>
    Private Shared __BuildControl__control216_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
    ''' <summary>
    ''' Report toolbar key for __BuildControl__control217. Numbers 218 to 220 cover its styles,
    ''' combo box style and images.
    ''' </summary>
    Private Shared __BuildControl__control217_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
    ''' <summary>
    ''' Report viewer key for __BuildControl__control221. Numbers 222 to 225 cover its loading image
    ''' and loading panel style.
    ''' </summary>
    Private Shared __BuildControl__control221_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
    ''' <summary>
    ''' Chart key for __BuildControl__control226. The type comes from the charts web namespace.
    ''' </summary>
    Private Shared __BuildControl__control226_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
    ''' <summary>
    ''' Key for the scheduler's WeekDaysEdit, paired with __BuildControl__control227.
    ''' </summary>
    Private Shared __BuildControl__control227_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
    ''' <summary>
    ''' Last key, for the scheduler's WeekOfMonthEdit and __BuildControl__control228. It is the 68th
    ''' key, which matches the 68 registrations and the map's initial size.
    ''' </summary>
    Private Shared __BuildControl__control228_skinKey As Object = System.Web.UI.PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

    ''' <summary>
    ''' DebuggerNonUserCode marks this constructor and every build function below as non-user code.
    ''' With Just My Code enabled, the debugger steps over them unless a breakpoint is set inside.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' The initial size of 68 equals the number of skins registered below, so the map never has
        ' to grow while it is filled. Keep the two in step when a skin is added or removed.
        Me.__controlSkins = New System.Collections.Specialized.HybridDictionary(68)
        ' These sheets are linked into every themed page in this order. For rules of equal
        ' specificity a later sheet wins over an earlier one, so moving an entry can change which
        ' colour, border or spacing a control shows. Every path is app-relative and must name a
        ' file that exists under the theme folder.
        Me.__linkedStyleSheets = New String() {"~/App_Themes/Metropolis/Chart/styles.css", "~/App_Themes/Metropolis/Editors/Sprite.css", "~/App_Themes/Metropolis/Editors/styles.css", "~/App_Themes/Metropolis/GridView/sprite.css", "~/App_Themes/Metropolis/GridView/styles.css", "~/App_Themes/Metropolis/HtmlEditor/sprite.css", "~/App_Themes/Metropolis/HtmlEditor/styles.css", "~/App_Themes/Metropolis/PivotGrid/Sprite.css", "~/App_Themes/Metropolis/PivotGrid/styles.css", "~/App_Themes/Metropolis/Scheduler/Sprite.css", "~/App_Themes/Metropolis/Scheduler/styles.css", "~/App_Themes/Metropolis/SpellChecker/styles.css", "~/App_Themes/Metropolis/TreeList/Sprite.css", "~/App_Themes/Metropolis/TreeList/styles.css", "~/App_Themes/Metropolis/Web/HESprite.css", "~/App_Themes/Metropolis/Web/Sprite.css", "~/App_Themes/Metropolis/Web/styles.css", "~/App_Themes/Metropolis/XtraReports/Sprite.css", "~/App_Themes/Metropolis/XtraReports/styles.css"}
        ' The indexer assigns rather than adds, so a second line with the same key would silently
        ' replace the first skin instead of failing. Each line names the same type in its key and
        ' in its ControlSkin, which is what lets the CType inside the build function succeed.
        Me.__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf __BuildControl__control2)
        ' AddressOf binds each build function to this instance. The delegates stored in the map
        ' therefore keep this theme object reachable for as long as the map itself is.
        Me.__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf __BuildControl__control3)
        Me.__controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf __BuildControl__control4)
        ' Key and ControlSkin both name the callback panel type. If they differed, the cast inside
        ' __BuildControl__control6 would throw when a control found by this key was themed.
        Me.__controlSkins(__BuildControl__control6_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf __BuildControl__control6)
        Me.__controlSkins(__BuildControl__control8_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf __BuildControl__control8)
        Me.__controlSkins(__BuildControl__control12_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf __BuildControl__control12)
        Me.__controlSkins(__BuildControl__control13_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf __BuildControl__control13)
        Me.__controlSkins(__BuildControl__control14_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf __BuildControl__control14)
        Me.__controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf __BuildControl__control23)
        Me.__controlSkins(__BuildControl__control24_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf __BuildControl__control24)
        Me.__controlSkins(__BuildControl__control26_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf __BuildControl__control26)
        Me.__controlSkins(__BuildControl__control31_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf __BuildControl__control31)
        ' The date navigator is registered under its scheduler-namespace type. A control from
        ' another namespace with the same short name would not match this key.
        Me.__controlSkins(__BuildControl__control36_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf __BuildControl__control36)
        Me.__controlSkins(__BuildControl__control37_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf __BuildControl__control37)
        ' The document viewer type comes from the reports namespace. Key field and ControlSkin
        ' type must both use it.
        Me.__controlSkins(__BuildControl__control42_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf __BuildControl__control42)
        Me.__controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf __BuildControl__control45)
        Me.__controlSkins(__BuildControl__control46_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf __BuildControl__control46)
        Me.__controlSkins(__BuildControl__control51_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf __BuildControl__control51)
        Me.__controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf __BuildControl__control55)
        Me.__controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf __BuildControl__control59)
        Me.__controlSkins(__BuildControl__control74_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf __BuildControl__control74)
        Me.__controlSkins(__BuildControl__control86_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf __BuildControl__control86)
        Me.__controlSkins(__BuildControl__control88_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf __BuildControl__control88)
        Me.__controlSkins(__BuildControl__control95_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf __BuildControl__control95)
        Me.__controlSkins(__BuildControl__control96_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf __BuildControl__control96)
        Me.__controlSkins(__BuildControl__control103_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf __BuildControl__control103)
        Me.__controlSkins(__BuildControl__control106_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf __BuildControl__control106)
        Me.__controlSkins(__BuildControl__control107_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf __BuildControl__control107)
        Me.__controlSkins(__BuildControl__control109_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf __BuildControl__control109)
        Me.__controlSkins(__BuildControl__control111_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf __BuildControl__control111)
        Me.__controlSkins(__BuildControl__control112_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control112)
        Me.__controlSkins(__BuildControl__control114_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf __BuildControl__control114)
        Me.__controlSkins(__BuildControl__control116_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf __BuildControl__control116)
        ' Page control and tab control share a namespace but have separate keys and separate build
        ' functions, so each can be changed without touching the other.
        Me.__controlSkins(__BuildControl__control124_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf __BuildControl__control124)
        Me.__controlSkins(__BuildControl__control126_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf __BuildControl__control126)
        Me.__controlSkins(__BuildControl__control128_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf __BuildControl__control128)
        Me.__controlSkins(__BuildControl__control139_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf __BuildControl__control139)
        ' The popup menu gets its own registration, since lookups match the exact control type and
        ' the menu's skin would not apply to it.
        Me.__controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf __BuildControl__control142)
        Me.__controlSkins(__BuildControl__control144_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf __BuildControl__control144)
        Me.__controlSkins(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf __BuildControl__control145)
        Me.__controlSkins(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf __BuildControl__control146)
        Me.__controlSkins(__BuildControl__control147_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf __BuildControl__control147)
        Me.__controlSkins(__BuildControl__control148_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf __BuildControl__control148)
        Me.__controlSkins(__BuildControl__control151_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf __BuildControl__control151)
        ' The scheduler's build function styles five views plus Styles and Images. Removing this
        ' line would leave all of that unthemed, while the four scheduler editor controls
        ' registered further down keep their own skins.
        Me.__controlSkins(__BuildControl__control152_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf __BuildControl__control152)
        Me.__controlSkins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf __BuildControl__control172)
        Me.__controlSkins(__BuildControl__control173_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf __BuildControl__control173)
        Me.__controlSkins(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf __BuildControl__control175)
        Me.__controlSkins(__BuildControl__control176_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf __BuildControl__control176)
        Me.__controlSkins(__BuildControl__control179_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf __BuildControl__control179)
        Me.__controlSkins(__BuildControl__control180_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf __BuildControl__control180)
        Me.__controlSkins(__BuildControl__control181_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf __BuildControl__control181)
        Me.__controlSkins(__BuildControl__control182_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf __BuildControl__control182)
        Me.__controlSkins(__BuildControl__control189_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf __BuildControl__control189)
        Me.__controlSkins(__BuildControl__control191_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf __BuildControl__control191)
        Me.__controlSkins(__BuildControl__control192_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf __BuildControl__control192)
        Me.__controlSkins(__BuildControl__control204_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf __BuildControl__control204)
        Me.__controlSkins(__BuildControl__control209_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf __BuildControl__control209)
        Me.__controlSkins(__BuildControl__control210_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf __BuildControl__control210)
        ' The first of four registrations for scheduler editor controls. Each sets only the three
        ' theme-file properties.
        Me.__controlSkins(__BuildControl__control211_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf __BuildControl__control211)
        Me.__controlSkins(__BuildControl__control212_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf __BuildControl__control212)
        Me.__controlSkins(__BuildControl__control213_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf __BuildControl__control213)
        Me.__controlSkins(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf __BuildControl__control216)
        Me.__controlSkins(__BuildControl__control217_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf __BuildControl__control217)
        Me.__controlSkins(__BuildControl__control221_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf __BuildControl__control221)
        ' The chart registration uses the charts web type. Its build function sets the loading
        ' image directly rather than through a helper.
        Me.__controlSkins(__BuildControl__control226_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf __BuildControl__control226)
        Me.__controlSkins(__BuildControl__control227_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf __BuildControl__control227)
        ' Final registration. The map now holds 68 entries, the same number passed as its initial
        ' size.
        Me.__controlSkins(__BuildControl__control228_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf __BuildControl__control228)
        ' Only the first construction in the application domain sets this flag; later instances
        ' find it already True.
        If (Not Metropolis.__initialized) Then
            ' The flag is still False inside this block, so this is its only change. A second
            ' instance skips the block entirely.
            Metropolis.__initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Theme folder relative to the application root. Keep it in step with the
    ''' "~/App_Themes/Metropolis/" prefix used by every path in this class, or a renamed folder
    ''' leaves some paths pointing at the old one.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            ' Returned as a fixed string, so every instance reports the same folder, whatever the
            ' page's own location.
            Return "~/App_Themes/Metropolis/"
        End Get
    End Property

    ''' <summary>
    ''' Returns the map itself, not a copy. Anything that writes to it changes skinning for every
    ''' later control this instance themes.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            ' Gives ASP.NET the map the constructor filled. Lookups made through this property see
            ' exactly the 68 registered keys.
            Return Me.__controlSkins
        End Get
    End Property

    ''' <summary>
    ''' Returns the array itself. Changing one of its elements changes the links for every later
    ''' page that uses this instance.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            ' The array order seen here is the order in which the sheets are linked.
            Return Me.__linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' Default button skin, which only points the button at the theme's CSS and sprite files. Every
    ''' build function receives the control being themed, changes it in place and returns that same
    ''' instance, never a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        ' Typed local: Option Strict On forbids late-bound property access on the Control
        ' parameter, so the setters below need the concrete button type.
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxButton
        ' The cast throws InvalidCastException if a control of another type arrives. It holds
        ' because this function is registered only under the ASPxButton key. The same rule applies
        ' to every build function below.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        ' The postfix is added to the control's CSS class names, so it must match the suffix used
        ' by the selectors in the Metropolis styles.css files. Any other value leaves the control
        ' without this theme's CSS rules. Every skin in this class uses the same "Metropolis"
        ' value.
        __ctrl.CssPostfix = "Metropolis"
        ' {0} is a placeholder that the control fills with a theme subfolder name. For example, if
        ' it becomes Editors, the path resolves to ~/App_Themes/Metropolis/Editors/styles.css,
        ' which is also one of the linked sheets above. A template without {0} would point every
        ' control type at the same file.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Uses the same placeholder rule as CssFilePath, here for the sprite stylesheet.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' ControlSkin's delegate shape takes a Control and returns a Control, so the themed button
        ' is handed back as the function result.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Button-edit skin. Spacing 0 puts the editor's parts next to each other with no gap. The same
    ''' 0 is set on the color edit, combo box, date edit, drop-down edit, grid lookup, spin edit and
    ''' token box, so change them together to keep the editors aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        ' Typed as ASPxButtonEdit so Spacing and the file properties can be set under Option
        ' Strict On, since Control has neither.
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxButtonEdit
        ' This function is registered only under the ASPxButtonEdit key, so the cast holds for
        ' each control the theme routes here.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        __ctrl.Spacing = 0
        ' For example, if the control fills {0} with Editors, this resolves to
        ' ~/App_Themes/Metropolis/Editors/sprite.css, one of the linked sheets.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Returns the same button edit it was given, after the four assignments above.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Loading animation from the Editors folder. Calendar, captcha, combo box, the date edit's
    ''' calendar, filter control, list box and token box use this copy. Callback panel, data view,
    ''' dock panel, file manager, image gallery, loading panel, menus, nav bar, news control, page
    ''' control, popup control, title index and tree view use the copy in the Web folder. The
    ''' remaining controls take one from their own folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control5(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Sets only Url on the object it is handed. The calendar skin passes its
        ' LoadingPanelImage, so the new path shows on that calendar. Called only from
        ' __BuildControl__control4.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Calendar skin: the theme's CSS and sprite files plus the Editors loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control4(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        ' Typed as ASPxCalendar so LoadingPanelImage, which Control lacks, can be reached under
        ' Option Strict On.
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxCalendar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Passes the calendar's LoadingPanelImage to the helper. Afterwards its Url reads
        ' ~/App_Themes/Metropolis/Editors/Loading.gif.
        __BuildControl__control5(__ctrl.LoadingPanelImage)
        ' Returns the calendar it was given.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Web-folder loading image for the callback panel. Several skins have their own helper with
    ''' this same body, so changing one path leaves the others as they were. Called only from
    ''' __BuildControl__control6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control7(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web folder, not Editors: compare __BuildControl__control5, which the calendar uses.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Callback panel skin, with the Web folder loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control6(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        ' Cast to the callback panel type, the only type registered with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Sets the panel's loading image to ~/App_Themes/Metropolis/Web/Loading.gif through the
        ' helper above.
        __BuildControl__control7(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Captcha loading image helper. Its path matches the calendar's but it is a separate method,
    ''' so each copy must be edited on its own. Called only from __BuildControl__control8.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control9(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Editors-folder animation, the same file the calendar and combo box point at.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Captcha refresh-button text: not italic, white, with the font size set explicitly to 0
    ''' points.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control10(ByVal __ctrl as DevExpress.Web.ASPxEditors.Captcha.RefreshButtonStyle)
        __ctrl.Font.Italic = false
        ' FontUnit is built from a Unit of type Point, so this size is measured in points. The
        ' report viewer's font further down uses pixels.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Point))
        ' Named colour; no alpha or component values are involved.
        __ctrl.ForeColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' The captcha challenge is drawn in white on the accent orange 255,136,0 (#FF8800), with no
    ''' border: the width is 0 and Color.Empty is the unset colour.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control11(ByVal __ctrl as DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' A border width of 0, together with the Color.Empty below, leaves the challenge image
        ' with no visible border.
        __ctrl.BorderWidth = 0
        __ctrl.ForegroundColor = System.Drawing.Color.White
        ' The three-argument FromArgb gives an opaque colour with alpha 255. In hex, 255 is FF,
        ' 136 is 88 and 0 is 00. FromArgb throws ArgumentException for any component outside 0 to
        ' 255. The CType calls only restate that the literals are Integers.
        __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(255,Integer), CType(136,Integer), CType(0,Integer))
        ' Color.Empty is the unset colour, not black or transparent, so no border colour is
        ' supplied.
        __ctrl.BorderColor = System.Drawing.Color.Empty
    End Sub

    ''' <summary>
    ''' Captcha skin. After the CSS paths, it themes three parts: the loading image, the
    ''' refresh-button text and the challenge image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control8(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxCaptcha
        ' Cast to ASPxCaptcha, whose three sub-objects are themed below.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The three helpers each receive a different sub-object: first the loading image.
        __BuildControl__control9(__ctrl.LoadingPanelImage)
        ' Next the refresh-button style, which gets white text and the font settings from
        ' __BuildControl__control10.
        __BuildControl__control10(__ctrl.RefreshButtonStyle)
        ' Last the challenge image properties: white foreground on orange with no border.
        __BuildControl__control11(__ctrl.ChallengeImage)
        ' Returns the captcha with its three parts themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Check box skin: only CSS postfix, CSS path and sprite path, with no loading image or
    ''' spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control12(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxCheckBox
        ' Cast holds because only the check box key maps here.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The {0} in this template is filled by the control, as for the button.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Check box list skin. Its body matches the check box skin, but it sits under its own key and
    ''' method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxCheckBoxList
        ' Cast to ASPxCheckBoxList, the only type registered with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each rank entry is a new RankProperties with library defaults, created on every call. The
    ''' skin runs once per cloud control, so a single shared instance would end up in several
    ''' controls' collections at once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16() as DevExpress.Web.ASPxCloudControl.RankProperties
        ' First of the seven rank factories, called for item 0 of the cloud control's rank
        ' collection.
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' A new object on every call, with no property set, so each rank keeps the library
        ' defaults.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        ' Returns the new rank to __BuildControl__control15, which appends it.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 1. Its body is the same as the one above; only its position in the
    ''' list differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control17() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' Another separate instance, so no rank object is shared between collections or positions.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control18() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' New default rank for the third position.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 3, the middle of the seven.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control19() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' New default rank for the fourth position.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control20() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' New default rank for the fifth position.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control21() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' New default rank for the sixth position.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rank factory for item 6, the last one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control22() as DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.RankProperties
        ' New default rank for the seventh and final position.
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the cloud control's rank collection with seven default entries, added in order. The
    ''' cast to the generic Collection only reaches its typed Add. It throws InvalidCastException if
    ''' RankPropertiesCollection no longer derives from that type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control15(ByVal __ctrl as DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
        ' Each of the seven items follows the same two steps: build a fresh rank, then add it
        ' through the generic Collection cast. Items 0 to 6 map to factories 16 to 22 in order.
        Dim __item0 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item0 = __BuildControl__control16()
        ' This runs right after the cloud skin's Clear, so this entry is the first in the
        ' collection.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item0)
        Dim __item1 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item1 = __BuildControl__control17()
        ' Second rank.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item1)
        Dim __item2 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item2 = __BuildControl__control18()
        ' Third rank.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item2)
        Dim __item3 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item3 = __BuildControl__control19()
        ' Fourth rank.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item3)
        Dim __item4 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item4 = __BuildControl__control20()
        ' Fifth rank.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item4)
        Dim __item5 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item5 = __BuildControl__control21()
        ' Sixth rank.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item5)
        Dim __item6 As DevExpress.Web.ASPxCloudControl.RankProperties
        __item6 = __BuildControl__control22()
        ' Seventh and last add. The collection now holds exactly seven default ranks.
        CType(__ctrl,DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item6)
    End Sub

    ''' <summary>
    ''' Cloud control skin. MinColor and MaxColor are the same orange (255,136,0, #FF8800), so any
    ''' colour blended between them is that same orange. ValueColor is silver.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control14(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxCloudControl.ASPxCloudControl
        ' Cast to the cloud control type, the only one registered with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        ' Same opaque orange as MinColor below. Because both ends match, any blend between them is
        ' also 255,136,0.
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(255,Integer), CType(136,Integer), CType(0,Integer))
        __ctrl.MinColor = System.Drawing.Color.FromArgb(CType(255,Integer), CType(136,Integer), CType(0,Integer))
        ' A named System.Drawing colour, not built from components like the two orange values.
        __ctrl.ValueColor = System.Drawing.Color.Silver
        __ctrl.CssPostfix = "Metropolis"
        ' The cloud skin sets CSS postfix and path but no sprite path, unlike most skins here.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Clearing first leaves exactly seven ranks, however many the collection held before.
        ' Without it, the seven entries below would be appended to whatever was already there.
        __ctrl.RankProperties.Clear
        ' Fills the collection only after Clear, so the result is seven ranks whatever the markup
        ' or defaults held before.
        __BuildControl__control15(__ctrl.RankProperties)
        ' Returns the cloud control with its colours and seven ranks.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Color edit skin: spacing 0 plus the theme files. No loading image is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxColorEdit
        ' Cast to ASPxColorEdit, registered only with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Combo box loading image helper, Editors folder. Called only from __BuildControl__control24.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control25(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same path as the calendar and captcha helpers, written out separately here.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Combo box skin: spacing 0, the three theme-file properties and the Editors loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control24(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxComboBox
        ' Cast to ASPxComboBox.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Writes the Editors path into the combo box's LoadingPanelImage through the helper above.
        __BuildControl__control25(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Turns off the shadow on the page-size popup. The same False is set for the data view, grid
    ''' lookup, grid view, image gallery, news control, pager, pivot grid and tree list pagers, so
    ''' change them together to keep the pagers alike.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control28(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off for the data view's page-size popup. Called only from
        ' __BuildControl__control27.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Data view pager text. The "{0}" format shows the current page number on its own, so page 3
    ''' renders as "3". The grid lookup, grid view, image gallery, news control, pager, pivot grid
    ''' and tree list use the same format.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control27(ByVal __ctrl as DevExpress.Web.ASPxDataView.DataViewPagerSettings)
        ' Any text outside the braces would show around each number; for example, "Page {0}" would
        ' give "Page 3". With "{0}" alone, only the number appears.
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings are nested inside the pager settings, so they are reached from here
        ' rather than from the data view skin.
        __BuildControl__control28(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' Data view loading image helper, Web folder. Called only from __BuildControl__control26.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control29(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web-folder animation, as used by the panels and navigation controls.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' No spacing between pager items or around the pager. Data view, grid lookup, grid view, image
    ''' gallery, news control and pivot grid all use 0 px. The tree list uses 1 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control30(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between neighbouring pager items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager as a whole. Together with the line above, the data view pager has
        ' no gaps at all.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Data view skin: 8 px pager panel spacing (the image gallery uses the same), followed by the
    ''' pager text, the Web loading image and the pager spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control26(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxDataView.ASPxDataView
        ' Cast to ASPxDataView, the only type registered with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
        ' 8 px between the pager panel and the data view's items. Unit takes a double value and a
        ' unit type.
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(8.0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Pager text and the page-size shadow, both set through PagerSettings.
        __BuildControl__control27(__ctrl.PagerSettings)
        ' Loading image from the Web folder.
        __BuildControl__control29(__ctrl.LoadingPanelImage)
        ' Spacing goes through PagerStyle, a separate object from PagerSettings.
        __BuildControl__control30(__ctrl.PagerStyle)
        ' Returns the data view after its three sub-objects are themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Loading image for the date edit's drop-down calendar, Editors folder. Called only from
    ''' __BuildControl__control32.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control33(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same file as the standalone calendar's loading image.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Solid silver 1 px border. The calendars inside the grid lookup, grid view and tree list
    ''' editors use the same border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
        ' Silver, one of the named System.Drawing colours.
        __ctrl.BorderColor = System.Drawing.Color.Silver
        ' Solid style, so the 1 px width below draws a continuous line.
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 1 px width. A 0 width here would leave no visible border, whatever the colour and style.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Forwards the calendar's Style to its Border wrapper. The border values themselves live in
    ''' __BuildControl__control35.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control34(ByVal __ctrl as DevExpress.Web.ASPxEditors.EditStyleBase)
        ' Hands over the Border object. The helper sets colour, style and width on it.
        __BuildControl__control35(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' The date edit's drop-down calendar gets the Editors loading image and the silver 1 px
    ''' border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control32(ByVal __ctrl as DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        ' Loading image for the drop-down calendar.
        __BuildControl__control33(__ctrl.LoadingPanelImage)
        ' The calendar's Style, whose border becomes silver, solid, 1 px.
        __BuildControl__control34(__ctrl.Style)
    End Sub

    ''' <summary>
    ''' Date edit skin. It uses spacing 0 like the other drop-down editors and styles its calendar
    ''' through CalendarProperties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control31(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxDateEdit
        ' Cast to ASPxDateEdit, the only type registered with this function.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
        ' Spacing 0 here matches the other drop-down editors listed on the button edit skin.
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The drop-down calendar is styled through CalendarProperties, not through the standalone
        ' calendar skin, which applies only to ASPxCalendar controls.
        __BuildControl__control32(__ctrl.CalendarProperties)
        ' Returns the date edit with its calendar themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Date navigator skin. It sets only the three theme-file properties, with no loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        ' Cast to the scheduler's ASPxDateNavigator.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Dock panel loading image helper, Web folder. Called only from __BuildControl__control38.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control39(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web-folder animation for the dock panel.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Dock panel Images object: sprite path, plus the loading image through
    ''' __BuildControl__control39.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control38(ByVal __ctrl as DevExpress.Web.ASPxPopupControl.PopupControlImages)
        ' The sprite path is set on Images, since the dock panel skin sets nothing on the control
        ' itself.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel is reached through Images rather than a LoadingPanelImage property on the
        ' control.
        __BuildControl__control39(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' 12 px image spacing in the dock panel header. The popup control header uses the same 12 px,
    ''' so keep the two equal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control41(ByVal __ctrl as DevExpress.Web.ASPxPopupControl.PopupWindowStyle)
        ' 12 px of image spacing in the header.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(12.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' The dock panel's Styles object carries the CSS path and postfix, because the dock panel skin
    ''' sets them nowhere else.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control40(ByVal __ctrl as DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        ' Postfix on the Styles object, the only place this skin sets it.
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Header style from the Styles object, which gets the 12 px image spacing.
        __BuildControl__control41(__ctrl.Header)
    End Sub

    ''' <summary>
    ''' Dock panel skin. Everything is set through its Images and Styles objects, with nothing on
    ''' the control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control37(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxDocking.ASPxDockPanel
        ' Cast to ASPxDockPanel.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
        ' Images first: sprite path and loading image.
        __BuildControl__control38(__ctrl.Images)
        ' Then Styles: CSS postfix, CSS path and header spacing.
        __BuildControl__control40(__ctrl.Styles)
        ' Returns the dock panel with nothing set directly on it.
        Return __ctrl
    End Function

    ''' <summary>
    ''' The document viewer's toolbar pane is 28 px high.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control43(ByVal __ctrl as DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        ' Fixed 28 px height, measured in pixels.
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Document viewer loading image helper, XtraReports folder. Called only from
    ''' __BuildControl__control42.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control44(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Report controls take their animation from the XtraReports folder, not Editors or Web.
        __ctrl.Url = "~/App_Themes/Metropolis/XtraReports/Loading.gif"
    End Sub

    ''' <summary>
    ''' Document viewer skin: CSS paths, toolbar pane height and the loading image from the
    ''' XtraReports folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ASPxDocumentViewer
        ' Cast to the reports ASPxDocumentViewer.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' StylesSplitter carries the toolbar pane height. It is separate from the CSS properties
        ' set above.
        __BuildControl__control43(__ctrl.StylesSplitter)
        ' Loading image set through the helper above.
        __BuildControl__control44(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Drop-down edit skin: spacing 0 and the three theme-file properties, with no loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxDropDownEdit
        ' Cast to ASPxDropDownEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' File manager Styles: postfix and CSS path, repeating the values the skin sets on the
    ''' control. Called only from __BuildControl__control46.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control47(ByVal __ctrl as DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template as on the control, so both resolve to the same styles.css for a given
        ' {0}.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Tree lines are off in the file manager's folder tree, as in the tree list and tree view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control48(ByVal __ctrl as DevExpress.Web.ASPxFileManager.FileManagerSettingsFolders)
        ' Tree lines off in the folder pane.
        __ctrl.ShowTreeLines = False
    End Sub

    ''' <summary>
    ''' File manager loading image helper, Web folder. Called only from __BuildControl__control49.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same Web animation as the panels use.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' File manager Images: the sprite path and the loading image. The skin sets the sprite path
    ''' only here, not on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control49(ByVal __ctrl as DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel reached through Images.
        __BuildControl__control50(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' File manager skin. It sets CSS paths on both the control and its Styles object, and takes
    ''' its sprite path and Web loading image from Images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxFileManager.ASPxFileManager
        ' Cast to ASPxFileManager.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Styles gets the postfix and path as well.
        __BuildControl__control47(__ctrl.Styles)
        ' Folder settings: tree lines off.
        __BuildControl__control48(__ctrl.SettingsFolders)
        ' Images: sprite path and loading image.
        __BuildControl__control49(__ctrl.Images)
        ' Returns the file manager with its three sub-objects themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Filter control loading image helper, Editors folder. Called only from
    ''' __BuildControl__control52.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Editors animation, as for the other editor-family controls.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Filter control Images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control52(ByVal __ctrl as DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel is reached through Images, as in the file manager.
        __BuildControl__control53(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Filter control Styles: postfix and CSS path, the same values as on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl as DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Filter control skin. Its Images carry the sprite path and the Editors loading image, and its
    ''' Styles repeat the CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxFilterControl
        ' Cast to ASPxFilterControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Images before Styles. Each helper touches a different object.
        __BuildControl__control52(__ctrl.Images)
        ' The Styles object gets the same postfix and path as the control.
        __BuildControl__control54(__ctrl.Styles)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Form layout group box captions are bold and grey, 178,178,178 (#B2B2B2).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control58(ByVal __ctrl as DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        ' Equal red, green and blue make a neutral grey, B2 in hex for each channel. The CType
        ' calls only restate the Integer literals.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(178,Integer), CType(178,Integer), CType(178,Integer))
        ' Bold captions. Only the weight is set here, with no size or family.
        __ctrl.Font.Bold = true
    End Sub

    ''' <summary>
    ''' Group box style: forwards to its Caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control57(ByVal __ctrl as DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        ' The caption gets the grey bold text from __BuildControl__control58.
        __BuildControl__control58(__ctrl.Caption)
    End Sub

    ''' <summary>
    ''' Form layout Styles: forwards to the group box style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control56(ByVal __ctrl as DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        ' The chain runs Styles, then LayoutGroupBox, then Caption, each level handled by its own
        ' helper.
        __BuildControl__control57(__ctrl.LayoutGroupBox)
    End Sub

    ''' <summary>
    ''' Form layout skin: theme files plus the group box caption style reached through Styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxFormLayout.ASPxFormLayout
        ' Cast to ASPxFormLayout.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The only nested setting is the group box caption. Items and other styles keep their
        ' defaults.
        __BuildControl__control56(__ctrl.Styles)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Grid lookup page-size popup: shadow off. Called only from __BuildControl__control61.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control62(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' The same False as the other pagers listed on the data view page-size helper.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Pager settings of the lookup's embedded grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control61(ByVal __ctrl as DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' A lone "{0}", so page 7 renders as "7".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings nested in the pager settings.
        __BuildControl__control62(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' The grid lookup's edit form popup is 300 px wide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control64(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewEditFormPopupSettings)
        ' 300 px wide edit form popup.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' The grid lookup's customization window is 250 px wide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewCustomizationWindowPopupSettings)
        ' 250 px wide customization window, 50 px narrower than the edit form.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Popup settings of the lookup's grid: edit form and customization window widths.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl as DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings)
        ' Edit form width: 300 px.
        __BuildControl__control64(__ctrl.EditForm)
        ' Customization window width: 250 px.
        __BuildControl__control65(__ctrl.CustomizationWindow)
    End Sub

    ''' <summary>
    ''' Settings for the grid inside the grid lookup: pager text, page-size popup shadow and popup
    ''' widths.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl as DevExpress.Web.ASPxGridLookup.GridViewProperties)
        ' Pager text and page-size shadow.
        __BuildControl__control61(__ctrl.SettingsPager)
        ' Popup widths.
        __BuildControl__control63(__ctrl.SettingsPopup)
    End Sub

    ''' <summary>
    ''' The grid uses two loading images: gvLoadingOnStatusBar.gif for the status bar and
    ''' Loading.gif for the main panel, both from the GridView folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Status-bar animation; the main panel uses the file in the next helper.
        __ctrl.Url = "~/App_Themes/Metropolis/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Grid lookup main loading image, GridView folder. Called only from __BuildControl__control66.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control68(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' GridView folder, since the lookup's dropdown is a grid.
        __ctrl.Url = "~/App_Themes/Metropolis/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Grid lookup's grid images: both loading images. Unlike the grid view's helper, it sets no
    ''' sprite path here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewImages)
        ' Status bar image.
        __BuildControl__control67(__ctrl.LoadingPanelOnStatusBar)
        ' Main loading image.
        __BuildControl__control68(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Grid lookup pager spacing: 0 px items and 0 px overall. Called only from
    ''' __BuildControl__control69.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control70(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Pager styles of the lookup's grid: forwards to Pager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewPagerStyles)
        ' Pager gets both spacings set to 0 px.
        __BuildControl__control70(__ctrl.Pager)
    End Sub

    ''' <summary>
    ''' Calendar border inside the lookup grid's editors. Called only from
    ''' __BuildControl__control72.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control73(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
        ' Silver, matching the date edit's calendar.
        __ctrl.BorderColor = System.Drawing.Color.Silver
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 1 px, the same width as the other silver calendar borders.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Forwards the calendar style to its Border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control72(ByVal __ctrl as DevExpress.Web.ASPxClasses.AppearanceStyleBase)
        ' The Border wrapper receives the silver solid 1 px settings.
        __BuildControl__control73(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' Editor styles of the lookup's grid: only the calendar is styled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        ' Calendar style within the editor styles.
        __BuildControl__control72(__ctrl.Calendar)
    End Sub

    ''' <summary>
    ''' Grid lookup skin. Its own editor parts use spacing 0 and the theme files. The embedded grid
    ''' is reached through GridViewProperties, GridViewImages, GridViewStylesPager and
    ''' GridViewStylesEditors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxGridLookup.ASPxGridLookup
        ' Cast to ASPxGridLookup.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        ' Spacing 0 on the lookup's own edit box, like the other drop-down editors.
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Settings for the grid inside the lookup: pager text and popup widths.
        __BuildControl__control60(__ctrl.GridViewProperties)
        ' Loading images for the embedded grid.
        __BuildControl__control66(__ctrl.GridViewImages)
        ' Pager spacing for the embedded grid.
        __BuildControl__control69(__ctrl.GridViewStylesPager)
        ' Calendar border for the embedded grid's editors.
        __BuildControl__control71(__ctrl.GridViewStylesEditors)
        ' Returns the lookup with its own parts and its grid themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Grid view page-size popup: shadow off. Called only from __BuildControl__control75.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control76(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' The same setting as the grid lookup's copy, kept in a separate method.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Grid view pager settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control75(ByVal __ctrl as DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' "{0}" alone, so page 12 renders as "12".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings under the pager settings.
        __BuildControl__control76(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' Grid view status-bar animation. Called only from __BuildControl__control77.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control78(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same file as the grid lookup's status-bar image.
        __ctrl.Url = "~/App_Themes/Metropolis/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Grid view main loading image. Called only from __BuildControl__control77.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' GridView folder animation.
        __ctrl.Url = "~/App_Themes/Metropolis/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Grid view Images: sprite path and both loading images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control77(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewImages)
        ' The grid view's sprite path is set only here, not on the control itself.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' Status bar first.
        __BuildControl__control78(__ctrl.LoadingPanelOnStatusBar)
        ' Then the main panel.
        __BuildControl__control79(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Grid view Styles: CSS postfix and path, the same values as set on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control80(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same {0} template as everywhere else.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Grid view pager spacing: 0 px for both. Called only from __BuildControl__control81.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control82(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Pager styles: forwards to Pager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control81(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewPagerStyles)
        ' Pager gets the 0 px spacing.
        __BuildControl__control82(__ctrl.Pager)
    End Sub

    ''' <summary>
    ''' Calendar border in the grid view's editors. Called only from __BuildControl__control84.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control85(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
        ' Silver.
        __ctrl.BorderColor = System.Drawing.Color.Silver
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 1 px.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Forwards the calendar style to Border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control84(ByVal __ctrl as DevExpress.Web.ASPxClasses.AppearanceStyleBase)
        ' Border gets the silver solid 1 px settings.
        __BuildControl__control85(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' Editor styles: only the calendar is styled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control83(ByVal __ctrl as DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        ' Calendar style within the grid view editor styles.
        __BuildControl__control84(__ctrl.Calendar)
    End Sub

    ''' <summary>
    ''' Grid view skin: pager text, sprite path and loading images, styles, pager spacing and the
    ''' silver calendar border for its editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxGridView.ASPxGridView
        ' Cast to ASPxGridView.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Pager text and page-size shadow.
        __BuildControl__control75(__ctrl.SettingsPager)
        ' Sprite path and loading images, through Images.
        __BuildControl__control77(__ctrl.Images)
        ' CSS postfix and path repeated on Styles.
        __BuildControl__control80(__ctrl.Styles)
        ' Pager spacing, through StylesPager.
        __BuildControl__control81(__ctrl.StylesPager)
        ' Calendar border, through StylesEditors.
        __BuildControl__control83(__ctrl.StylesEditors)
        ' Returns the grid view with all five sub-objects themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' The tail image ncTail.png in the Web folder is shared with the news control's items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control87(ByVal __ctrl as DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        ' The Web folder holds this PNG, and the news control's helper points at the same path.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/ncTail.png"
    End Sub

    ''' <summary>
    ''' Headline skin. The three positions are set by casting the number 1 to each enum, so the
    ''' result is whichever member has the value 1. The news control's item settings use the same
    ''' three values, so change both places together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxHeadline.ASPxHeadline
        ' Cast to ASPxHeadline.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        ' CType from an Integer to an enum does not check that 1 is a defined member. A value with
        ' no matching member would be stored as-is rather than rejected.
        __ctrl.DateHorizontalPosition = CType(1, DevExpress.Web.ASPxHeadline.DateHorizontalPosition)
        ' The same unchecked cast of 1, here for the vertical date position.
        __ctrl.DateVerticalPosition = CType(1, DevExpress.Web.ASPxHeadline.DateVerticalPosition)
        ' The same unchecked cast of 1 for the tail position.
        __ctrl.TailPosition = CType(1, DevExpress.Web.ASPxHeadline.TailPosition)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The tail image, set through the helper above.
        __BuildControl__control87(__ctrl.TailImage)
        ' Returns the headline with positions, files and tail image set.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Bottom border of the HTML editor's view area: 4 px solid, in the accent orange 255,136,0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl as DevExpress.Web.ASPxClasses.Border)
        ' Opaque orange 255,136,0. The same three components appear in the cloud control, captcha
        ' and scheduler.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(255,Integer), CType(136,Integer), CType(0,Integer))
        ' Solid style.
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 4 px, four times the width of the silver calendar borders.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(4.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' View-area style: forwards to its bottom border only. The other three sides are not touched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control90(ByVal __ctrl as DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        ' Only BorderBottom gets the orange line.
        __BuildControl__control91(__ctrl.BorderBottom)
    End Sub

    ''' <summary>
    ''' HTML editor Styles: postfix, CSS path and the view-area border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control89(ByVal __ctrl as DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' View area gets the orange bottom border.
        __BuildControl__control90(__ctrl.ViewArea)
    End Sub

    ''' <summary>
    ''' HTML editor loading image, HtmlEditor folder. Called only from __BuildControl__control92.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control93(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' HtmlEditor-folder animation, distinct from the Editors and Web copies.
        __ctrl.Url = "~/App_Themes/Metropolis/HtmlEditor/Loading.gif"
    End Sub

    ''' <summary>
    ''' HTML editor Images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control92(ByVal __ctrl as DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel reached through Images.
        __BuildControl__control93(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Turns off default images for the HTML editor's round panel parts, the same setting the
    ''' ASPxRoundPanel skin uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control94(ByVal __ctrl as DevExpress.Web.ASPxRoundPanel.RoundPanelParts)
        ' Default images off for these parts.
        __ctrl.ShowDefaultImages = False
    End Sub

    ''' <summary>
    ''' HTML editor skin. It sets CSS paths on both the control and its Styles object, and takes its
    ''' sprite path and loading image from the Images object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        ' Cast to ASPxHtmlEditor.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Styles: postfix, path and view-area border.
        __BuildControl__control89(__ctrl.Styles)
        ' Images: sprite path and loading image.
        __BuildControl__control92(__ctrl.Images)
        ' Round panel parts: default images off.
        __BuildControl__control94(__ctrl.PartsRoundPanel)
        ' Returns the HTML editor.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hyperlink skin: postfix and CSS path only, with no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxHyperLink
        ' Cast to ASPxHyperLink.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Image gallery loading image, Web folder. Called only from __BuildControl__control97.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control98(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web-folder animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Image gallery Images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl as DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        ' The gallery's sprite path is set only here, since the skin sets no file properties on
        ' the control.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __BuildControl__control98(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Image gallery pager spacing: 0 px for both. Called only from __BuildControl__control99.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control100(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Image gallery Styles: postfix, CSS path and pager spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control99(ByVal __ctrl as DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The Pager style inside Styles gets the 0 px spacing.
        __BuildControl__control100(__ctrl.Pager)
    End Sub

    ''' <summary>
    ''' Image gallery page-size popup: shadow off. Called only from __BuildControl__control101.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control102(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Image gallery pager settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control101(ByVal __ctrl as DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        ' "{0}" alone: page 4 shows as "4".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings nested under the pager settings.
        __BuildControl__control102(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' Image gallery skin: 8 px pager panel spacing, the sprite path and Web loading image, styles
    ''' with 0 px pager spacing, and pager text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        ' Cast to ASPxImageGallery.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        ' 8 px pager panel spacing, as in the data view.
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(8.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Images: sprite path and loading image.
        __BuildControl__control97(__ctrl.Images)
        ' Styles: CSS files and pager spacing.
        __BuildControl__control99(__ctrl.Styles)
        ' Pager settings: page-number format and page-size shadow.
        __BuildControl__control101(__ctrl.PagerSettings)
        ' Returns the gallery.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Image slider Images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control104(ByVal __ctrl as DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        ' Sprite template set on Images, not on the control.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Image slider Styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control105(ByVal __ctrl as DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template as the other controls.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Image slider skin. The control itself gets no CSS path; its Images and Styles objects carry
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        ' Cast to ASPxImageSlider.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        ' Images first, for the sprite path.
        __BuildControl__control104(__ctrl.Images)
        ' Then Styles, for the CSS files.
        __BuildControl__control105(__ctrl.Styles)
        ' Returns the slider.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label skin: postfix and CSS path only, like the hyperlink.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxLabel
        ' Cast to ASPxLabel.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' List box loading image, Editors folder. Called only from __BuildControl__control107.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control108(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Editors animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' List box skin: theme files and Editors loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxListBox
        ' Cast to ASPxListBox.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control108(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Loading panel image helper, Web folder. Called only from __BuildControl__control109.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control110(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Loading panel skin; the Web folder animation is set on its Image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        ' Cast to ASPxLoadingPanel.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The loading panel's image property is Image, not LoadingPanelImage as on the other
        ' controls.
        __BuildControl__control110(__ctrl.Image)
        ' Returns the loading panel.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Memo skin: the three theme-file properties only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxMemo
        ' Cast to ASPxMemo.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu loading image, Web folder. Called only from __BuildControl__control112.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control113(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Menu skin: automatic separators between all items, no item spacing and no sub-menu shadow.
    ''' The popup menu also turns off the shadow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxMenu.ASPxMenu
        ' Cast to ASPxMenu.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        ' A separator between all items, the All member of the menu's separator mode.
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
        ' 0 px between items, so the separators sit directly against each item.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Shadow off for sub-menus.
        __ctrl.ShowSubMenuShadow = False
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control113(__ctrl.LoadingPanelImage)
        ' Returns the menu.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Nav bar loading image, Web folder. Called only from __BuildControl__control114.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control115(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Nav bar skin with 1 px between groups.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxNavBar.ASPxNavBar
        ' Cast to ASPxNavBar.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' 1 px between groups, so three groups have 2 px of gaps in total.
        __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control115(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' News control tail image. Called only from __BuildControl__control117.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control118(ByVal __ctrl as DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        ' The same path as the headline's tail image.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/ncTail.png"
    End Sub

    ''' <summary>
    ''' News item layout: the date and tail positions plus the tail image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control117(ByVal __ctrl as DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        ' Same three positions as the headline skin, each the value 1 cast to its enum. Keep them
        ' equal to the headline values so headlines and news items lay out alike.
        __ctrl.DateVerticalPosition = CType(1, DevExpress.Web.ASPxHeadline.DateVerticalPosition)
        __ctrl.DateHorizontalPosition = CType(1, DevExpress.Web.ASPxHeadline.DateHorizontalPosition)
        __ctrl.TailPosition = CType(1, DevExpress.Web.ASPxHeadline.TailPosition)
        ' Tail image through the helper above.
        __BuildControl__control118(__ctrl.TailImage)
    End Sub

    ''' <summary>
    ''' News control back-to-top image, Web folder. Called only from __BuildControl__control116.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control119(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The news control's own back-to-top file, separate from the title index's tiGotoBack.png.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/ncGotoBack.png"
    End Sub

    ''' <summary>
    ''' News control page-size popup: shadow off. Called only from __BuildControl__control120.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control121(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' News control pager settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control120(ByVal __ctrl as DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        ' "{0}" alone: page 2 shows as "2".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings under the pager settings.
        __BuildControl__control121(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' News control loading image, Web folder. Called only from __BuildControl__control116.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control122(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' News control pager spacing: 0 px for both. Called only from __BuildControl__control116.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control123(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' News control skin: item layout, the back-to-top image ncGotoBack.png, pager text and
    ''' spacing, and the Web loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        ' Cast to ASPxNewsControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Item layout: date and tail positions plus tail image.
        __BuildControl__control117(__ctrl.ItemSettings)
        ' Back-to-top image.
        __BuildControl__control119(__ctrl.BackToTopImage)
        ' Pager text and page-size shadow.
        __BuildControl__control120(__ctrl.PagerSettings)
        ' Loading image.
        __BuildControl__control122(__ctrl.LoadingPanelImage)
        ' Pager spacing.
        __BuildControl__control123(__ctrl.PagerStyle)
        ' Returns the news control with five sub-objects themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Page control loading image, Web folder. Called only from __BuildControl__control124.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control125(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Page control skin: theme files and the Web loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTabControl.ASPxPageControl
        ' Cast to ASPxPageControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control125(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Standalone pager page-size popup: shadow off. Called only from __BuildControl__control126.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control127(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Standalone pager skin. Page number format and 0 px item spacing are set on the control
    ''' itself, not through a PagerStyle.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxPager.ASPxPager
        ' Cast to ASPxPager.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        ' "{0}" alone: page 5 shows as "5".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' 0 px between items, set directly on the pager.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Page-size settings taken straight from the pager.
        __BuildControl__control127(__ctrl.PageSizeItemSettings)
        ' Returns the pager.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pivot grid page-size popup: shadow off. Called only from __BuildControl__control129.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control130(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Pivot grid pager options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control129(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        ' "{0}" alone: page 9 shows as "9".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings under the pager options.
        __BuildControl__control130(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' Pivot grid loading-panel image, PivotGrid folder. Called only from
    ''' __BuildControl__control131.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control132(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same path as the Images.LoadingPanel helper below. The two are set through different
        ' objects.
        __ctrl.Url = "~/App_Themes/Metropolis/PivotGrid/Loading.gif"
    End Sub

    ''' <summary>
    ''' Pivot grid loading-panel options: forwards to their Image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control131(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
        ' The options' Image gets the PivotGrid animation.
        __BuildControl__control132(__ctrl.Image)
    End Sub

    ''' <summary>
    ''' pgTVNodeLoading.gif is the pivot grid's tree node loading image; the main panel uses
    ''' Loading.gif from the same folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control134(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        ' PivotGrid folder, for tree node loading.
        __ctrl.Url = "~/App_Themes/Metropolis/PivotGrid/pgTVNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' Pivot grid Images.LoadingPanel, PivotGrid folder. Called only from
    ''' __BuildControl__control133.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control135(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same file as the options helper above.
        __ctrl.Url = "~/App_Themes/Metropolis/PivotGrid/Loading.gif"
    End Sub

    ''' <summary>
    ''' Pivot grid Images: sprite path, tree node image and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control133(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' The pivot grid's sprite path is set only here.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' Tree node loading image.
        __BuildControl__control134(__ctrl.TreeViewNodeLoadingPanel)
        ' Main loading image.
        __BuildControl__control135(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Pivot grid Styles: postfix and CSS path, the only place this skin sets them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control136(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template as elsewhere.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Pivot grid pager spacing: 0 px for both. Called only from __BuildControl__control137.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control138(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 0 px between items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 0 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Pivot grid pager styles: forwards to Pager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control137(ByVal __ctrl as DevExpress.Web.ASPxPivotGrid.PivotGridPagerStyles)
        ' Pager gets the 0 px spacing.
        __BuildControl__control138(__ctrl.Pager)
    End Sub

    ''' <summary>
    ''' Pivot grid skin. It has no CSS path on the control itself; its Styles object carries it, and
    ''' the loading image is set both through OptionsLoadingPanel and through Images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        ' Cast to ASPxPivotGrid.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        ' Pager text and page-size shadow.
        __BuildControl__control129(__ctrl.OptionsPager)
        ' Loading image through OptionsLoadingPanel.
        __BuildControl__control131(__ctrl.OptionsLoadingPanel)
        ' Sprite path and both images through Images.
        __BuildControl__control133(__ctrl.Images)
        ' CSS postfix and path through Styles.
        __BuildControl__control136(__ctrl.Styles)
        ' Pager spacing through StylesPager.
        __BuildControl__control137(__ctrl.StylesPager)
        ' Returns the pivot grid.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Popup control loading image, Web folder. Called only from __BuildControl__control139.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control140(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Popup control header: 12 px image spacing. Called only from __BuildControl__control139.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl as DevExpress.Web.ASPxPopupControl.PopupWindowStyle)
        ' 12 px.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(12.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Popup control skin, with a 12 px header image spacing that matches the dock panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        ' Cast to ASPxPopupControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image.
        __BuildControl__control140(__ctrl.LoadingPanelImage)
        ' HeaderStyle is on the control itself here, while the dock panel reaches its header
        ' through Styles.
        __BuildControl__control141(__ctrl.HeaderStyle)
        ' Returns the popup control.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Popup menu loading image, Web folder. Called only from __BuildControl__control142.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control143(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Popup menu skin. It turns off the sub-menu shadow but sets no automatic separators and no
    ''' item spacing, unlike the menu skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxMenu.ASPxPopupMenu
        ' Cast to ASPxPopupMenu.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        ' Shadow off.
        __ctrl.ShowSubMenuShadow = False
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control143(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Progress bar skin: 23 px high with the position text hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxProgressBar
        ' Cast to ASPxProgressBar.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        ' Position text hidden.
        __ctrl.ShowPosition = False
        ' 23 px high.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(23.0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CustomDisplayFormat = ""
        __ctrl.CssPostfix = "Metropolis"
        ' Postfix and CSS path only, with no sprite path.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Returns the progress bar.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Radio button skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxRadioButton
        ' Cast to ASPxRadioButton.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Radio button list skin, with the same three properties as the radio button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        ' Cast to ASPxRadioButtonList.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Rating items are 31 x 31 px and drawn from rcMapImage.png. Keep this size in step with the
    ''' picture if either one changes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        ' Cast to ASPxRatingControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        ' 31 px per item across, so five items take 5 × 31 = 155 px of item width.
        __ctrl.ItemWidth = 31
        ' 31 px high, the same as the width.
        __ctrl.ItemHeight = 31
        ' The image map PNG in the Web folder. This skin sets no CSS postfix or path.
        __ctrl.ImageMapUrl = "~/App_Themes/Metropolis/Web/rcMapImage.png"
        ' Returns the rating control.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ribbon Images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control149(ByVal __ctrl as DevExpress.Web.ASPxRibbon.RibbonImages)
        ' Sprite template on Images.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Ribbon Styles: CSS path and postfix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control150(ByVal __ctrl as DevExpress.Web.ASPxRibbon.RibbonStyles)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' The same "Metropolis" postfix as elsewhere.
        __ctrl.CssPostfix = "Metropolis"
    End Sub

    ''' <summary>
    ''' Ribbon skin, set entirely through Images and Styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxRibbon.ASPxRibbon
        ' Cast to ASPxRibbon.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
        ' Images first.
        __BuildControl__control149(__ctrl.Images)
        ' Then Styles.
        __BuildControl__control150(__ctrl.Styles)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Round panel skin. The group box caption is offset by -16 px vertically, and the sign
    ''' matters. Default images are off, so the panel's look comes from the theme's CSS and sprite
    ''' files.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        ' Cast to ASPxRoundPanel.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        ' -16 px vertical offset for the group box caption.
        __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-16.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Default images off, as for the HTML editor's round panel parts.
        __ctrl.ShowDefaultImages = False
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Returns the round panel.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Day view time cells: white. Called only from __BuildControl__control155.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control156(ByVal __ctrl as DevExpress.Web.ASPxScheduler.CellBodyStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Day view styles: forwards to TimeCellBody.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control155(ByVal __ctrl as DevExpress.Web.ASPxScheduler.DayViewStyles)
        ' TimeCellBody gets the white background.
        __BuildControl__control156(__ctrl.TimeCellBody)
    End Sub

    ''' <summary>
    ''' Day view: forwards to its styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control154(ByVal __ctrl as DevExpress.Web.ASPxScheduler.DayView)
        ' DayViewStyles.
        __BuildControl__control155(__ctrl.DayViewStyles)
    End Sub

    ''' <summary>
    ''' Work week time cells: white. Called only from __BuildControl__control158.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control159(ByVal __ctrl as DevExpress.Web.ASPxScheduler.CellBodyStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Work week styles: forwards to TimeCellBody.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control158(ByVal __ctrl as DevExpress.Web.ASPxScheduler.WorkWeekViewStyles)
        ' TimeCellBody gets the white background.
        __BuildControl__control159(__ctrl.TimeCellBody)
    End Sub

    ''' <summary>
    ''' Work week view: forwards to its styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control157(ByVal __ctrl as DevExpress.Web.ASPxScheduler.WorkWeekView)
        ' WorkWeekViewStyles.
        __BuildControl__control158(__ctrl.WorkWeekViewStyles)
    End Sub

    ''' <summary>
    ''' Week view date cells: white. Called only from __BuildControl__control161.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control162(ByVal __ctrl as DevExpress.Web.ASPxScheduler.CellBodyStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Week view styles: forwards to DateCellBody.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control161(ByVal __ctrl as DevExpress.Web.ASPxScheduler.WeekViewStyles)
        ' DateCellBody gets the white background.
        __BuildControl__control162(__ctrl.DateCellBody)
    End Sub

    ''' <summary>
    ''' Week view: forwards to its styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control160(ByVal __ctrl as DevExpress.Web.ASPxScheduler.WeekView)
        ' WeekViewStyles.
        __BuildControl__control161(__ctrl.WeekViewStyles)
    End Sub

    ''' <summary>
    ''' Month view date cells: white. Called only from __BuildControl__control164.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control165(ByVal __ctrl as DevExpress.Web.ASPxScheduler.CellBodyStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Month view styles: forwards to DateCellBody.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control164(ByVal __ctrl as DevExpress.Web.ASPxScheduler.MonthViewStyles)
        ' DateCellBody gets the white background.
        __BuildControl__control165(__ctrl.DateCellBody)
    End Sub

    ''' <summary>
    ''' Month view: forwards to its styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control163(ByVal __ctrl as DevExpress.Web.ASPxScheduler.MonthView)
        ' MonthViewStyles.
        __BuildControl__control164(__ctrl.MonthViewStyles)
    End Sub

    ''' <summary>
    ''' Timeline cells: white. Called only from __BuildControl__control167.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control168(ByVal __ctrl as DevExpress.Web.ASPxScheduler.CellBodyStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Timeline styles: forwards to TimelineCellBody.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control167(ByVal __ctrl as DevExpress.Web.ASPxScheduler.TimelineViewStyles)
        ' TimelineCellBody gets the white background.
        __BuildControl__control168(__ctrl.TimelineCellBody)
    End Sub

    ''' <summary>
    ''' Timeline view: forwards to its styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control166(ByVal __ctrl as DevExpress.Web.ASPxScheduler.TimelineView)
        ' TimelineViewStyles.
        __BuildControl__control167(__ctrl.TimelineViewStyles)
    End Sub

    ''' <summary>
    ''' Every view gets a white cell body. Day and work week use TimeCellBody, week and month use
    ''' DateCellBody, and timeline uses TimelineCellBody. A view left out of this list keeps its
    ''' default background.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control153(ByVal __ctrl as DevExpress.Web.ASPxScheduler.SchedulerViewRepository)
        ' Day view.
        __BuildControl__control154(__ctrl.DayView)
        ' Work week view.
        __BuildControl__control157(__ctrl.WorkWeekView)
        ' Week view.
        __BuildControl__control160(__ctrl.WeekView)
        ' Month view.
        __BuildControl__control163(__ctrl.MonthView)
        ' Timeline view, the fifth and last.
        __BuildControl__control166(__ctrl.TimelineView)
    End Sub

    ''' <summary>
    ''' Scheduler selection in the accent orange 255,136,0, the same colour as the cloud control,
    ''' captcha background and HTML editor border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control169(ByVal __ctrl as DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        ' Opaque 255,136,0, FF8800 in hex.
        __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(255,Integer), CType(136,Integer), CType(0,Integer))
        __ctrl.CssPostfix = "Metropolis"
        ' Styles carries the CSS path for the scheduler.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Scheduler loading image, Scheduler folder. Called only from __BuildControl__control170.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control171(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Scheduler-folder animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Scheduler/Loading.gif"
    End Sub

    ''' <summary>
    ''' Scheduler Images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control170(ByVal __ctrl as DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' The scheduler's sprite path is set only here.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel reached through Images.
        __BuildControl__control171(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Scheduler skin. The control itself gets no CSS path or postfix; its Styles object carries
    ''' them, and its Images object carries the sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.ASPxScheduler
        ' Cast to ASPxScheduler.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxScheduler)
        ' White cell backgrounds for the five views.
        __BuildControl__control153(__ctrl.Views)
        ' Selection colour, postfix and CSS path.
        __BuildControl__control169(__ctrl.Styles)
        ' Sprite path and loading image.
        __BuildControl__control170(__ctrl.Images)
        ' Returns the scheduler.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Site map control skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl
        ' Cast to ASPxSiteMapControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Spell checker loading image, SpellChecker folder. Called only from
    ''' __BuildControl__control173.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' SpellChecker-folder animation.
        __ctrl.Url = "~/App_Themes/Metropolis/SpellChecker/Loading.gif"
    End Sub

    ''' <summary>
    ''' Spell checker skin: theme files and its own loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker
        ' Cast to ASPxSpellChecker.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control174(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Spin edit skin: spacing 0 and the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxSpinEdit
        ' Cast to ASPxSpinEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        ' Spacing 0, as in the other drop-down editors.
        __ctrl.Spacing = 0
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Splitter Styles: postfix and CSS path, the same values as on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control177(ByVal __ctrl as DevExpress.Web.ASPxSplitter.SplitterStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Splitter Images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl as DevExpress.Web.ASPxSplitter.SplitterImages)
        ' The sprite template is set here, not on the control.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Splitter skin with 12 px separators. CSS paths are set on both the control and its Styles
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxSplitter.ASPxSplitter
        ' Cast to ASPxSplitter.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        ' 12 px separators.
        __ctrl.SeparatorSize = New System.Web.UI.WebControls.Unit(12.0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Styles repeats the postfix and path.
        __BuildControl__control177(__ctrl.Styles)
        ' Images carries the sprite path.
        __BuildControl__control178(__ctrl.Images)
        ' Returns the splitter.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tab control skin: the three theme-file properties, with no loading image, unlike the page
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTabControl.ASPxTabControl
        ' Cast to ASPxTabControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTextBox
        ' Cast to ASPxTextBox.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Time edit skin: the three theme-file properties, with no Spacing assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTimeEdit
        ' Cast to ASPxTimeEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Title index back-to-top image. Called only from __BuildControl__control182.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control183(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' tiGotoBack.png, separate from the news control's ncGotoBack.png.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/tiGotoBack.png"
    End Sub

    ''' <summary>
    ''' Title index loading image, Web folder. Called only from __BuildControl__control182.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control184(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Index panel centred.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control185(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
        ' Centre alignment.
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
    End Sub

    ''' <summary>
    ''' The index panel separator is a 1 px high silver bar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control186(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        ' 1 px high.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Silver fill.
        __ctrl.BackColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' Title index group content has 12 px padding on all four sides.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control188(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
        ' Padding sets all four sides at once. 12 px each adds 24 px across and 24 px down around
        ' the content.
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(12.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Group content style: forwards to its Paddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl as DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        ' Paddings get 12 px on every side.
        __BuildControl__control188(__ctrl.Paddings)
    End Sub

    ''' <summary>
    ''' Title index skin. The theme supplies the fixed English text "Back to Top" together with the
    ''' tiGotoBack.png image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        ' Cast to ASPxTitleIndex.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' A fixed string, so every page using this theme shows this same text.
        __ctrl.BackToTopText = "Back to Top"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Back-to-top image.
        __BuildControl__control183(__ctrl.BackToTopImage)
        ' Loading image.
        __BuildControl__control184(__ctrl.LoadingPanelImage)
        ' Index panel alignment.
        __BuildControl__control185(__ctrl.IndexPanelStyle)
        ' Separator height and colour.
        __BuildControl__control186(__ctrl.IndexPanelSeparatorStyle)
        ' Group content padding.
        __BuildControl__control187(__ctrl.GroupContentStyle)
        ' Returns the title index with its five sub-objects themed.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Token box loading image, Editors folder. Called only from __BuildControl__control189.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control190(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Editors animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Token box skin: no shadow and spacing 0, like the other drop-down editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTokenBox
        ' Cast to ASPxTokenBox.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        ' Shadow off.
        __ctrl.ShowShadow = False
        ' Spacing 0.
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image through the helper above.
        __BuildControl__control190(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Track bar skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxTrackBar
        ' Cast to ASPxTrackBar.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tree list settings: tree lines off. Called only from __BuildControl__control192.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control193(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListSettings)
        ' Lines off, as in the tree view and the file manager folders.
        __ctrl.ShowTreeLines = False
    End Sub

    ''' <summary>
    ''' Tree list page-size popup: shadow off. Called only from __BuildControl__control194.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control195(ByVal __ctrl as DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' Shadow off.
        __ctrl.ShowPopupShadow = False
    End Sub

    ''' <summary>
    ''' Tree list pager settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control194(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        ' "{0}" alone: page 6 shows as "6".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Page-size settings under the pager settings.
        __BuildControl__control195(__ctrl.PageSizeItemSettings)
    End Sub

    ''' <summary>
    ''' Tree list loading image, TreeList folder. Called only from __BuildControl__control196.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control197(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' TreeList-folder animation.
        __ctrl.Url = "~/App_Themes/Metropolis/TreeList/Loading.gif"
    End Sub

    ''' <summary>
    ''' Tree list Images: sprite path and loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListImages)
        ' The tree list's sprite path is set only here.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' LoadingPanel reached through Images.
        __BuildControl__control197(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Tree list Styles: postfix and CSS path, repeating the control's values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl as DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' The tree list pager uses 1 px for both spacings, while every other pager in this theme uses
    ''' 0 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyle)
        ' 1 px between pager items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' 1 px around the pager.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Tree list pager styles: forwards to Pager. The parameter type is PagerStyles, not the grid's
    ''' GridViewPagerStyles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl as DevExpress.Web.ASPxPager.PagerStyles)
        ' Pager gets the 1 px spacing.
        __BuildControl__control200(__ctrl.Pager)
    End Sub

    ''' <summary>
    ''' Tree list editors' calendar border. Called only from __BuildControl__control202.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control203(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
        ' Silver.
        __ctrl.BorderColor = System.Drawing.Color.Silver
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 1 px.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Forwards the calendar style to Border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control202(ByVal __ctrl as DevExpress.Web.ASPxClasses.AppearanceStyleBase)
        ' Border gets the silver solid 1 px settings.
        __BuildControl__control203(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' Tree list editor styles. The parameter type is EditorStyles, not the grid's
    ''' GridViewEditorStyles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control201(ByVal __ctrl as DevExpress.Web.ASPxEditors.EditorStyles)
        ' Calendar style within the editor styles.
        __BuildControl__control202(__ctrl.Calendar)
    End Sub

    ''' <summary>
    ''' Tree list skin: tree lines off, pager text and 1 px pager spacing, sprite path and loading
    ''' image, styles, and the silver calendar border for its editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTreeList.ASPxTreeList
        ' Cast to ASPxTreeList.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        ' Tree lines off.
        __BuildControl__control193(__ctrl.Settings)
        ' Pager text and page-size shadow.
        __BuildControl__control194(__ctrl.SettingsPager)
        ' Sprite path and loading image.
        __BuildControl__control196(__ctrl.Images)
        ' CSS postfix and path repeated on Styles.
        __BuildControl__control198(__ctrl.Styles)
        ' 1 px pager spacing.
        __BuildControl__control199(__ctrl.StylesPager)
        ' Silver calendar border.
        __BuildControl__control201(__ctrl.StylesEditors)
        ' Returns the tree list.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tree view node loading image. Called only from __BuildControl__control205.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control206(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The Web folder's node animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/tvNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' Tree view main loading image. Called only from __BuildControl__control205.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control207(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' Web animation.
        __ctrl.Url = "~/App_Themes/Metropolis/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Tree view images: tvNodeLoading.gif while a node loads and Loading.gif for the whole
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control205(ByVal __ctrl as DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' Sprite path on Images.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' Node image.
        __BuildControl__control206(__ctrl.NodeLoadingPanel)
        ' Main image.
        __BuildControl__control207(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Tree view Styles: postfix and CSS path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control208(ByVal __ctrl as DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Tree view skin with tree lines off. CSS paths come only from its Styles object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxTreeView.ASPxTreeView
        ' Cast to ASPxTreeView.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        ' Lines off, set directly on the control.
        __ctrl.ShowTreeLines = False
        ' Images: sprite path and both loading images.
        __BuildControl__control205(__ctrl.Images)
        ' Styles: postfix and CSS path.
        __BuildControl__control208(__ctrl.Styles)
        ' Returns the tree view.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Upload control skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        ' Cast to ASPxUploadControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Validation summary skin: CSS path and postfix only, with no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxValidationSummary
        ' Cast to ASPxValidationSummary.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.CssPostfix = "Metropolis"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Skin for the scheduler's MonthEdit: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        ' Cast to the scheduler's MonthEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Skin for the scheduler's RecurrenceTypeEdit: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
        ' Cast to the scheduler's RecurrenceTypeEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Document map Styles: postfix and CSS path, repeating the control's values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control214(ByVal __ctrl as DevExpress.XtraReports.Web.ReportDocumentMapStyles)
        __ctrl.CssPostfix = "Metropolis"
        ' The same template.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' The document map's images are of type TreeViewImages, so they take the same sprite template
    ''' as the tree view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl as DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' The same sprite template as the tree view.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Document map skin: CSS files on the control and on Styles, sprite path on Images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportDocumentMap
        ' Cast to ReportDocumentMap.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Styles.
        __BuildControl__control214(__ctrl.Styles)
        ' Images, of tree view type.
        __BuildControl__control215(__ctrl.Images)
        ' Returns the document map.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Parameters panel skin: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportParametersPanel
        ' Cast to ReportParametersPanel.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No cell spacing inside the report toolbar's combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control219(ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)
        ' 0 cell spacing.
        __ctrl.CellSpacing = 0
    End Sub

    ''' <summary>
    ''' Report toolbar Styles: postfix, CSS path and the combo box style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control218(ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarStyles)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Combo box style: cell spacing 0.
        __BuildControl__control219(__ctrl.ComboBoxStyle)
    End Sub

    ''' <summary>
    ''' Report toolbar Images: sprite path only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control220(ByVal __ctrl as DevExpress.XtraReports.Web.ReportToolbarImages)
        ' Sprite template on Images.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Report toolbar skin, set entirely through its Styles and Images objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportToolbar
        ' Cast to ReportToolbar.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        ' Styles.
        __BuildControl__control218(__ctrl.Styles)
        ' Images.
        __BuildControl__control220(__ctrl.Images)
        ' Returns the toolbar.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Report viewer loading image, XtraReports folder. Called only from
    ''' __BuildControl__control221.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control222(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        ' The same file as the document viewer's.
        __ctrl.Url = "~/App_Themes/Metropolis/XtraReports/Loading.gif"
    End Sub

    ''' <summary>
    ''' Paddings of 14 px left and right and 10 px top and bottom. With the 1 px border set below,
    ''' the panel is 30 px wider (14+14+1+1) and 22 px taller (10+10+1+1) than its content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control224(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
        ' Left 14 px.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Top 10 px.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Right 14 px, matching the left.
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Bottom 10 px, matching the top.
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Solid 1 px border in grey 195,195,195 (#C3C3C3) around the report viewer's loading panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control225(ByVal __ctrl as DevExpress.Web.ASPxClasses.BorderWrapper)
        ' Equal components give a neutral grey. Each 195 is C3 in hex, lighter than the 178 grey
        ' of the form layout captions.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(195,Integer), CType(195,Integer), CType(195,Integer))
        ' Solid style.
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' 1 px width, counted in the size sums on the padding helper.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Report viewer loading panel, styled here rather than only through CSS: white background,
    ''' Segoe UI at 12 px, and text in 51,51,51 (#333333). Font.Names lists only Segoe UI, so where
    ''' that font is missing the browser falls back to its own default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control223(ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' White background.
        __ctrl.BackColor = System.Drawing.Color.White
        ' An array with a single name, so no other family is named as a fallback.
        __ctrl.Font.Names = New String() {"Segoe UI"}
        ' FontUnit built from a Unit in pixels, so this is 12 px rather than 12 points.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(12.0,System.Web.UI.WebControls.UnitType.Pixel))
        ' Equal components 51 give a dark grey, 33 in hex for each channel.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(51,Integer), CType(51,Integer), CType(51,Integer))
        ' Paddings: 14 px left and right, 10 px top and bottom.
        __BuildControl__control224(__ctrl.Paddings)
        ' Border: grey, solid, 1 px.
        __BuildControl__control225(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' Report viewer skin: CSS paths, the XtraReports loading image and the loading panel style
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraReports.Web.ReportViewer
        ' Cast to ReportViewer.
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Loading image.
        __BuildControl__control222(__ctrl.LoadingPanelImage)
        ' Loading panel style: background, font, padding and border.
        __BuildControl__control223(__ctrl.LoadingPanelStyle)
        ' Returns the report viewer.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Chart skin. It sets the loading image URL directly on LoadingPanelImage instead of through a
    ''' helper; the result is the same Url assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.XtraCharts.Web.WebChartControl
        ' Cast to WebChartControl.
        __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
        ' Chart-folder animation. It relies on LoadingPanelImage returning an object whose Url can
        ' be set.
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/Metropolis/Chart/Loading.gif"
        __ctrl.CssPostfix = "Metropolis"
        ' No sprite path for the chart.
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        ' Returns the chart.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Skin for the scheduler's WeekDaysEdit: the three theme-file properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit
        ' Cast to the scheduler's WeekDaysEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Skin for the scheduler's WeekOfMonthEdit, the last of the 68 build functions registered in
    ''' the constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228(ByVal ctrl as System.Web.UI.Control) as System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
        ' Cast to the scheduler's WeekOfMonthEdit.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        __ctrl.CssPostfix = "Metropolis"
        __ctrl.CssFilePath = "~/App_Themes/Metropolis/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Metropolis/{0}/sprite.css"
        ' Returns the week-of-month editor after the three theme-file properties are set.
        Return __ctrl
    End Function

End Class
End Namespace

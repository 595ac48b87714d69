' Gives DevExpress web controls an iOS look as an ASP.NET page theme. The constructor fills a skin
' table keyed by skin key and a list of theme style sheets, and the framework reads both back
' through the overridden ControlSkins and LinkedStyleSheets properties. Each table entry pairs a
' control type with a delegate to one build function, which receives a control that already
' exists, casts it to that type, sets theme paths, a CSS postfix and sizes, and returns the same
' instance. Smaller Sub helpers each set one value on a calendar, loading-panel or image style
' object. The properties only hand back what the constructor stored, so all skin and sheet content
' must be in place by the end of construction.
Option Strict On

Imports System.Web
Imports System.Web.UI
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxGridView
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class iOS
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Does all setup for a theme instance in a fixed order: it creates the skin table, stores the
    ''' style sheet list, registers 75 skins and then sets the initialization flag.
    ''' </summary>
    Public Sub New()
        ' The initial size of 75 equals the number of skin registrations that follow.
        ' HybridDictionary starts as a small list only for small sizes, so at this size it is
        ' created as a hash table from the start rather than switching over while entries are
        ' added.
        __controlSkins = New System.Collections.Specialized.HybridDictionary(75)
        ' Paths are app-relative ("~") and point into per-component folders of the theme. Most
        ' folders give both a sprite.css and a styles.css, while Chart and SpellChecker give only
        ' styles.css and Web adds an extra HESprite.css. The browser gives later rules of equal
        ' specificity precedence, so reordering this list can change which rule wins.
        __linkedStyleSheets = New String() {
        "~/App_Themes/iOS/Chart/styles.css" _
        ,
        "~/App_Themes/iOS/Editors/sprite.css" _
        ,
        "~/App_Themes/iOS/Editors/styles.css" _
        ,
        "~/App_Themes/iOS/GridView/sprite.css" _
        ,
        "~/App_Themes/iOS/GridView/styles.css" _
        ,
        "~/App_Themes/iOS/HtmlEditor/sprite.css" _
        ,
        "~/App_Themes/iOS/HtmlEditor/styles.css" _
        ,
        "~/App_Themes/iOS/PivotGrid/sprite.css" _
        ,
        "~/App_Themes/iOS/PivotGrid/styles.css" _
        ,
        "~/App_Themes/iOS/Scheduler/sprite.css" _
        ,
        "~/App_Themes/iOS/Scheduler/styles.css" _
        ,
        "~/App_Themes/iOS/SpellChecker/styles.css" _
        ,
        "~/App_Themes/iOS/TreeList/sprite.css" _
        ,
        "~/App_Themes/iOS/TreeList/styles.css" _
        ,
        "~/App_Themes/iOS/Web/HESprite.css" _
        ,
        "~/App_Themes/iOS/Web/sprite.css" _
        ,
        "~/App_Themes/iOS/Web/styles.css" _
        ,
        "~/App_Themes/iOS/XtraReports/sprite.css" _
        ,
        "~/App_Themes/iOS/XtraReports/styles.css"
        }
        ' Each registration stores a ControlSkin under a skin key field. The ControlSkin records
        ' the control type and wraps the matching build function in a ControlSkinDelegate, so
        ' applying the skin passes the page's control to that function. The indexer set replaces
        ' an existing value, so two registrations sharing one key would keep only the later one.
        __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control2))
        __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control3))
        __controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control4))
        __controlSkins(__BuildControl__control10_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control10))
        __controlSkins(__BuildControl__control13_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control13))
        ' CheckBox is registered twice, under separate key fields and with separate build
        ' functions. The dictionary key, not the type, decides which entry is found. The same
        ' holds for the paired GridView, PageControl, PopupControl and TabControl entries below.
        __controlSkins(__BuildControl__control20_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control20))
        __controlSkins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control21))
        __controlSkins(__BuildControl__control26_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control26))
        __controlSkins(__BuildControl__control31_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control31))
        __controlSkins(__BuildControl__control43_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control43))
        __controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control44))
        __controlSkins(__BuildControl__control47_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control47))
        __controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control55))
        __controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control59))
        __controlSkins(__BuildControl__control60_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control60))
        __controlSkins(__BuildControl__control65_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control65))
        __controlSkins(__BuildControl__control69_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control69))
        __controlSkins(__BuildControl__control70_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control70))
        __controlSkins(__BuildControl__control75_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control75))
        __controlSkins(__BuildControl__control81_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control81))
        __controlSkins(__BuildControl__control82_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control82))
        __controlSkins(__BuildControl__control99_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control99))
        __controlSkins(__BuildControl__control112_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control112))
        __controlSkins(__BuildControl__control121_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control121))
        __controlSkins(__BuildControl__control125_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control125))
        __controlSkins(__BuildControl__control132_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control132))
        __controlSkins(__BuildControl__control133_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control133))
        __controlSkins(__BuildControl__control139_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control139))
        __controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control142))
        __controlSkins(__BuildControl__control143_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control143))
        __controlSkins(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control146))
        __controlSkins(__BuildControl__control148_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control148))
        __controlSkins(__BuildControl__control149_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control149))
        __controlSkins(__BuildControl__control154_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control154))
        __controlSkins(__BuildControl__control157_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control157))
        __controlSkins(__BuildControl__control171_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control171))
        __controlSkins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control172))
        __controlSkins(__BuildControl__control176_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control176))
        __controlSkins(__BuildControl__control178_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control178))
        __controlSkins(__BuildControl__control188_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control188))
        __controlSkins(__BuildControl__control191_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control191))
        __controlSkins(__BuildControl__control194_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control194))
        __controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control200))
        __controlSkins(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control201))
        __controlSkins(__BuildControl__control202_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control202))
        __controlSkins(__BuildControl__control205_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control205))
        __controlSkins(__BuildControl__control206_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control206))
        __controlSkins(__BuildControl__control209_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control209))
        __controlSkins(__BuildControl__control213_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control213))
        __controlSkins(__BuildControl__control231_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxSchedulerPopupForm), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control231))
        __controlSkins(__BuildControl__control232_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxSchedulerPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control232))
        __controlSkins(__BuildControl__control233_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control233))
        __controlSkins(__BuildControl__control251_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control251))
        __controlSkins(__BuildControl__control253_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control253))
        __controlSkins(__BuildControl__control255_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control255))
        __controlSkins(__BuildControl__control257_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control257))
        __controlSkins(__BuildControl__control259_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control259))
        __controlSkins(__BuildControl__control261_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control261))
        __controlSkins(__BuildControl__control262_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control262))
        __controlSkins(__BuildControl__control263_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control263))
        __controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control274))
        __controlSkins(__BuildControl__control277_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control277))
        __controlSkins(__BuildControl__control278_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control278))
        __controlSkins(__BuildControl__control286_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control286))
        __controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control291))
        __controlSkins(__BuildControl__control293_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control293))
        __controlSkins(__BuildControl__control294_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control294))
        __controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control295))
        ' Report viewer parts, the chart control and the scheduler sub-editors go through the same
        ' table as the editors. Their build functions take a plain Control and cast it, so a
        ' control of any other type reaching one of them would fail the CType with an
        ' InvalidCastException.
        __controlSkins(__BuildControl__control296_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control296))
        __controlSkins(__BuildControl__control298_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control298))
        __controlSkins(__BuildControl__control299_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control299))
        __controlSkins(__BuildControl__control302_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control302))
        __controlSkins(__BuildControl__control304_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control304))
        __controlSkins(__BuildControl__control306_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control306))
        __controlSkins(__BuildControl__control307_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control307))
        ' The flag is written only while it is still False, so later constructions leave it True,
        ' and nothing here sets it back to False.
        If __initialized = False Then
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Gives the theme's own folder as the base for the theme's app-relative paths. Every path in
    ''' the style sheet list and in the build functions starts with this same prefix, so renaming
    ''' the theme folder means changing all of them together.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/iOS/"
        End Get
    End Property

    ''' <summary>
    ''' Returns the table field itself, not a new collection, so a change made through the returned
    ''' IDictionary changes what later skin lookups on this instance find.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property

    ''' <summary>
    ''' Hands back the same array on every call. The framework reads it to add one stylesheet link
    ''' per entry to the page header, in array order.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return __linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' Builds the ASPxButton skin. CType throws InvalidCastException if the control is not an
    ''' ASPxButton or a subclass of it. Otherwise the same instance is returned, now carrying the
    ''' theme's sprite and style sheet paths, the iOS class postfix and a fixed height.
    ''' </summary>
    Private Function __BuildControl__control2(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)
        ' The {0} slot is filled by the control, so one pattern reaches a per-component folder
        ' such as Editors or Web from the style sheet list instead of naming a single folder here.
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        ' The postfix is appended to the CSS class names the control renders, so its markup
        ' matches class rules written with that suffix in the theme's style sheets.
        __ctrl.CssPostfix = "iOS"
        ' The ! suffix makes 29.0 a Single literal, which widens to the Double the Unit
        ' constructor takes, giving a height of 29 pixels for every control this skin reaches.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(29.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Follows the button pattern for ASPxButtonEdit, with the same two path patterns and the same
    ''' postfix. It sets no height and sets Spacing instead.
    ''' </summary>
    Private Function __BuildControl__control3(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl as DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' Spacing is a Unit. The Integer 0 reaches it through Unit's widening conversion from
        ' Int32, which yields 0 pixels, and Option Strict On allows this because the conversion is
        ' widening.
        __ctrl.Spacing = 0
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets 10 pixels of spacing on the calendar header/footer style it is given. Unlike the build
    ''' functions it returns nothing and changes the object in place, so the caller must already
    ''' hold the style instance to be changed.
    ''' </summary>
    Private Sub __BuildControl__control5(ByVal __ctrl as DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(10.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Same shape as the previous helper but with 12 pixels. Two header/footer style objects of the
    ''' same type can therefore end up with different spacing, depending on which helper receives
    ''' them.
    ''' </summary>
    Private Sub __BuildControl__control6(ByVal __ctrl as DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(12.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets an image spacing of 5 pixels on a loading-panel style. Like the other Sub helpers, it
    ''' acts only on the object it is handed and keeps no reference to it.
    ''' </summary>
    Private Sub __BuildControl__control7(ByVal __ctrl as DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Points an image's Url at Loading.gif in the theme's Editors folder. The value stays an
    ''' app-relative "~" path here and is not resolved to an absolute URL by this helper.
    ''' </summary>
    Private Sub __BuildControl__control8(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the month/year spacing of a calendar fast-navigation style. Unit(0, Pixel) is an
    ''' explicit zero-pixel value that IsEmpty reports as not empty, unlike Unit.Empty, so the zero
    ''' is stored as a real setting.
    ''' </summary>
    Private Sub __BuildControl__control9(ByVal __ctrl as DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

End Class

End Namespace

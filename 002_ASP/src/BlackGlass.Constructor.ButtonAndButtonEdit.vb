Namespace ASP
Partial Public Class BlackGlass
    Inherits Global.System.Web.UI.PageTheme
    ''' <summary>
    ''' The constructor fills the two fields that the overridden properties below return, so it must
    ''' run before ASP.NET reads ControlSkins or LinkedStyleSheets. No other code in this class
    ''' writes those fields. The attribute makes the debugger step over this body and every builder
    ''' that carries it, so breakpoints here need Just My Code turned off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The capacity of 71 matches the 71 skin registrations that follow. HybridDictionary picks
        ' its internal storage from the expected size it is given, so a wrong number here costs
        ' only speed, not correctness.
        Me.__controlSkins = New Global.System.Collections.Specialized.HybridDictionary(71)
        ' Nineteen stylesheets, all under the theme folder, are linked for the page as a whole,
        ' not for one control at a time. For every folder that has both files, sprite.css comes
        ' before styles.css. When two files set a rule of equal specificity, the file linked later
        ' wins, so reordering this list can change how controls look.
        Me.__linkedStyleSheets = New String() {"~/App_Themes/BlackGlass/Chart/styles.css", "~/App_Themes/BlackGlass/Editors/sprite.css", "~/App_Themes/BlackGlass/Editors/styles.css", "~/App_Themes/BlackGlass/GridView/sprite.css", "~/App_Themes/BlackGlass/GridView/styles.css", "~/App_Themes/BlackGlass/HtmlEditor/sprite.css", "~/App_Themes/BlackGlass/HtmlEditor/styles.css", "~/App_Themes/BlackGlass/PivotGrid/sprite.css", "~/App_Themes/BlackGlass/PivotGrid/styles.css", "~/App_Themes/BlackGlass/Scheduler/sprite.css", "~/App_Themes/BlackGlass/Scheduler/styles.css", "~/App_Themes/BlackGlass/SpellChecker/styles.css", "~/App_Themes/BlackGlass/TreeList/sprite.css", "~/App_Themes/BlackGlass/TreeList/styles.css", "~/App_Themes/BlackGlass/Web/HESprite.css", "~/App_Themes/BlackGlass/Web/sprite.css", "~/App_Themes/BlackGlass/Web/styles.css", "~/App_Themes/BlackGlass/XtraReports/sprite.css", "~/App_Themes/BlackGlass/XtraReports/styles.css"}
        ' Each entry stores a control type and the builder that styles it, under that builder's
        ' skin key. ASP.NET hands the builder a control of that type, and the builder casts to it.
        ' The GetType here and the CType inside the named builder must therefore agree, or
        ' applying the skin throws InvalidCastException.
        Me.__controlSkins(__BuildControl__control2_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButton), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control2]))
        ' The ButtonEdit builder registered here also reaches a validation helper that has no
        ' entry of its own in this dictionary.
        Me.__controlSkins(__BuildControl__control3_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxButtonEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control3]))
        Me.__controlSkins(__BuildControl__control5_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCalendar), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control5]))
        Me.__controlSkins(__BuildControl__control14_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control14]))
        Me.__controlSkins(__BuildControl__control16_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCaptcha), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control16]))
        Me.__controlSkins(__BuildControl__control20_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBox), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control20]))
        Me.__controlSkins(__BuildControl__control22_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control22]))
        Me.__controlSkins(__BuildControl__control24_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control24]))
        Me.__controlSkins(__BuildControl__control34_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxColorEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control34]))
        Me.__controlSkins(__BuildControl__control38_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxComboBox), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control38]))
        Me.__controlSkins(__BuildControl__control43_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxDataView.ASPxDataView), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control43]))
        Me.__controlSkins(__BuildControl__control45_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDateEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control45]))
        Me.__controlSkins(__BuildControl__control52_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control52]))
        Me.__controlSkins(__BuildControl__control58_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxDocking.ASPxDockPanel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control58]))
        Me.__controlSkins(__BuildControl__control62_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraReports.Web.ASPxDocumentViewer), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control62]))
        Me.__controlSkins(__BuildControl__control65_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control65]))
        Me.__controlSkins(__BuildControl__control69_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxFileManager.ASPxFileManager), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control69]))
        Me.__controlSkins(__BuildControl__control77_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxFilterControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control77]))
        Me.__controlSkins(__BuildControl__control81_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control81]))
        Me.__controlSkins(__BuildControl__control85_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control85]))
        Me.__controlSkins(__BuildControl__control101_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxGridView.ASPxGridView), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control101]))
        Me.__controlSkins(__BuildControl__control115_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxHeadline.ASPxHeadline), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control115]))
        Me.__controlSkins(__BuildControl__control117_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control117]))
        Me.__controlSkins(__BuildControl__control125_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxHyperLink), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control125]))
        Me.__controlSkins(__BuildControl__control126_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control126]))
        Me.__controlSkins(__BuildControl__control130_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control130]))
        Me.__controlSkins(__BuildControl__control133_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxLabel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control133]))
        Me.__controlSkins(__BuildControl__control134_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxListBox), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control134]))
        Me.__controlSkins(__BuildControl__control137_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control137]))
        Me.__controlSkins(__BuildControl__control139_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxMemo), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control139]))
        ' ASPxMenu is registered four times, under four different skin keys. Indexer assignment
        ' replaces an existing entry, so if two of these keys were equal, only the last builder
        ' would be kept and the others would never run.
        Me.__controlSkins(__BuildControl__control141_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control141]))
        Me.__controlSkins(__BuildControl__control145_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control145]))
        Me.__controlSkins(__BuildControl__control149_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control149]))
        Me.__controlSkins(__BuildControl__control154_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxMenu.ASPxMenu), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control154]))
        Me.__controlSkins(__BuildControl__control156_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxNavBar.ASPxNavBar), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control156]))
        Me.__controlSkins(__BuildControl__control158_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control158]))
        Me.__controlSkins(__BuildControl__control175_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxPageControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control175]))
        Me.__controlSkins(__BuildControl__control180_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxPager.ASPxPager), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control180]))
        Me.__controlSkins(__BuildControl__control181_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control181]))
        Me.__controlSkins(__BuildControl__control200_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control200]))
        Me.__controlSkins(__BuildControl__control202_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control202]))
        Me.__controlSkins(__BuildControl__control204_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxProgressBar), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control204]))
        Me.__controlSkins(__BuildControl__control205_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButton), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control205]))
        Me.__controlSkins(__BuildControl__control207_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control207]))
        Me.__controlSkins(__BuildControl__control209_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control209]))
        Me.__controlSkins(__BuildControl__control210_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxRibbon.ASPxRibbon), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control210]))
        Me.__controlSkins(__BuildControl__control213_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control213]))
        Me.__controlSkins(__BuildControl__control217_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.ASPxScheduler), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control217]))
        Me.__controlSkins(__BuildControl__control229_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control229]))
        Me.__controlSkins(__BuildControl__control250_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control250]))
        Me.__controlSkins(__BuildControl__control252_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control252]))
        Me.__controlSkins(__BuildControl__control253_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxSplitter.ASPxSplitter), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control253]))
        Me.__controlSkins(__BuildControl__control255_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxTabControl.ASPxTabControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control255]))
        Me.__controlSkins(__BuildControl__control258_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTextBox), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control258]))
        Me.__controlSkins(__BuildControl__control262_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control262]))
        Me.__controlSkins(__BuildControl__control263_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control263]))
        Me.__controlSkins(__BuildControl__control274_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTokenBox), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control274]))
        Me.__controlSkins(__BuildControl__control279_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxTrackBar), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control279]))
        Me.__controlSkins(__BuildControl__control280_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxTreeList.ASPxTreeList), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control280]))
        Me.__controlSkins(__BuildControl__control288_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxTreeView.ASPxTreeView), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control288]))
        Me.__controlSkins(__BuildControl__control293_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control293]))
        Me.__controlSkins(__BuildControl__control294_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control294]))
        Me.__controlSkins(__BuildControl__control295_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control295]))
        Me.__controlSkins(__BuildControl__control300_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control300]))
        Me.__controlSkins(__BuildControl__control302_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraReports.Web.ReportDocumentMap), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control302]))
        Me.__controlSkins(__BuildControl__control304_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraReports.Web.ReportParametersPanel), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control304]))
        Me.__controlSkins(__BuildControl__control305_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraReports.Web.ReportToolbar), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control305]))
        Me.__controlSkins(__BuildControl__control308_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraReports.Web.ReportViewer), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control308]))
        Me.__controlSkins(__BuildControl__control311_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.XtraCharts.Web.WebChartControl), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control311]))
        Me.__controlSkins(__BuildControl__control313_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control313]))
        Me.__controlSkins(__BuildControl__control318_skinKey) = New Global.System.Web.UI.ControlSkin(GetType(Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New Global.System.Web.UI.ControlSkinDelegate(AddressOf Me.[__BuildControl__control318]))
        ' The shared flag only ever moves from False to True. The first instance constructed sets
        ' it, and every later construction leaves it as it is.
        If (Not BlackGlass.__initialized) Then
            BlackGlass.__initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Theme-relative URLs are resolved against this folder. It must name the same directory as the
    ''' "~/App_Themes/BlackGlass/" prefix repeated throughout this class, so renaming the theme
    ''' folder means changing both.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/BlackGlass/"
        End Get
    End Property

    ''' <summary>
    ''' This returns the dictionary the constructor built, not a copy, so every skin lookup sees all
    ''' 71 registrations. Nothing in this class adds or removes entries after construction.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As Global.System.Collections.IDictionary
        Get
            Return Me.__controlSkins
        End Get
    End Property

    ''' <summary>
    ''' This returns the array field itself. Changing an element of it would change the links for
    ''' every page that uses this instance afterwards.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' This styles an ASPxButton by pointing it at the theme's sprite sheet and stylesheet and
    ''' giving it the class-name postfix. The three values belong together, and the ButtonEdit
    ''' builder repeats the same trio.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control2](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxButton
        ' The cast relies on the constructor registering this builder only for ASPxButton. A
        ' mismatch fails here, when the skin is applied, not at compile time.
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxButton)
        ' The {0} is left for the control to fill in with its own subfolder name, so one pattern
        ' reaches files such as Editors/sprite.css or Web/sprite.css from the linked list. Writing
        ' a fixed folder name here would send every control to the same file.
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        ' The postfix has to match the suffix of the class names defined in the linked styles.css
        ' files. If the two differ, the control renders class names that no stylesheet defines.
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    ''' <summary>
    ''' This replaces the validation message with a fixed English text in whatever
    ''' ValidationSettings object it receives. It runs when a builder, such as the ButtonEdit one,
    ''' passes it a settings object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control4](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
    End Sub

    ''' <summary>
    ''' This applies the same sprite, stylesheet and postfix values as the button builder, then sets
    ''' the validation error text through a helper. The order of the steps does not matter, because
    ''' each one writes a separate property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control3](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxButtonEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        ' The helper writes into the object that ValidationSettings returns. The error text only
        ' takes effect if that property hands back the edit's own live settings rather than a new
        ' instance.
        Me.[__BuildControl__control4](__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This sets Spacing to 4 pixels on the calendar header or footer style it is given. New
    ''' Unit(4, Pixel) is the same value as Unit.Pixel(4), because the integer widens to the Double
    ''' the constructor takes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control6](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' This changes only the left edge. The other paddings keep whatever the stylesheet gives them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control9](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' This sets two parts of an editor's error frame: the spacing next to the error image, and,
    ''' through the padding helper, the left padding of the error text. Both are 4 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control8](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' ErrorTextPaddings is changed in place, so this only has an effect if the style returns
        ' its own live Paddings instance.
        Me.[__BuildControl__control9](__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' This is the top of a three-level chain: ValidationSettings, then its ErrorFrameStyle, then
    ''' that style's ErrorTextPaddings. Each level changes the object its parent's property returns
    ''' and creates nothing new.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control7](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.[__BuildControl__control8](__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' This takes the same style type as its neighbours but sets 1 pixel instead of 4. Which helper
    ''' a calendar builder calls decides whether that style gets 1 or 4 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control10](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' This has the same effect as the first calendar spacing helper. Because they are separate
    ''' methods, editing one changes only the styles passed to that one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control11](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' This sets the spacing between the month and year parts of the calendar's fast-navigation
    ''' panel to 4 pixels. Other fast-navigation settings keep their stylesheet values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control12](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        __ctrl.MonthYearSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' This points the image it is given at the theme's Editors loading animation. The path is
    ''' app-relative ("~"), so it resolves only while the theme folder stays at
    ''' App_Themes/BlackGlass under the application root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control13](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Moving or renaming Editors/Loading.gif breaks every image that this helper sets.
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub
End Class
End Namespace

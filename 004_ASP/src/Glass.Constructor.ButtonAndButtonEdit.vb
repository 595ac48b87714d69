' Defines the Glass page theme as a table of skins plus a list of style sheets, all kept under the
' ~/App_Themes/Glass/ folder. The constructor fills a dictionary that pairs each themed DevExpress
' control type, under its own skin key, with a builder delegate. It also builds an array of style
' sheet paths. ASP.NET reads both through the overridden ControlSkins and LinkedStyleSheets
' properties. When a skin is applied, its builder casts the control, sets CSS file paths and the
' Glass postfix, and hands the same instance back. Builders for nested settings objects call one
' another in a fixed chain, from validation settings to error frame style to paddings, so each one
' only touches the object it is given.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports DevExpress.Web
Imports DevExpress.Web.Data
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxDataView
Imports DevExpress.Web.ASPxClasses.Internal
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxPopupControl
Imports DevExpress.Web.ASPxRoundPanel
Imports DevExpress.Utils
Imports DevExpress.Web.ASPxCallbackPanel
Imports System.Collections.Generic
Imports System.Web.UI.WebControls.WebParts
Imports System.Security.Permissions

Namespace ASP

Partial Public Class Glass
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Runs once per theme instance and leaves behind everything the overridden properties return.
    ''' Every skin is registered eagerly here rather than on first lookup, so later reads are plain
    ''' dictionary hits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' The base PageTheme is constructed before any of this theme's own tables exist, so
        ' nothing the base does during construction can see the skins or style sheets yet.
        MyBase.New()
        ' The capacity of 71 equals the number of registrations below (the registrations run from
        ' the ASPxButton entry through the WeekOfMonthEdit entry, 71 entries in all). The
        ' dictionary therefore starts at its final size and never has to grow. Adding or removing
        ' a skin without changing this number is harmless but loses that match.
        Me.__controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' Every path is app-relative under the theme folder, and ASP.NET links them into the page
        ' in this order. When two sheets set the same rule with equal specificity, the later one
        ' wins in the browser, so reordering entries can change how controls look.
        Me.__linkedStyleSheets = New String() { _
            "~/App_Themes/Glass/Chart/styles.css", _
            "~/App_Themes/Glass/Editors/sprite.css", _
            "~/App_Themes/Glass/Editors/styles.css", _
            "~/App_Themes/Glass/GridView/sprite.css", _
            "~/App_Themes/Glass/GridView/styles.css", _
            "~/App_Themes/Glass/HtmlEditor/sprite.css", _
            "~/App_Themes/Glass/HtmlEditor/styles.css", _
            "~/App_Themes/Glass/PivotGrid/sprite.css", _
            "~/App_Themes/Glass/PivotGrid/styles.css", _
            "~/App_Themes/Glass/Scheduler/sprite.css", _
            "~/App_Themes/Glass/Scheduler/styles.css", _
            "~/App_Themes/Glass/SpellChecker/styles.css", _
            "~/App_Themes/Glass/TreeList/sprite.css", _
            "~/App_Themes/Glass/TreeList/styles.css", _
            "~/App_Themes/Glass/Web/HESprite.css", _
            "~/App_Themes/Glass/Web/sprite.css", _
            "~/App_Themes/Glass/Web/styles.css", _
            "~/App_Themes/Glass/XtraReports/sprite.css", _
            "~/App_Themes/Glass/XtraReports/styles.css"}
        ' Each entry maps a skin key to a ControlSkin that records the control type and the
        ' builder to run. Assigning through the indexer adds the key or silently replaces an entry
        ' that already has it, so a repeated key would drop the earlier skin with no error.
        Me.__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf __BuildControl__control2)
        Me.__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf __BuildControl__control3)
        Me.__controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf __BuildControl__control7)
        Me.__controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf __BuildControl__control16)
        Me.__controlSkins(__BuildControl__control18_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf __BuildControl__control18)
        Me.__controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf __BuildControl__control22)
        Me.__controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf __BuildControl__control23)
        Me.__controlSkins(__BuildControl__control24_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf __BuildControl__control24)
        Me.__controlSkins(__BuildControl__control35_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf __BuildControl__control35)
        Me.__controlSkins(__BuildControl__control39_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf __BuildControl__control39)
        Me.__controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf __BuildControl__control44)
        Me.__controlSkins(__BuildControl__control46_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf __BuildControl__control46)
        Me.__controlSkins(__BuildControl__control53_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf __BuildControl__control53)
        Me.__controlSkins(__BuildControl__control57_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf __BuildControl__control57)
        ' This type and the chart and report types further down come from DevExpress reporting and
        ' charting libraries rather than the editors library. GetType binds them when this
        ' constructor runs, so those assemblies must load for the theme to be created at all.
        Me.__controlSkins(__BuildControl__control61_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf __BuildControl__control61)
        Me.__controlSkins(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf __BuildControl__control64)
        Me.__controlSkins(__BuildControl__control68_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf __BuildControl__control68)
        Me.__controlSkins(__BuildControl__control74_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf __BuildControl__control74)
        Me.__controlSkins(__BuildControl__control78_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf __BuildControl__control78)
        Me.__controlSkins(__BuildControl__control82_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf __BuildControl__control82)
        Me.__controlSkins(__BuildControl__control96_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf __BuildControl__control96)
        Me.__controlSkins(__BuildControl__control107_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf __BuildControl__control107)
        Me.__controlSkins(__BuildControl__control110_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf __BuildControl__control110)
        Me.__controlSkins(__BuildControl__control121_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf __BuildControl__control121)
        Me.__controlSkins(__BuildControl__control122_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf __BuildControl__control122)
        Me.__controlSkins(__BuildControl__control126_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf __BuildControl__control126)
        Me.__controlSkins(__BuildControl__control129_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf __BuildControl__control129)
        Me.__controlSkins(__BuildControl__control130_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf __BuildControl__control130)
        Me.__controlSkins(__BuildControl__control135_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf __BuildControl__control135)
        Me.__controlSkins(__BuildControl__control137_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf __BuildControl__control137)
        ' Four entries in a row register ASPxMenu, each with its own key and builder. All four
        ' survive only because their keys differ; giving two of them the same key would leave just
        ' the last one.
        Me.__controlSkins(__BuildControl__control141_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control141)
        Me.__controlSkins(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control145)
        Me.__controlSkins(__BuildControl__control149_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control149)
        Me.__controlSkins(__BuildControl__control154_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control154)
        Me.__controlSkins(__BuildControl__control156_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf __BuildControl__control156)
        Me.__controlSkins(__BuildControl__control158_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf __BuildControl__control158)
        Me.__controlSkins(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf __BuildControl__control175)
        Me.__controlSkins(__BuildControl__control180_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf __BuildControl__control180)
        Me.__controlSkins(__BuildControl__control181_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf __BuildControl__control181)
        Me.__controlSkins(__BuildControl__control195_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf __BuildControl__control195)
        Me.__controlSkins(__BuildControl__control197_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf __BuildControl__control197)
        Me.__controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf __BuildControl__control199)
        Me.__controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf __BuildControl__control200)
        Me.__controlSkins(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf __BuildControl__control201)
        Me.__controlSkins(__BuildControl__control202_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf __BuildControl__control202)
        Me.__controlSkins(__BuildControl__control203_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf __BuildControl__control203)
        Me.__controlSkins(__BuildControl__control206_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf __BuildControl__control206)
        Me.__controlSkins(__BuildControl__control210_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf __BuildControl__control210)
        Me.__controlSkins(__BuildControl__control239_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf __BuildControl__control239)
        Me.__controlSkins(__BuildControl__control246_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf __BuildControl__control246)
        Me.__controlSkins(__BuildControl__control248_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf __BuildControl__control248)
        Me.__controlSkins(__BuildControl__control249_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf __BuildControl__control249)
        Me.__controlSkins(__BuildControl__control251_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf __BuildControl__control251)
        Me.__controlSkins(__BuildControl__control255_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf __BuildControl__control255)
        Me.__controlSkins(__BuildControl__control259_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf __BuildControl__control259)
        Me.__controlSkins(__BuildControl__control260_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf __BuildControl__control260)
        Me.__controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf __BuildControl__control274)
        Me.__controlSkins(__BuildControl__control279_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf __BuildControl__control279)
        Me.__controlSkins(__BuildControl__control280_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf __BuildControl__control280)
        Me.__controlSkins(__BuildControl__control284_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf __BuildControl__control284)
        Me.__controlSkins(__BuildControl__control289_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf __BuildControl__control289)
        Me.__controlSkins(__BuildControl__control290_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf __BuildControl__control290)
        Me.__controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf __BuildControl__control291)
        Me.__controlSkins(__BuildControl__control296_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf __BuildControl__control296)
        Me.__controlSkins(__BuildControl__control297_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf __BuildControl__control297)
        Me.__controlSkins(__BuildControl__control299_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf __BuildControl__control299)
        Me.__controlSkins(__BuildControl__control300_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf __BuildControl__control300)
        Me.__controlSkins(__BuildControl__control303_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf __BuildControl__control303)
        Me.__controlSkins(__BuildControl__control306_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf __BuildControl__control306)
        Me.__controlSkins(__BuildControl__control308_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf __BuildControl__control308)
        Me.__controlSkins(__BuildControl__control313_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf __BuildControl__control313)
        ' The flag is set only on the first pass where it is still False, and later constructions
        ' leave it unchanged. Nothing in this constructor reads it for any other purpose.
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the theme root, the same prefix used by every path set in this class. The base theme
    ''' uses it as the directory the theme's content is treated as coming from.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/Glass/"
        End Get
    End Property

    ''' <summary>
    ''' Hands ASP.NET the dictionary built in the constructor, not a copy. Anything that changes it
    ''' after it is returned affects every later skin lookup on this instance.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return Me.__controlSkins
        End Get
    End Property

    ''' <summary>
    ''' Returns the array built in the constructor by reference, so its order is the order in which
    ''' the sheets are linked.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return Me.__linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' Skin builder for ASPxButton, reached through the delegate registered in the constructor. It
    ''' receives the control as a plain Control, so the cast below relies on that registration
    ''' pairing this builder with the ASPxButton type. Any other control would make CType throw an
    ''' InvalidCastException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim ASPxButton As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
        ' The {0} slot is left in the pattern rather than a fixed folder. This matches the
        ' per-area layout of the linked sheets, such as Editors/sprite.css and Web/sprite.css.
        ASPxButton.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ASPxButton.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' The postfix Glass is what ties the control's CSS class names to the classes defined in
        ' the theme's style sheets. Changing it without changing the sheets leaves the control
        ' unstyled.
        ASPxButton.CssPostfix = "Glass"
        ' The same instance is returned after being changed in place; no new control is created.
        Return ASPxButton
    End Function

    ''' <summary>
    ''' Gives a Paddings object a 4-pixel left padding and leaves its other sides as they were. It
    ''' is the innermost step of the button edit's validation chain.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

        ' 4.0! is a Single literal. With UnitType.Pixel it yields a Unit that renders as 4px.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Sets the gap between the error image and the error text to 4 pixels, then passes the text
    ''' paddings on to the next builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' The paddings are reached through the ErrorFrameStyle property and changed in place. The
        ' style's own settings are applied first, and its child object is configured afterwards.
        Me.__BuildControl__control6(__ctrl.ErrorTextPaddings)

    End Sub

    ''' <summary>
    ''' Entry point of the validation chain. It touches nothing itself and only forwards the error
    ''' frame style, so every visible effect comes from the two builders it leads to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

        Me.__BuildControl__control5(__ctrl.ErrorFrameStyle)

    End Sub

    ''' <summary>
    ''' Skin builder for ASPxButtonEdit. It sets the same CSS paths and postfix as the button
    ''' builder, in a different order, which does not matter because each is a separate property. It
    ''' then styles the error frame through the validation settings. As with the button, the cast
    ''' throws if the control is not an ASPxButtonEdit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim ASPxButtonEdit As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
        ASPxButtonEdit.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ASPxButtonEdit.CssPostfix = "Glass"
        ASPxButtonEdit.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' Passes the editor's own ValidationSettings down the chain. The net result is that the
        ' error frame gets 4px image spacing and a 4px left text padding.
        Me.__BuildControl__control4(ASPxButtonEdit.ValidationSettings)
        Return ASPxButtonEdit
    End Function

    ''' <summary>
    ''' Sets a 4-pixel left padding, identical in effect to the padding builder in the button edit
    ''' chain but a separate method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Sets the error image spacing to 4 pixels and forwards the text paddings to the builder
    ''' above. It produces the same result as the button edit's error frame step.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control10(__ctrl.ErrorTextPaddings)

    End Sub

    ''' <summary>
    ''' Starts a second validation chain with the same 4px outcome as the button edit's. Keeping the
    ''' two chains separate means changing one editor's error spacing does not move the other's.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

        Me.__BuildControl__control9(__ctrl.ErrorFrameStyle)

    End Sub

    ''' <summary>
    ''' Sets a 1-pixel spacing on a calendar header or footer style. This is tighter than the
    ''' 4-pixel value the next builder applies to the same kind of style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Sets a 4-pixel spacing on a calendar header or footer style. Because it is a separate
    ''' builder from the 1-pixel one, two styles of the same type can carry different spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Sets the spacing between the month and year parts of the calendar's fast navigation to 4
    ''' pixels, leaving every other property of that style untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)

        __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

End Class

End Namespace

' Defines an ASP.NET page theme that styles DevExpress web controls with the Aqua look. The
' constructor fills two stores that the theme base class reads back through the overridden
' properties: a list of stylesheet paths linked into each themed page, and a dictionary of 71
' skins, each pairing a control type with a builder method. When ASP.NET applies the theme to a
' control of a registered type, it calls that builder. The builder sets CSS paths and a postfix on
' the control, then passes nested settings objects down a chain of small helpers that each set one
' or two values. Everything is registered in the constructor because the base class only reads the
' stores after construction.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxChart
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.XtraCharts.Web.Design
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraReports.Web
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxDataView
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Namespace ASP


Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Fills both theme stores in one pass. The order of registration has no effect on lookup,
    ''' because each entry is reached through its own skin key rather than by position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' The capacity of 71 equals the number of skin entries added below, so the dictionary
        ' never has to grow. An initial size this large also makes HybridDictionary start as a
        ' hash table instead of a small list.
        __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' Lists 19 app-relative stylesheets, which ASP.NET links into each page that uses this
        ' theme. Most control categories have both a sprite.css and a styles.css. Chart and
        ' SpellChecker have only styles.css, and Web adds HESprite.css for a total of three.
        Me.__linkedStyleSheets = New String() {"~/App_Themes/Aqua/Chart/styles.css", "~/App_Themes/Aqua/Editors/sprite.css", "~/App_Themes/Aqua/Editors/styles.css", "~/App_Themes/Aqua/GridView/sprite.css", "~/App_Themes/Aqua/GridView/styles.css", "~/App_Themes/Aqua/HtmlEditor/sprite.css", "~/App_Themes/Aqua/HtmlEditor/styles.css", "~/App_Themes/Aqua/PivotGrid/sprite.css", "~/App_Themes/Aqua/PivotGrid/styles.css", "~/App_Themes/Aqua/Scheduler/sprite.css", "~/App_Themes/Aqua/Scheduler/styles.css", "~/App_Themes/Aqua/SpellChecker/styles.css", "~/App_Themes/Aqua/TreeList/sprite.css", "~/App_Themes/Aqua/TreeList/styles.css", "~/App_Themes/Aqua/Web/HESprite.css", "~/App_Themes/Aqua/Web/sprite.css", "~/App_Themes/Aqua/Web/styles.css", "~/App_Themes/Aqua/XtraReports/sprite.css", "~/App_Themes/Aqua/XtraReports/styles.css"}
        ' Each entry ties a builder to one control type, so ASP.NET only hands that builder
        ' controls of the matching type. Assigning through the indexer replaces any earlier value,
        ' so if two lines used the same key, only the builder from the later line would survive.
        Me.__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control2))
        Me.__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control3))
        Me.__controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control7))
        Me.__controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control16))
        Me.__controlSkins(__BuildControl__control18_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control18))
        Me.__controlSkins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control21))
        Me.__controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control22))
        Me.__controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control23))
        Me.__controlSkins(__BuildControl__control25_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control25))
        Me.__controlSkins(__BuildControl__control29_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control29))
        Me.__controlSkins(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control34))
        Me.__controlSkins(__BuildControl__control37_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control37))
        Me.__controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control44))
        Me.__controlSkins(__BuildControl__control48_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control48))
        Me.__controlSkins(__BuildControl__control52_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control52))
        Me.__controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control55))
        Me.__controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control59))
        Me.__controlSkins(__BuildControl__control65_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control65))
        Me.__controlSkins(__BuildControl__control70_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control70))
        Me.__controlSkins(__BuildControl__control74_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control74))
        Me.__controlSkins(__BuildControl__control91_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control91))
        Me.__controlSkins(__BuildControl__control104_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control104))
        Me.__controlSkins(__BuildControl__control109_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control109))
        Me.__controlSkins(__BuildControl__control117_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control117))
        Me.__controlSkins(__BuildControl__control118_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control118))
        Me.__controlSkins(__BuildControl__control123_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control123))
        Me.__controlSkins(__BuildControl__control126_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control126))
        Me.__controlSkins(__BuildControl__control127_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control127))
        Me.__controlSkins(__BuildControl__control132_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control132))
        Me.__controlSkins(__BuildControl__control134_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control134))
        ' ASPxMenu is registered four times here. Each registration uses a distinct key, so all
        ' four skins coexist and a menu receives whichever one its key selects.
        Me.__controlSkins(__BuildControl__control138_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control138))
        Me.__controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control142))
        Me.__controlSkins(__BuildControl__control149_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control149))
        Me.__controlSkins(__BuildControl__control155_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control155))
        Me.__controlSkins(__BuildControl__control157_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control157))
        Me.__controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control159))
        Me.__controlSkins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control172))
        Me.__controlSkins(__BuildControl__control177_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control177))
        Me.__controlSkins(__BuildControl__control183_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control183))
        Me.__controlSkins(__BuildControl__control193_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control193))
        Me.__controlSkins(__BuildControl__control195_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control195))
        Me.__controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control199))
        Me.__controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control200))
        Me.__controlSkins(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control201))
        Me.__controlSkins(__BuildControl__control202_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control202))
        Me.__controlSkins(__BuildControl__control203_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control203))
        Me.__controlSkins(__BuildControl__control206_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control206))
        Me.__controlSkins(__BuildControl__control208_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control208))
        Me.__controlSkins(__BuildControl__control220_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control220))
        Me.__controlSkins(__BuildControl__control243_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control243))
        Me.__controlSkins(__BuildControl__control245_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control245))
        Me.__controlSkins(__BuildControl__control246_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control246))
        Me.__controlSkins(__BuildControl__control248_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control248))
        Me.__controlSkins(__BuildControl__control252_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control252))
        Me.__controlSkins(__BuildControl__control256_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control256))
        Me.__controlSkins(__BuildControl__control257_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control257))
        Me.__controlSkins(__BuildControl__control278_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control278))
        Me.__controlSkins(__BuildControl__control283_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control283))
        Me.__controlSkins(__BuildControl__control284_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control284))
        Me.__controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control291))
        Me.__controlSkins(__BuildControl__control296_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control296))
        Me.__controlSkins(__BuildControl__control297_skinKey) = New System.Web.UI.ControlSkin(GetType(ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control297))
        ' Scheduler sub-editors such as MonthEdit get entries of their own because skins are
        ' matched against the control's type.
        Me.__controlSkins(__BuildControl__control298_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control298))
        Me.__controlSkins(__BuildControl__control302_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control302))
        Me.__controlSkins(__BuildControl__control303_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control303))
        Me.__controlSkins(__BuildControl__control305_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control305))
        Me.__controlSkins(__BuildControl__control306_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control306))
        Me.__controlSkins(__BuildControl__control309_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control309))
        Me.__controlSkins(__BuildControl__control312_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control312))
        Me.__controlSkins(__BuildControl__control314_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control314))
        Me.__controlSkins(__BuildControl__control318_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control318))
        If Not __initialized Then
            __initialized = True

        End If
    End Sub
    ''' <summary>
    ''' Tells ASP.NET which folder to treat as the theme's home, so that "~/"-relative resources
    ''' named by the skins resolve inside the Aqua theme folder.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/Aqua/"
        End Get
    End Property
    ''' <summary>
    ''' Hands the skin dictionary filled in the constructor to the base class, which looks up the
    ''' builder to run for each themed control.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property
    ''' <summary>
    ''' Hands the 19 paths built in the constructor to the base class, which emits a stylesheet link
    ''' for each path in the page header.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return __linkedStyleSheets
        End Get
    End Property
    ''' <summary>
    ''' Skin builder for ASPxButton. ASP.NET calls it with the control being themed and expects back
    ''' the same instance after the theme's values have been applied.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
        ' CType throws InvalidCastException for any other type. The skin entry binds this builder
        ' to ASPxButton, so that case does not arise through the theme.
        Dim __ctrl As ASPxButton = CType(ctrl, ASPxButton)
        ' The {0} placeholder is left unfilled so that one pattern can serve every category
        ' folder. Substituting "Web", for example, gives ~/App_Themes/Aqua/Web/sprite.css, which
        ' is one of the linked stylesheets.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        ' The casts to base classes only choose which declaration of the property is set; the
        ' object is the same button. The postfix must agree with the class names defined in the
        ' stylesheets named by CssFilePath.
        DirectCast(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Aqua"
        DirectCast(__ctrl,DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
' Returns the same control object it received, now carrying the theme values.
Return __ctrl
    End Function
    ''' <summary>
    ''' Leaf of the validation-styling chain for ASPxButtonEdit. It sets a left padding of 4 px,
    ''' which renders as "4px", on the error text area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control6(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Middle step of the chain. It sets a 4 px gap beside the error image and then passes the
    ''' nested padding object on to the leaf helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control5(ByVal __ctrl as DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
        Me.__BuildControl__control6(__ctrl.ErrorTextPaddings)
    End Sub
    ''' <summary>
    ''' Entry point of the chain. It only forwards the error frame style, so all the actual values
    ''' live in the two helpers below it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control4(ByVal __ctrl as DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control5(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' Skin builder for ASPxButtonEdit. It does the same path and postfix work as the button
    ''' builder, through the editor base classes, and then styles validation output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3(ByVal ctrl as System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As ASPxButtonEdit = CType(ctrl, ASPxButtonEdit)
        ' SpriteCssFilePath is set through ASPxEdit while the CSS properties are set through
        ' ASPxEditBase. All three casts refer to the same editor instance.
        DirectCast(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        DirectCast(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Aqua"
        DirectCast(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' Tracing the chain from here: ValidationSettings goes to control4, then its
        ' ErrorFrameStyle goes to control5, which sets ImageSpacing to 4 px. Its ErrorTextPaddings
        ' then goes to control6, which sets PaddingLeft to 4 px. The result is a 4 px gap after
        ' the error image and 4 px of padding before the error text.
        Me.__BuildControl__control4(DirectCast(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
' Returns the themed editor itself, as the skin delegate requires.
Return __ctrl
    End Function
    ''' <summary>
    ''' Sets a 16 px Spacing on a calendar header or footer style. This is sixteen times the value
    ''' the next helper applies to the same style type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control8(ByVal __ctrl as DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = new System.Web.UI.WebControls.Unit(16.0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Sets a 1 px Spacing on a calendar header or footer style. Keeping it a separate method from
    ''' the 16 px one lets each style receive its own value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control9(ByVal __ctrl as DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = new System.Web.UI.WebControls.Unit(1.0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Sets a 4 px left padding, matching control6. Because it is a separate method, changing one
    ''' of the two chains does not affect the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control12(ByVal __ctrl as DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Sets a 4 px image gap and forwards ErrorTextPaddings to control12. This mirrors control5
    ''' value for value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control11(ByVal __ctrl as DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
        Me.__BuildControl__control12(__ctrl.ErrorTextPaddings)
    End Sub
    ''' <summary>
    ''' Forwards ErrorFrameStyle to control11, giving a second validation chain with the same 4 px
    ''' settings as the one that starts at control4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control10(ByVal __ctrl as DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control11(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' Points a loading image at the Aqua Editors folder. The "~/" prefix is resolved against the
    ''' application root, not the page's folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control13(ByVal __ctrl as DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Sets the loading panel's ImagePosition to Right, so the image is laid out to the right of
    ''' the panel's text rather than in the default position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl as DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub
End Class

End Namespace

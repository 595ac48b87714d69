' Defines the PlasticBlue page theme, an ASP.NET PageTheme that tells the framework which
' stylesheets to link and how to skin each DevExpress control type it covers. The constructor
' fills two fields, a dictionary of ControlSkin entries and an array of stylesheet paths. The
' overridden ControlSkins and LinkedStyleSheets properties only hand those fields back, so they
' depend on the constructor having run first. Each ControlSkin pairs a control type with a builder
' function. When a control of that type is skinned, the builder casts it, assigns CSS paths and a
' postfix, and may pass nested style objects down through small Sub helpers that set pixel
' spacings and paddings. Every path is app-relative and rooted at the same folder that
' AppRelativeTemplateSourceDirectory reports.
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class PlasticBlue
	Inherits System.Web.UI.PageTheme
	''' <summary>
	''' Reports the theme's root folder to the framework. The CSS paths below are hard-coded
	''' literals under this same folder, so renaming the folder means editing every one of them as
	''' well as this value.
	''' </summary>
	Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
		Get
			' The leading ~ marks an application-relative path, so the theme is found wherever the
			' site is mounted.
			Return "~/App_Themes/PlasticBlue/"
		End Get
	End Property
	''' <summary>
	''' Exposes the skin table that the constructor built. The PageTheme base class looks up a
	''' control's skin in this dictionary by key and runs the matching builder.
	''' </summary>
	Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
		Get
			' The same dictionary instance is returned on every call, so anything that mutates it
			' changes skinning for every later lookup made through this theme object.
			Return __controlSkins
		End Get
	End Property
	''' <summary>
	''' Gives the framework the stylesheets to link into pages that use this theme. The array is
	''' returned as is, so callers see the constructor's order and contents.
	''' </summary>
	Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
		Get
			Return __linkedStyleSheets
		End Get
	End Property
	''' <summary>
	''' DebuggerNonUserCode makes the debugger treat the constructor as non-user code, so with Just
	''' My Code enabled it is stepped over; the same attribute sits on every builder below.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Sub New()
		' The capacity hint of 71 equals the number of registrations that follow, one per line
		' from the ASPxButton entry through the WeekOfMonthEdit entry. With a size that large,
		' HybridDictionary starts in its hashtable form rather than its small list form.
		__controlSkins = New Collections.Specialized.HybridDictionary(71)
		' In Visual Basic, New String(18) gives upper bound 18, so the array holds 19 paths, which
		' matches the 19 literals listed. Adding or removing a path requires changing the bound to
		' match, or the initializer will not compile. The entries are ordered by folder and then
		' by file name, each folder contributing a sprite.css and/or styles.css.
		__linkedStyleSheets = New String(18) {"~/App_Themes/PlasticBlue/Chart/styles.css", "~/App_Themes/PlasticBlue/Editors/sprite.css", "~/App_Themes/PlasticBlue/Editors/styles.css", "~/App_Themes/PlasticBlue/GridView/sprite.css", "~/App_Themes/PlasticBlue/GridView/styles.css", "~/App_Themes/PlasticBlue/HtmlEditor/sprite.css", "~/App_Themes/PlasticBlue/HtmlEditor/styles.css", "~/App_Themes/PlasticBlue/PivotGrid/sprite.css", "~/App_Themes/PlasticBlue/PivotGrid/styles.css", "~/App_Themes/PlasticBlue/Scheduler/sprite.css", "~/App_Themes/PlasticBlue/Scheduler/styles.css", "~/App_Themes/PlasticBlue/SpellChecker/styles.css", "~/App_Themes/PlasticBlue/TreeList/sprite.css", "~/App_Themes/PlasticBlue/TreeList/styles.css", "~/App_Themes/PlasticBlue/Web/HESprite.css", "~/App_Themes/PlasticBlue/Web/sprite.css", "~/App_Themes/PlasticBlue/Web/styles.css", "~/App_Themes/PlasticBlue/XtraReports/sprite.css", "~/App_Themes/PlasticBlue/XtraReports/styles.css"}
		' Each registration stores a ControlSkin under a precomputed key. The ControlSkin holds
		' the control type and a delegate to the builder that applies this theme's settings. The
		' indexer assignment replaces any entry already stored under the same key, so if two keys
		' were ever equal, the later line would silently win.
		__controlSkins(__BuildControl__control2_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf __BuildControl__control2)
		__controlSkins(__BuildControl__control3_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf __BuildControl__control3)
		__controlSkins(__BuildControl__control7_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf __BuildControl__control7)
		' Builders are referenced for both editor and non-editor DevExpress namespaces. The type
		' passed to ControlSkin must be the type the builder casts to, or the cast inside the
		' builder fails when the skin is applied.
		__controlSkins(__BuildControl__control16_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf __BuildControl__control16)
		__controlSkins(__BuildControl__control18_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf __BuildControl__control18)
		__controlSkins(__BuildControl__control21_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf __BuildControl__control21)
		__controlSkins(__BuildControl__control22_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf __BuildControl__control22)
		__controlSkins(__BuildControl__control23_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf __BuildControl__control23)
		__controlSkins(__BuildControl__control33_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf __BuildControl__control33)
		__controlSkins(__BuildControl__control37_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf __BuildControl__control37)
		__controlSkins(__BuildControl__control42_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf __BuildControl__control42)
		__controlSkins(__BuildControl__control49_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf __BuildControl__control49)
		__controlSkins(__BuildControl__control53_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf __BuildControl__control53)
		__controlSkins(__BuildControl__control59_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf __BuildControl__control59)
		__controlSkins(__BuildControl__control62_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf __BuildControl__control62)
		__controlSkins(__BuildControl__control65_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf __BuildControl__control65)
		__controlSkins(__BuildControl__control69_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf __BuildControl__control69)
		__controlSkins(__BuildControl__control78_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf __BuildControl__control78)
		__controlSkins(__BuildControl__control82_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf __BuildControl__control82)
		__controlSkins(__BuildControl__control86_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf __BuildControl__control86)
		__controlSkins(__BuildControl__control105_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf __BuildControl__control105)
		__controlSkins(__BuildControl__control120_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf __BuildControl__control120)
		__controlSkins(__BuildControl__control123_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf __BuildControl__control123)
		__controlSkins(__BuildControl__control131_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf __BuildControl__control131)
		__controlSkins(__BuildControl__control132_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf __BuildControl__control132)
		__controlSkins(__BuildControl__control140_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf __BuildControl__control140)
		__controlSkins(__BuildControl__control143_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf __BuildControl__control143)
		__controlSkins(__BuildControl__control144_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf __BuildControl__control144)
		__controlSkins(__BuildControl__control149_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf __BuildControl__control149)
		__controlSkins(__BuildControl__control151_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf __BuildControl__control151)
		' ASPxMenu is registered four times, each under its own skin-key field and with its own
		' builder. Distinct menu appearances therefore depend on those key fields staying
		' distinct.
		__controlSkins(__BuildControl__control155_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control155)
		__controlSkins(__BuildControl__control160_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control160)
		__controlSkins(__BuildControl__control164_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control164)
		__controlSkins(__BuildControl__control169_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control169)
		__controlSkins(__BuildControl__control171_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf __BuildControl__control171)
		__controlSkins(__BuildControl__control175_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf __BuildControl__control175)
		__controlSkins(__BuildControl__control181_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf __BuildControl__control181)
		__controlSkins(__BuildControl__control184_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf __BuildControl__control184)
		__controlSkins(__BuildControl__control188_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf __BuildControl__control188)
		__controlSkins(__BuildControl__control199_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf __BuildControl__control199)
		__controlSkins(__BuildControl__control201_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf __BuildControl__control201)
		__controlSkins(__BuildControl__control205_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf __BuildControl__control205)
		__controlSkins(__BuildControl__control206_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf __BuildControl__control206)
		__controlSkins(__BuildControl__control207_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf __BuildControl__control207)
		__controlSkins(__BuildControl__control208_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf __BuildControl__control208)
		__controlSkins(__BuildControl__control209_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf __BuildControl__control209)
		__controlSkins(__BuildControl__control212_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf __BuildControl__control212)
		__controlSkins(__BuildControl__control214_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf __BuildControl__control214)
		__controlSkins(__BuildControl__control241_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf __BuildControl__control241)
		__controlSkins(__BuildControl__control260_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf __BuildControl__control260)
		__controlSkins(__BuildControl__control262_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf __BuildControl__control262)
		__controlSkins(__BuildControl__control263_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf __BuildControl__control263)
		__controlSkins(__BuildControl__control265_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf __BuildControl__control265)
		__controlSkins(__BuildControl__control267_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf __BuildControl__control267)
		__controlSkins(__BuildControl__control271_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf __BuildControl__control271)
		__controlSkins(__BuildControl__control272_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf __BuildControl__control272)
		__controlSkins(__BuildControl__control288_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf __BuildControl__control288)
		__controlSkins(__BuildControl__control293_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf __BuildControl__control293)
		__controlSkins(__BuildControl__control294_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf __BuildControl__control294)
		__controlSkins(__BuildControl__control303_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf __BuildControl__control303)
		__controlSkins(__BuildControl__control308_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf __BuildControl__control308)
		__controlSkins(__BuildControl__control309_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf __BuildControl__control309)
		' Scheduler and report sub-editors such as MonthEdit and ReportToolbar are skinned
		' individually here. Each gets its own registration rather than inheriting one from a
		' parent control.
		__controlSkins(__BuildControl__control310_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf __BuildControl__control310)
		__controlSkins(__BuildControl__control315_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf __BuildControl__control315)
		__controlSkins(__BuildControl__control316_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf __BuildControl__control316)
		__controlSkins(__BuildControl__control318_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf __BuildControl__control318)
		__controlSkins(__BuildControl__control319_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf __BuildControl__control319)
		__controlSkins(__BuildControl__control322_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf __BuildControl__control322)
		__controlSkins(__BuildControl__control325_skinKey) = New ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf __BuildControl__control325)
		__controlSkins(__BuildControl__control327_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf __BuildControl__control327)
		__controlSkins(__BuildControl__control332_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf __BuildControl__control332)
		' The flag is only ever set to True here, so constructing the theme again leaves it True
		' and changes nothing else.
		If Not __initialized Then
			__initialized = True
		End If
	End Sub
#Region "Control Skins"
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function __BuildControl__control2(ByVal ctrl As Control) As Control
		' CType throws InvalidCastException if the control handed in is not an ASPxButton. Correct
		' behavior relies on the registration in the constructor pairing this builder with that
		' exact type.
		Dim tCtrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
		' The {0} is a composite-format placeholder, so the value is a path template to be
		' formatted, not a finished file URL. The folders in the linked stylesheet list each hold
		' the sprite.css and styles.css names used here.
		tCtrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
		tCtrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
		' The same postfix string is assigned by both the button and button-edit builders, keeping
		' their CSS class suffixes consistent within the theme.
		tCtrl.CssPostfix = "PlasticBlue"
		' Returning the same control instance that was passed in, now modified, satisfies the
		' Function-returning-Control shape the ControlSkin delegate requires.
		Return tCtrl
	End Function
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(4.0R, UnitType.Pixel)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
		__ctrl.ImageSpacing = New Unit(4.0R, UnitType.Pixel)
		__BuildControl__control6(__ctrl.ErrorTextPaddings)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control4(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
		__BuildControl__control5(__ctrl.ErrorFrameStyle)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function __BuildControl__control3(ByVal ctrl As Control) As Control
		' Casting fails with InvalidCastException for anything but ASPxButtonEdit, which matches
		' the type it is registered with.
		Dim tCtrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
		tCtrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
		tCtrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
		tCtrl.CssPostfix = "PlasticBlue"
		' The call chain runs from ValidationSettings to ErrorFrameStyle to ErrorTextPaddings, and
		' each step changes the object it receives. No value is returned back up the chain.
		__BuildControl__control4(tCtrl.ValidationSettings)
		Return tCtrl
	End Function
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(4.0R, UnitType.Pixel)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(11.0R, UnitType.Pixel)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
		__ctrl.MonthYearSpacing = New Unit(12.0R, UnitType.Pixel)
		__ctrl.ImageSpacing = New Unit(12.0R, UnitType.Pixel)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(4.0R, UnitType.Pixel)
	End Sub
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(4.0R, UnitType.Pixel)
	End Sub
#End Region
End Class
End Namespace

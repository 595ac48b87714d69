' Builds the SoftOrange page theme: the constructor fills an array of nineteen linked style sheets
' and a dictionary of 71 control skins. Each skin pairs a DevExpress control type with a delegate
' that sets that control's properties. The overridden properties hand the theme folder, the skin
' dictionary and the style-sheet array to the ASP.NET PageTheme base class, which reads them after
' construction. When a skin is applied, its delegate receives the control, casts it to the
' expected type and writes sprite and CSS paths plus a CSS postfix. It may also walk nested
' settings objects through small helper methods, each of which sets one or two pixel units.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses

Namespace ASP
	Partial Public Class SoftOrange
		Inherits System.Web.UI.PageTheme
		''' <summary>
		''' Must populate both fields before the base class queries ControlSkins or
		''' LinkedStyleSheets, because those getters return the fields directly. The
		''' DebuggerNonUserCode attribute makes the debugger step over it.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Public Sub New()
			' The capacity hint of 71 equals the number of skins registered below, from control2
			' through control312. HybridDictionary uses the hint to start directly in its
			' hashtable form, so adding or removing skins changes only efficiency, not behavior.
			__controlSkins = New System.Collections.Specialized.HybridDictionary(71)
			' In Visual Basic the 18 is the upper bound, not the length, so the array holds 19
			' slots, indices 0 through 18. Adding a sheet means raising this bound as well as
			' adding an assignment; otherwise the new index throws IndexOutOfRangeException.
			Dim styleSheets As String() = New String(18) {}
			' Every path is app-relative under the same root that
			' AppRelativeTemplateSourceDirectory returns. Folders are listed alphabetically, and
			' within a folder sprite.css precedes styles.css wherever both exist.
			styleSheets(0) = "~/App_Themes/SoftOrange/Chart/styles.css"
			styleSheets(1) = "~/App_Themes/SoftOrange/Editors/sprite.css"
			styleSheets(2) = "~/App_Themes/SoftOrange/Editors/styles.css"
			styleSheets(3) = "~/App_Themes/SoftOrange/GridView/sprite.css"
			styleSheets(4) = "~/App_Themes/SoftOrange/GridView/styles.css"
			styleSheets(5) = "~/App_Themes/SoftOrange/HtmlEditor/sprite.css"
			styleSheets(6) = "~/App_Themes/SoftOrange/HtmlEditor/styles.css"
			styleSheets(7) = "~/App_Themes/SoftOrange/PivotGrid/sprite.css"
			styleSheets(8) = "~/App_Themes/SoftOrange/PivotGrid/styles.css"
			styleSheets(9) = "~/App_Themes/SoftOrange/Scheduler/sprite.css"
			styleSheets(10) = "~/App_Themes/SoftOrange/Scheduler/styles.css"
			styleSheets(11) = "~/App_Themes/SoftOrange/SpellChecker/styles.css"
			styleSheets(12) = "~/App_Themes/SoftOrange/TreeList/sprite.css"
			styleSheets(13) = "~/App_Themes/SoftOrange/TreeList/styles.css"
			' The Web folder is the only one with three sheets, and HESprite.css is placed ahead
			' of sprite.css and styles.css.
			styleSheets(14) = "~/App_Themes/SoftOrange/Web/HESprite.css"
			styleSheets(15) = "~/App_Themes/SoftOrange/Web/sprite.css"
			styleSheets(16) = "~/App_Themes/SoftOrange/Web/styles.css"
			styleSheets(17) = "~/App_Themes/SoftOrange/XtraReports/sprite.css"
			styleSheets(18) = "~/App_Themes/SoftOrange/XtraReports/styles.css"
			' The array is stored as-is and LinkedStyleSheets hands out this same instance. Every
			' slot is filled above, so no Nothing entries remain by this point.
			Me.__linkedStyleSheets = styleSheets
			' Each entry maps a key field to a ControlSkin binding one control type to a builder
			' delegate. The delegate runs only when ASP.NET applies this skin to a matching
			' control, never here in the constructor.
			__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control2))
			__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control3))
			__controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control7))
			__controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control16))
			__controlSkins(__BuildControl__control18_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control18))
			__controlSkins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control21))
			__controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control22))
			__controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control23))
			__controlSkins(__BuildControl__control31_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control31))
			__controlSkins(__BuildControl__control36_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control36))
			__controlSkins(__BuildControl__control42_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control42))
			__controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control45))
			__controlSkins(__BuildControl__control53_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control53))
			__controlSkins(__BuildControl__control57_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control57))
			__controlSkins(__BuildControl__control61_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control61))
			__controlSkins(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control64))
			__controlSkins(__BuildControl__control69_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control69))
			__controlSkins(__BuildControl__control77_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control77))
			__controlSkins(__BuildControl__control82_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control82))
			__controlSkins(__BuildControl__control86_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control86))
			__controlSkins(__BuildControl__control105_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control105))
			__controlSkins(__BuildControl__control122_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control122))
			__controlSkins(__BuildControl__control127_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control127))
			__controlSkins(__BuildControl__control135_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control135))
			__controlSkins(__BuildControl__control136_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control136))
			__controlSkins(__BuildControl__control141_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control141))
			__controlSkins(__BuildControl__control144_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control144))
			__controlSkins(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control145))
			__controlSkins(__BuildControl__control150_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control150))
			__controlSkins(__BuildControl__control152_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control152))
			' Four consecutive entries target ASPxMenu. They can coexist only because each is
			' stored under its own key field: assigning through the dictionary indexer with an
			' existing key replaces the earlier skin instead of adding one.
			__controlSkins(__BuildControl__control156_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control156))
			__controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control159))
			__controlSkins(__BuildControl__control163_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control163))
			__controlSkins(__BuildControl__control168_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control168))
			__controlSkins(__BuildControl__control170_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control170))
			__controlSkins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control172))
			__controlSkins(__BuildControl__control177_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control177))
			__controlSkins(__BuildControl__control182_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control182))
			__controlSkins(__BuildControl__control183_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control183))
			__controlSkins(__BuildControl__control191_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control191))
			__controlSkins(__BuildControl__control193_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control193))
			__controlSkins(__BuildControl__control196_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control196))
			__controlSkins(__BuildControl__control197_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control197))
			__controlSkins(__BuildControl__control198_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control198))
			__controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control199))
			__controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control200))
			__controlSkins(__BuildControl__control203_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control203))
			__controlSkins(__BuildControl__control207_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control207))
			__controlSkins(__BuildControl__control235_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control235))
			__controlSkins(__BuildControl__control244_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control244))
			__controlSkins(__BuildControl__control246_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control246))
			__controlSkins(__BuildControl__control247_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control247))
			__controlSkins(__BuildControl__control249_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control249))
			__controlSkins(__BuildControl__control253_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control253))
			__controlSkins(__BuildControl__control257_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control257))
			__controlSkins(__BuildControl__control258_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control258))
			__controlSkins(__BuildControl__control267_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control267))
			__controlSkins(__BuildControl__control273_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control273))
			__controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control274))
			__controlSkins(__BuildControl__control281_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control281))
			__controlSkins(__BuildControl__control286_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control286))
			__controlSkins(__BuildControl__control287_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control287))
			' Entries from here on cover scheduler editor controls, report controls and the chart
			' control. Any builder that casts with CType, as the ones below do, must cast to the
			' type named in its ControlSkin, or applying the skin throws InvalidCastException.
			__controlSkins(__BuildControl__control288_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control288))
			__controlSkins(__BuildControl__control294_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control294))
			__controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control295))
			__controlSkins(__BuildControl__control297_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control297))
			__controlSkins(__BuildControl__control298_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control298))
			__controlSkins(__BuildControl__control301_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control301))
			__controlSkins(__BuildControl__control304_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control304))
			__controlSkins(__BuildControl__control306_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control306))
			__controlSkins(__BuildControl__control312_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control312))
			' The body runs only while the flag is still False. Once it is True, the assignment is
			' skipped.
			If Not __initialized Then
				__initialized = True
			End If
		End Sub
		''' <summary>
		''' This is the root folder the base class uses for theme-relative resolution. Every
		''' hard-coded path in this class begins with this same prefix, so renaming the theme folder
		''' means changing all of them together.
		''' </summary>
		Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
			Get
				Return "~/App_Themes/SoftOrange/"
			End Get
		End Property
		''' <summary>
		''' Returns the dictionary filled in the constructor itself rather than a new one, so the
		''' base class sees all 71 skins. Any change made to it affects later lookups.
		''' </summary>
		Protected Overrides ReadOnly Property ControlSkins() As IDictionary
			Get
				Return __controlSkins
			End Get
		End Property
		''' <summary>
		''' Exposes the 19-element array built in the constructor, returning the same instance on
		''' every call.
		''' </summary>
		Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
			Get
				Return __linkedStyleSheets
			End Get
		End Property
		''' <summary>
		''' This is the skin builder for ASPxButton, registered under control2's key. CType throws
		''' InvalidCastException if it is handed any other control type. After setting three theme
		''' properties, it returns the same instance it received.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Function __BuildControl__control2(ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As ASPxButton = CType(ctrl, ASPxButton)
			' Both path patterns keep a {0} placeholder instead of a folder name, so the
			' ASPxButton and ASPxButtonEdit builders share the identical pattern strings.
			__ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
			__ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
			' The postfix matches the theme name. The three assignments are independent of one
			' another, which is why the ASPxButtonEdit builder can set the same properties in a
			' different order.
			__ctrl.CssPostfix = "SoftOrange"
			Return __ctrl
		End Function
		''' <summary>
		''' This is the innermost step of the ASPxButtonEdit chain. It receives the
		''' ErrorTextPaddings object owned by the error frame style and edits it in place, adding 4
		''' px of left padding. Nothing is returned because the object belongs to its parent.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control6(__ctrl As DevExpress.Web.ASPxClasses.Paddings)
			DirectCast(__ctrl, DevExpress.Web.ASPxClasses.Paddings).PaddingLeft = New System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
		End Sub
		''' <summary>
		''' This is the middle step. It sets a 4 px ImageSpacing on the error frame, then passes
		''' that style's own ErrorTextPaddings to control6, so both values land on the
		''' ASPxButtonEdit's validation error frame.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control5(__ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
			DirectCast(__ctrl, DevExpress.Web.ASPxEditors.ErrorFrameStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
			__BuildControl__control6(__ctrl.ErrorTextPaddings)
		End Sub
		''' <summary>
		''' This is the outer step. It only forwards the ErrorFrameStyle of the ValidationSettings
		''' it receives to control5 and adds no settings itself.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control4(__ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
			__BuildControl__control5(__ctrl.ErrorFrameStyle)
		End Sub
		''' <summary>
		''' This is the skin builder for ASPxButtonEdit. After the same three theme properties as
		''' the ASPxButton builder, it walks ValidationSettings through control4, control5 and
		''' control6, editing the nested objects in place before returning the cast control.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Function __BuildControl__control3(ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As ASPxButtonEdit = CType(ctrl, ASPxButtonEdit)
			__ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
			__ctrl.CssPostfix = "SoftOrange"
			__ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
			' The nested objects are reached through the control's own ValidationSettings
			' property. If that property returned Nothing, control4 would fail with
			' NullReferenceException on its first member access.
			__BuildControl__control4(__ctrl.ValidationSettings)
			Return __ctrl
		End Function
		''' <summary>
		''' Sets 16 px of Spacing on whatever CalendarHeaderFooterStyle it is handed. It touches no
		''' other property, so existing values on that style stay as they were.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control8(__ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
			DirectCast(__ctrl, DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle).Spacing = New System.Web.UI.WebControls.Unit(16.0, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Follows the same pattern as control8 but with 1 px of Spacing. The two differ only in
		''' this value, so a caller chooses 16 px or 1 px by which method it calls.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control9(__ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
			DirectCast(__ctrl, DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle).Spacing = New System.Web.UI.WebControls.Unit(1.0, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Repeats control6, adding 4 px of left padding to the Paddings object it receives and
		''' editing it in place.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control12(__ctrl As DevExpress.Web.ASPxClasses.Paddings)
			DirectCast(__ctrl, DevExpress.Web.ASPxClasses.Paddings).PaddingLeft = New System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Repeats control5 with identical 4 px values, then delegates to control12 rather than
		''' control6. This keeps the chain separate from the ASPxButtonEdit one, so either can be
		''' changed without affecting the other.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control11(__ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
			DirectCast(__ctrl, DevExpress.Web.ASPxEditors.ErrorFrameStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0, UnitType.Pixel)
			__BuildControl__control12(__ctrl.ErrorTextPaddings)
		End Sub
		''' <summary>
		''' This is the entry point of the second validation chain and mirrors control4: it hands
		''' the ErrorFrameStyle of the received ValidationSettings to control11.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control10(__ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
			__BuildControl__control11(__ctrl.ErrorFrameStyle)
		End Sub
		''' <summary>
		''' Points the ImageProperties it receives at Loading.gif in the theme's Web folder. The
		''' tilde path is app-relative, resolving against the application root like the style sheets
		''' above.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCode>
		Private Sub __BuildControl__control13(__ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
			DirectCast(__ctrl, DevExpress.Web.ASPxClasses.ImageProperties).Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
		End Sub
	End Class
End Namespace

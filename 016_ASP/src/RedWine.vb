' Defines the RedWine page theme. The constructor fills a dictionary that maps skin keys to
' ControlSkin objects, where each one pairs a control type with a build method, and it builds an
' array of stylesheet paths. ASP.NET reads both through the overridden ControlSkins and
' LinkedStyleSheets properties when it applies the theme to a page. When a skin is applied, its
' build method casts the control and sets its CSS postfix and CSS file paths. Nested style
' settings are handled by small helpers chained from outer objects to inner ones. Each helper
' changes the sub-object it is handed in place.
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Namespace ASP
    Partial Public Class RedWine
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Runs all registration work on every construction. The skin table and stylesheet list
        ''' must be ready before the base class reads them through the overridden properties.
        ''' </summary>
        Public Sub New()
            ' The initial size of 71 matches the 71 registrations below, one per line, so the
            ' dictionary does not have to grow while the constructor runs.
            __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
            ' An upper bound of 18 gives 19 elements, indexed 0 through 18. Visual Basic requires
            ' the initializer count to match the bound exactly, so adding or removing a path means
            ' changing the 18 as well. Each path starts with "~/" and is resolved against the
            ' application root.
            Me.__linkedStyleSheets = New String(18) {"~/App_Themes/RedWine/Chart/styles.css", "~/App_Themes/RedWine/Editors/sprite.css", "~/App_Themes/RedWine/Editors/styles.css", "~/App_Themes/RedWine/GridView/sprite.css", "~/App_Themes/RedWine/GridView/styles.css", "~/App_Themes/RedWine/HtmlEditor/sprite.css", "~/App_Themes/RedWine/HtmlEditor/styles.css", "~/App_Themes/RedWine/PivotGrid/sprite.css", "~/App_Themes/RedWine/PivotGrid/styles.css", "~/App_Themes/RedWine/Scheduler/sprite.css", "~/App_Themes/RedWine/Scheduler/styles.css", "~/App_Themes/RedWine/SpellChecker/styles.css", "~/App_Themes/RedWine/TreeList/sprite.css", "~/App_Themes/RedWine/TreeList/styles.css", "~/App_Themes/RedWine/Web/HESprite.css", "~/App_Themes/RedWine/Web/sprite.css", "~/App_Themes/RedWine/Web/styles.css", "~/App_Themes/RedWine/XtraReports/sprite.css", "~/App_Themes/RedWine/XtraReports/styles.css"}
            ' Each ControlSkin stores the control type and a delegate to a build method. The build
            ' method is not called here; it runs later, once for each matching control, when the
            ' theme is applied. The dictionary indexer overwrites an existing key, so if two key
            ' fields held the same value, only the later registration would survive.
            __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), AddressOf __BuildControl__control2)
            __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), AddressOf __BuildControl__control3)
            __controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), AddressOf __BuildControl__control7)
            __controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), AddressOf __BuildControl__control16)
            __controlSkins(__BuildControl__control18_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), AddressOf __BuildControl__control18)
            __controlSkins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), AddressOf __BuildControl__control21)
            __controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), AddressOf __BuildControl__control22)
            __controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), AddressOf __BuildControl__control23)
            __controlSkins(__BuildControl__control25_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), AddressOf __BuildControl__control25)
            __controlSkins(__BuildControl__control29_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), AddressOf __BuildControl__control29)
            __controlSkins(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), AddressOf __BuildControl__control34)
            __controlSkins(__BuildControl__control37_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), AddressOf __BuildControl__control37)
            __controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), AddressOf __BuildControl__control44)
            __controlSkins(__BuildControl__control48_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), AddressOf __BuildControl__control48)
            __controlSkins(__BuildControl__control52_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), AddressOf __BuildControl__control52)
            __controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), AddressOf __BuildControl__control55)
            __controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), AddressOf __BuildControl__control59)
            __controlSkins(__BuildControl__control67_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), AddressOf __BuildControl__control67)
            __controlSkins(__BuildControl__control72_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), AddressOf __BuildControl__control72)
            __controlSkins(__BuildControl__control76_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), AddressOf __BuildControl__control76)
            ' The grid view gets one registration like every other type here. Its build method
            ' receives the control as a plain Control and must cast it to this exact type.
            __controlSkins(__BuildControl__control93_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), AddressOf __BuildControl__control93)
            __controlSkins(__BuildControl__control106_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), AddressOf __BuildControl__control106)
            __controlSkins(__BuildControl__control111_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), AddressOf __BuildControl__control111)
            __controlSkins(__BuildControl__control121_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), AddressOf __BuildControl__control121)
            __controlSkins(__BuildControl__control122_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), AddressOf __BuildControl__control122)
            __controlSkins(__BuildControl__control127_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), AddressOf __BuildControl__control127)
            __controlSkins(__BuildControl__control130_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), AddressOf __BuildControl__control130)
            __controlSkins(__BuildControl__control131_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), AddressOf __BuildControl__control131)
            __controlSkins(__BuildControl__control136_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), AddressOf __BuildControl__control136)
            __controlSkins(__BuildControl__control138_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), AddressOf __BuildControl__control138)
            ' ASPxMenu is registered four times, on this line and the next three, each under its
            ' own key field and build method. Distinct key values let one control type carry
            ' several skins, because with equal keys each assignment would replace the one before
            ' it.
            __controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control142)
            __controlSkins(__BuildControl__control147_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control147)
            __controlSkins(__BuildControl__control152_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control152)
            __controlSkins(__BuildControl__control157_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), AddressOf __BuildControl__control157)
            __controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), AddressOf __BuildControl__control159)
            __controlSkins(__BuildControl__control161_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), AddressOf __BuildControl__control161)
            __controlSkins(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), AddressOf __BuildControl__control175)
            __controlSkins(__BuildControl__control178_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), AddressOf __BuildControl__control178)
            __controlSkins(__BuildControl__control185_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), AddressOf __BuildControl__control185)
            __controlSkins(__BuildControl__control193_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), AddressOf __BuildControl__control193)
            ' ASPxPopupMenu has its own entry apart from the ASPxMenu ones. A skin is looked up by
            ' the key stored with it, so a popup menu does not pick up any of the ASPxMenu skins
            ' through this table.
            __controlSkins(__BuildControl__control195_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), AddressOf __BuildControl__control195)
            __controlSkins(__BuildControl__control198_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), AddressOf __BuildControl__control198)
            __controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), AddressOf __BuildControl__control199)
            __controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), AddressOf __BuildControl__control200)
            __controlSkins(__BuildControl__control201_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), AddressOf __BuildControl__control201)
            __controlSkins(__BuildControl__control202_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), AddressOf __BuildControl__control202)
            __controlSkins(__BuildControl__control205_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), AddressOf __BuildControl__control205)
            __controlSkins(__BuildControl__control207_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), AddressOf __BuildControl__control207)
            __controlSkins(__BuildControl__control230_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), AddressOf __BuildControl__control230)
            __controlSkins(__BuildControl__control253_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), AddressOf __BuildControl__control253)
            __controlSkins(__BuildControl__control255_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), AddressOf __BuildControl__control255)
            __controlSkins(__BuildControl__control256_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), AddressOf __BuildControl__control256)
            __controlSkins(__BuildControl__control258_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), AddressOf __BuildControl__control258)
            __controlSkins(__BuildControl__control260_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), AddressOf __BuildControl__control260)
            __controlSkins(__BuildControl__control264_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), AddressOf __BuildControl__control264)
            __controlSkins(__BuildControl__control265_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), AddressOf __BuildControl__control265)
            __controlSkins(__BuildControl__control286_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), AddressOf __BuildControl__control286)
            __controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), AddressOf __BuildControl__control291)
            __controlSkins(__BuildControl__control292_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), AddressOf __BuildControl__control292)
            __controlSkins(__BuildControl__control299_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), AddressOf __BuildControl__control299)
            __controlSkins(__BuildControl__control304_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), AddressOf __BuildControl__control304)
            __controlSkins(__BuildControl__control305_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), AddressOf __BuildControl__control305)
            ' The scheduler editor types from here on are registered like the top-level controls,
            ' each pairing its type with its own build method.
            __controlSkins(__BuildControl__control306_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), AddressOf __BuildControl__control306)
            __controlSkins(__BuildControl__control311_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), AddressOf __BuildControl__control311)
            __controlSkins(__BuildControl__control312_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), AddressOf __BuildControl__control312)
            __controlSkins(__BuildControl__control314_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), AddressOf __BuildControl__control314)
            __controlSkins(__BuildControl__control315_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), AddressOf __BuildControl__control315)
            __controlSkins(__BuildControl__control318_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), AddressOf __BuildControl__control318)
            __controlSkins(__BuildControl__control321_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), AddressOf __BuildControl__control321)
            __controlSkins(__BuildControl__control323_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), AddressOf __BuildControl__control323)
            __controlSkins(__BuildControl__control328_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), AddressOf __BuildControl__control328)

            ' Sets the flag only the first time it is seen unset. Nothing in the constructor
            ' depends on it, so the registrations above repeat for every new instance.
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Reports the theme folder as an application-relative path. ASP.NET uses it as the base
        ''' directory for this theme, matching the "~/App_Themes/RedWine/" prefix used in every path
        ''' in this class.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/RedWine/"
            End Get
        End Property

        ''' <summary>
        ''' Hands back the table filled in the constructor, so it is non-empty only after
        ''' construction has finished. ASP.NET looks up skins in this dictionary by key and then
        ''' calls the stored build delegate on the control.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return __controlSkins
            End Get
        End Property

        ''' <summary>
        ''' Returns the same array instance on every call. Any code that changes an element changes
        ''' the list seen by every later caller of this instance.
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return __linkedStyleSheets
            End Get
        End Property

        ' Methods
        Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' CType throws InvalidCastException if the control is not an ASPxButton. The
            ' ControlSkin registration ties this method to that type, which keeps the cast valid.
            Dim b As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
            ' The "{0}" is a literal part of the string, not formatted by this code. The same
            ' pattern is used for both the sprite and styles paths in every control build method
            ' shown here.
            b.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
            b.CssPostfix = "RedWine"
            b.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
            ' Returns the same instance it received after changing it in place; no new control is
            ' created.
            Return b
        End Function

        ''' <summary>
        ''' Gives error text a 4-pixel left padding. Pixel units are absolute, so the gap does not
        ''' scale with font size.
        ''' </summary>
        Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New Unit(4, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Sets a 4-pixel gap between the error image and its text, then passes the frame's
        ''' ErrorTextPaddings object down to the padding helper. ErrorTextPaddings must already hold
        ''' an instance, or the helper would fail with a null reference.
        ''' </summary>
        Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New Unit(4, UnitType.Pixel)
            __BuildControl__control6(__ctrl.ErrorTextPaddings)
        End Sub

        ''' <summary>
        ''' The outer link of the validation chain: ValidationSettings, then ErrorFrameStyle, then
        ''' ErrorTextPaddings. Each step only reads the sub-object and passes it on.
        ''' </summary>
        Private Sub __BuildControl__control4(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            __BuildControl__control5(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' Does the same CSS setup as the button and then styles validation. The cast fails for any
        ''' control that is not an ASPxButtonEdit.
        ''' </summary>
        Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim b As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
            b.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
            b.CssPostfix = "RedWine"
            b.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
            ' Runs after the CSS properties are set, though neither step reads anything the other
            ' writes, so swapping them would give the same result.
            __BuildControl__control4(b.ValidationSettings)
            Return b
        End Function

        ''' <summary>
        ''' Gives this calendar header or footer style 17 pixels of spacing. The next helper sets 1
        ''' pixel on another CalendarHeaderFooterStyle instance, so the two must be applied to
        ''' different objects to keep both values.
        ''' </summary>
        Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New Unit(17, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' A 1-pixel spacing, against 17 in the helper above. If both were called on the same
        ''' object, whichever ran last would win.
        ''' </summary>
        Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New Unit(1, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Same 4-pixel left padding as the button edit's chain, kept in a separate method.
        ''' Changing one chain leaves the other editor's error text unchanged.
        ''' </summary>
        Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New Unit(4, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Mirrors the button edit error frame setup: a 4-pixel image gap and then the padding
        ''' helper. It depends on ErrorFrameStyle.ErrorTextPaddings being non-null in the same way.
        ''' </summary>
        Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New Unit(4, UnitType.Pixel)
            __BuildControl__control12(__ctrl.ErrorTextPaddings)
        End Sub

        ''' <summary>
        ''' Entry point of the second validation chain. It has the same structure as the button edit
        ''' chain but is a separate method, so the two can take different values.
        ''' </summary>
        Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            __BuildControl__control11(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' Points the image at a GIF under the theme's Web folder. The "~/" prefix makes the path
        ''' relative to the application root, not to the requesting page.
        ''' </summary>
        Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
            ' Places the loading panel image to the right of its content. This helper takes the
            ' settings object itself, so a caller must pass a non-null SettingsLoadingPanel.
            __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
        End Sub

    End Class
End Namespace

' Builds a page theme that gives one common look to the ASPx web controls. The constructor fills a
' table that maps skin keys to pairs of control type and builder method, and it lists the
' stylesheets that themed pages link. ASP.NET reads that table through ControlSkins when it
' applies the theme to a page, picks the entry for a control, and calls its builder with that
' control. Each builder casts the control to its registered type, sets CSS paths, a class suffix
' and sometimes nested style or image settings, then returns the same instance. The constructor
' fills both collections, and the properties below only hand them out.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class Office2010Blue
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor and every builder that
        ''' carries the attribute. This keeps theme setup out of the way when you debug page code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' The initial size of 71 matches the 71 ControlSkin registrations below, so the table
            ' is sized for every entry at once. HybridDictionary stays a small list-backed store
            ' for a few items and switches to a hash table past that size. If you add or remove a
            ' registration, update this number too. A wrong number only changes sizing, not
            ' results.
            __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
            ' Each of these 19 app-relative paths is returned by LinkedStyleSheets, and the page
            ' framework links each one from the head of a themed page. Most folders give a
            ' sprite.css and a styles.css. Chart and SpellChecker give only styles.css, and Web
            ' also adds HESprite.css. The builders below point controls at styles.css and
            ' sprite.css files through a {0} pattern, so the folders named here must exist on
            ' disk.
            Me.__linkedStyleSheets = New String() {
                "~/App_Themes/Office2010Blue/Chart/styles.css",
                "~/App_Themes/Office2010Blue/Editors/sprite.css",
                "~/App_Themes/Office2010Blue/Editors/styles.css",
                "~/App_Themes/Office2010Blue/GridView/sprite.css",
                "~/App_Themes/Office2010Blue/GridView/styles.css",
                "~/App_Themes/Office2010Blue/HtmlEditor/sprite.css",
                "~/App_Themes/Office2010Blue/HtmlEditor/styles.css",
                "~/App_Themes/Office2010Blue/PivotGrid/sprite.css",
                "~/App_Themes/Office2010Blue/PivotGrid/styles.css",
                "~/App_Themes/Office2010Blue/Scheduler/sprite.css",
                "~/App_Themes/Office2010Blue/Scheduler/styles.css",
                "~/App_Themes/Office2010Blue/SpellChecker/styles.css",
                "~/App_Themes/Office2010Blue/TreeList/sprite.css",
                "~/App_Themes/Office2010Blue/TreeList/styles.css",
                "~/App_Themes/Office2010Blue/Web/HESprite.css",
                "~/App_Themes/Office2010Blue/Web/sprite.css",
                "~/App_Themes/Office2010Blue/Web/styles.css",
                "~/App_Themes/Office2010Blue/XtraReports/sprite.css",
                "~/App_Themes/Office2010Blue/XtraReports/styles.css"}
            ' Every registration follows the same pattern: a key field, the control type the skin
            ' is for, and a delegate to the builder method that styles an instance. The type
            ' passed here must match the CType inside the builder. If the two disagree, applying
            ' the skin throws InvalidCastException for the mismatched control. Assigning through
            ' the indexer replaces any earlier entry with an equal key, so two registrations that
            ' share a key value leave only the later one.
            __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control2))
            __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control3))
            __controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control4))
            __controlSkins(__BuildControl__control8_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control8))
            __controlSkins(__BuildControl__control11_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control11))
            __controlSkins(__BuildControl__control15_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control15))
            __controlSkins(__BuildControl__control16_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control16))
            __controlSkins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control17))
            __controlSkins(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control19))
            __controlSkins(__BuildControl__control20_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control20))
            __controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control23))
            __controlSkins(__BuildControl__control30_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control30))
            __controlSkins(__BuildControl__control33_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control33))
            __controlSkins(__BuildControl__control36_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control36))
            __controlSkins(__BuildControl__control41_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control41))
            __controlSkins(__BuildControl__control44_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control44))
            __controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control45))
            __controlSkins(__BuildControl__control49_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control49))
            __controlSkins(__BuildControl__control55_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control55))
            __controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control59))
            __controlSkins(__BuildControl__control75_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control75))
            __controlSkins(__BuildControl__control90_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control90))
            __controlSkins(__BuildControl__control95_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control95))
            __controlSkins(__BuildControl__control107_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control107))
            __controlSkins(__BuildControl__control108_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control108))
            __controlSkins(__BuildControl__control114_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control114))
            __controlSkins(__BuildControl__control117_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control117))
            __controlSkins(__BuildControl__control118_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control118))
            __controlSkins(__BuildControl__control121_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control121))
            __controlSkins(__BuildControl__control123_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control123))
            ' ASPxMenu is registered four times, here and on the next three lines, each time with
            ' its own key field and its own builder (124, 129, 134, 140). The menu can therefore
            ' carry more than one skin at once. If any two of these keys held the same value, the
            ' later line would overwrite the earlier one.
            __controlSkins(__BuildControl__control124_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control124))
            __controlSkins(__BuildControl__control129_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control129))
            __controlSkins(__BuildControl__control134_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control134))
            __controlSkins(__BuildControl__control140_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control140))
            __controlSkins(__BuildControl__control143_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control143))
            __controlSkins(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control146))
            __controlSkins(__BuildControl__control165_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control165))
            __controlSkins(__BuildControl__control172_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control172))
            __controlSkins(__BuildControl__control174_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control174))
            __controlSkins(__BuildControl__control187_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control187))
            ' ASPxPopupMenu has its own entry rather than sharing one of the ASPxMenu entries
            ' above. Changing the menu builders therefore does not change how popup menus are
            ' styled.
            __controlSkins(__BuildControl__control190_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control190))
            __controlSkins(__BuildControl__control196_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control196))
            __controlSkins(__BuildControl__control197_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control197))
            __controlSkins(__BuildControl__control198_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control198))
            __controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control199))
            __controlSkins(__BuildControl__control200_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control200))
            __controlSkins(__BuildControl__control203_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control203))
            __controlSkins(__BuildControl__control207_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control207))
            __controlSkins(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control216))
            __controlSkins(__BuildControl__control236_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control236))
            __controlSkins(__BuildControl__control239_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control239))
            __controlSkins(__BuildControl__control240_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control240))
            __controlSkins(__BuildControl__control242_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control242))
            __controlSkins(__BuildControl__control246_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control246))
            __controlSkins(__BuildControl__control247_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control247))
            __controlSkins(__BuildControl__control248_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control248))
            __controlSkins(__BuildControl__control265_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control265))
            __controlSkins(__BuildControl__control268_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control268))
            __controlSkins(__BuildControl__control269_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control269))
            __controlSkins(__BuildControl__control281_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control281))
            __controlSkins(__BuildControl__control286_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control286))
            __controlSkins(__BuildControl__control287_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control287))
            ' The scheduler's small editor controls are registered here and at 95, 101 and 102.
            ' The report viewer parts are registered at 96 to 99, and the chart at 100. Each is
            ' skinned by its own builder like the larger controls.
            __controlSkins(__BuildControl__control288_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control288))
            __controlSkins(__BuildControl__control291_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control291))
            __controlSkins(__BuildControl__control292_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control292))
            __controlSkins(__BuildControl__control294_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control294))
            __controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control295))
            __controlSkins(__BuildControl__control299_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control299))
            __controlSkins(__BuildControl__control304_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control304))
            __controlSkins(__BuildControl__control307_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control307))
            __controlSkins(__BuildControl__control310_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf Me.__BuildControl__control310))
            ' The flag is set to True once the table is filled. The If leaves it alone when it is
            ' already True.
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Reports ~/App_Themes/Office2010Blue/ as the theme's base directory. The framework uses
        ''' it when it needs the theme folder for relative paths. It names the same folder as every
        ''' literal path in this class, so renaming the folder means updating all of them.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/Office2010Blue/"
            End Get
        End Property

        ''' <summary>
        ''' ASP.NET looks up skins through this dictionary when it themes a control. A control whose
        ''' key has no entry is left unstyled by this theme.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return __controlSkins
            End Get
        End Property

        ''' <summary>
        ''' Returns the array built in the constructor. Its order is the order in which the
        ''' stylesheet links are emitted, which decides which rule wins when two files style the
        ''' same selector.
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return __linkedStyleSheets
            End Get
        End Property

        ''' <summary>
        ''' Builder for ASPxButton. It receives the control being themed and returns the same
        ''' object, because ControlSkinDelegate expects a Control back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2(ByVal __ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' CType throws when __ctrl is not an ASPxButton. The registration at 32 is what
            ' guarantees the right type arrives.
            Dim __target As DevExpress.Web.ASPxEditors.ASPxButton = CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
            ' The {0} slot makes this a pattern rather than one file, so the control fills in a
            ' folder name. The result is meant to hit one of the per-folder files listed at 12,
            ' for example an Editors or Web sprite.css.
            __target.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            __target.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            ' CssPostfix is the suffix the control puts on its CSS class names. It has to equal
            ' the suffix used in the theme's styles.css, or the rules there will not match.
            __target.CssPostfix = "Office2010Blue"
            Return __target
        End Function

        ''' <summary>
        ''' Builder for ASPxButtonEdit. It uses the same three path settings as the button, plus
        ''' Spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3(ByVal __ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __target As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
            __target.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            __target.CssPostfix = "Office2010Blue"
            __target.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            ' Spacing is set to 0 here, while the ASPxButton builder leaves its spacing untouched.
            __target.Spacing = 0
            Return __target
        End Function

        ''' <summary>
        ''' Helper that edits a calendar style object rather than a control. It is a Sub because
        ''' nothing needs to be returned, and it works on whatever object the caller passes in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            Dim __target As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
            ' Unit(1, UnitType.Pixel) renders as 1px. The number is a pixel count, not a
            ' percentage or em value.
            __target.Spacing = New Unit(1, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Called only from the calendar builder, with the calendar's LoadingPanelStyle. Its body
        ''' is identical to __BuildControl__control10, which the callback panel uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __target As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            ' New Unit(5, UnitType.Pixel) gives 5px of spacing around the loading image.
            __target.ImageSpacing = New Unit(5, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Sets the loading animation for the calendar. The image comes from the Editors folder,
        ''' while the callback panel's helper at 175 uses the Web folder's Loading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Dim __target As DevExpress.Web.ASPxClasses.ImageProperties = __ctrl
            ' This is an app-relative path, so Editors/Loading.gif must exist under the theme
            ' folder. A missing file gives a broken image rather than an error when the page is
            ' built.
            __target.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Builder for ASPxCalendar. It first sets the shared CSS path, suffix and sprite pattern.
        ''' It then passes three sub-objects to the helpers above, because those settings belong to
        ''' nested style and image objects rather than the calendar itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4(ByVal __ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __target As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxCalendar)
            __target.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            __target.CssPostfix = "Office2010Blue"
            __target.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            ' HeaderStyle is passed to __BuildControl__control5, which gives the header 1px
            ' spacing.
            Me.__BuildControl__control5(__target.HeaderStyle)
            ' LoadingPanelStyle is passed to __BuildControl__control6, which gives the loading
            ' image 5px of spacing.
            Me.__BuildControl__control6(__target.LoadingPanelStyle)
            ' LoadingPanelImage is passed to __BuildControl__control7, which points it at
            ' Editors/Loading.gif.
            Me.__BuildControl__control7(__target.LoadingPanelImage)
            Return __target
        End Function

        ''' <summary>
        ''' Image helper used only by the callback panel builder at 192. It sets the Web folder's
        ''' Loading.gif as the image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Dim __target As DevExpress.Web.ASPxClasses.ImageProperties = __ctrl
            __target.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' This duplicates __BuildControl__control6 line for line. Changing one helper does not
        ''' change the other, so the calendar and callback panel spacing can drift apart if only one
        ''' is edited.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            Dim __target As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
            __target.ImageSpacing = New Unit(5, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Builder for ASPxCallbackPanel. Unlike the button and calendar builders, it sets no
        ''' SpriteCssFilePath; it sets only the stylesheet pattern, the class suffix and the loading
        ''' panel's image and style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8(ByVal __ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' The cast relies on the registration at 35, which pairs this builder with the
            ' ASPxCallbackPanel type.
            Dim __target As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(__ctrl, DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
            __target.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            __target.CssPostfix = "Office2010Blue"
            ' The image is set before the style here, the reverse of the calendar builder. The two
            ' helpers touch separate objects, so the order does not change the result.
            Me.__BuildControl__control9(__target.LoadingPanelImage)
            Me.__BuildControl__control10(__target.LoadingPanelStyle)
            ' The same instance that came in is returned, styled in place. The skin has no new
            ' control for the framework to substitute.
            Return __target
        End Function
    End Class
End Namespace

' Sets up a page theme that gives DevExpress web controls shared default settings and links the
' theme's style sheets to every page that uses it. The constructor fills two fields: a dictionary
' that maps skin keys to ControlSkin entries, each pairing a control type with a builder delegate,
' and an array of style sheet URLs. Three overridden properties hand these fields and the theme
' folder to ASP.NET, which reads them after construction. When a themed page builds a control
' whose key is in the dictionary, the framework calls the matching delegate with that control
' instance. The builders shown cast the control, write theme paths and a CSS postfix, and pass
' nested style objects down a chain of smaller builders that set pixel spacings.
#Region "Imports"

Imports System

Imports System.Web
Imports System.Web.UI
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
Imports System.Web.UI.WebControls

#End Region

Namespace ASP

#Region "Youthful"
    Partial Public Class Youthful
        Inherits System.Web.UI.PageTheme

#Region "Methods"

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor. The constructor must
        ''' fully populate __controlSkins and __linkedStyleSheets, because ControlSkins and
        ''' LinkedStyleSheets return these fields directly and would otherwise give ASP.NET Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            ' The capacity of 71 matches the number of registrations that follow. Seventy-one
            ' entries are far past HybridDictionary's small-list threshold, so the initial size
            ' lets it go straight to its hashtable form instead of switching storage partway
            ' through the loads.
            __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
            ' The theme's style sheets are kept as app-relative paths under the theme folder.
            ' There are nineteen of them, grouped by control family, and each group has a sprite
            ' sheet, a styles sheet, or both. Their order sets their order in the page, and with
            ' standard CSS cascading a later sheet wins a tie in specificity. Keep that in mind
            ' when you reorder or insert entries.
            __linkedStyleSheets = New String() {
                "~/App_Themes/Youthful/Chart/styles.css",
                "~/App_Themes/Youthful/Editors/sprite.css",
                "~/App_Themes/Youthful/Editors/styles.css",
                "~/App_Themes/Youthful/GridView/sprite.css",
                "~/App_Themes/Youthful/GridView/styles.css",
                "~/App_Themes/Youthful/HtmlEditor/sprite.css",
                "~/App_Themes/Youthful/HtmlEditor/styles.css",
                "~/App_Themes/Youthful/PivotGrid/sprite.css",
                "~/App_Themes/Youthful/PivotGrid/styles.css",
                "~/App_Themes/Youthful/Scheduler/sprite.css",
                "~/App_Themes/Youthful/Scheduler/styles.css",
                "~/App_Themes/Youthful/SpellChecker/styles.css",
                "~/App_Themes/Youthful/TreeList/sprite.css",
                "~/App_Themes/Youthful/TreeList/styles.css",
                "~/App_Themes/Youthful/Web/HESprite.css",
                "~/App_Themes/Youthful/Web/sprite.css",
                "~/App_Themes/Youthful/Web/styles.css",
                "~/App_Themes/Youthful/XtraReports/sprite.css",
                "~/App_Themes/Youthful/XtraReports/styles.css"
            }
            ' Each registration stores a ControlSkin under a precomputed key. The entry ties a
            ' control type to the builder that styles it, and ASP.NET finds a control's skin by a
            ' key derived from its type and SkinID. Entries are set through the indexer, not Add,
            ' so a repeated key silently replaces the earlier entry instead of throwing. The
            ' GetType given here must be the same type that the builder casts to. Otherwise the
            ' CType inside the builder fails when the skin is applied.
            __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control2))
            __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control3))
            __controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control7))
            __controlSkins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control17))
            __controlSkins(__BuildControl__control19_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control19))
            __controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control22))
            __controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control23))
            __controlSkins(__BuildControl__control24_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control24))
            __controlSkins(__BuildControl__control34_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control34))
            __controlSkins(__BuildControl__control38_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control38))
            __controlSkins(__BuildControl__control43_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control43))
            __controlSkins(__BuildControl__control46_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control46))
            __controlSkins(__BuildControl__control53_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control53))
            __controlSkins(__BuildControl__control59_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control59))
            __controlSkins(__BuildControl__control63_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control63))
            __controlSkins(__BuildControl__control66_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control66))
            __controlSkins(__BuildControl__control70_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control70))
            __controlSkins(__BuildControl__control78_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control78))
            __controlSkins(__BuildControl__control83_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control83))
            __controlSkins(__BuildControl__control87_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control87))
            __controlSkins(__BuildControl__control105_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control105))
            __controlSkins(__BuildControl__control120_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control120))
            __controlSkins(__BuildControl__control127_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control127))
            __controlSkins(__BuildControl__control136_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control136))
            __controlSkins(__BuildControl__control137_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control137))
            __controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control142))
            __controlSkins(__BuildControl__control145_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control145))
            __controlSkins(__BuildControl__control146_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control146))
            __controlSkins(__BuildControl__control151_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control151))
            __controlSkins(__BuildControl__control153_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control153))
            ' ASPxMenu is registered four times with four different keys, so all four entries
            ' survive in the dictionary. If any two of these keys ever became equal, only the
            ' later builder would be kept.
            __controlSkins(__BuildControl__control157_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control157))
            __controlSkins(__BuildControl__control162_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control162))
            __controlSkins(__BuildControl__control166_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control166))
            __controlSkins(__BuildControl__control171_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control171))
            __controlSkins(__BuildControl__control173_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control173))
            __controlSkins(__BuildControl__control186_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control186))
            __controlSkins(__BuildControl__control203_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control203))
            __controlSkins(__BuildControl__control209_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control209))
            __controlSkins(__BuildControl__control210_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control210))
            __controlSkins(__BuildControl__control220_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control220))
            __controlSkins(__BuildControl__control222_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control222))
            __controlSkins(__BuildControl__control226_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control226))
            __controlSkins(__BuildControl__control227_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control227))
            __controlSkins(__BuildControl__control228_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control228))
            __controlSkins(__BuildControl__control229_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control229))
            __controlSkins(__BuildControl__control230_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control230))
            __controlSkins(__BuildControl__control233_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control233))
            __controlSkins(__BuildControl__control237_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control237))
            __controlSkins(__BuildControl__control247_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control247))
            __controlSkins(__BuildControl__control269_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control269))
            __controlSkins(__BuildControl__control271_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control271))
            __controlSkins(__BuildControl__control272_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control272))
            __controlSkins(__BuildControl__control274_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control274))
            __controlSkins(__BuildControl__control278_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control278))
            __controlSkins(__BuildControl__control282_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control282))
            __controlSkins(__BuildControl__control283_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control283))
            __controlSkins(__BuildControl__control302_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control302))
            __controlSkins(__BuildControl__control307_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control307))
            __controlSkins(__BuildControl__control308_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control308))
            __controlSkins(__BuildControl__control314_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control314))
            __controlSkins(__BuildControl__control319_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control319))
            __controlSkins(__BuildControl__control320_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control320))
            __controlSkins(__BuildControl__control321_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control321))
            __controlSkins(__BuildControl__control326_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control326))
            __controlSkins(__BuildControl__control327_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control327))
            __controlSkins(__BuildControl__control329_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control329))
            __controlSkins(__BuildControl__control330_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control330))
            __controlSkins(__BuildControl__control333_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control333))
            __controlSkins(__BuildControl__control336_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control336))
            __controlSkins(__BuildControl__control338_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control338))
            __controlSkins(__BuildControl__control343_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control343))
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' This returns the theme's own folder as the app-relative base for the theme. The folder
        ''' prefix matches the one used in every style sheet and CSS path in this class, so changing
        ''' one without the others would split the theme across two folders.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/Youthful/"
            End Get
        End Property

        ''' <summary>
        ''' ASP.NET reads this dictionary to find the skin for a control. It returns the live field
        ''' built in the constructor, not a copy, so anything that changes the dictionary changes
        ''' which skins apply from then on.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return __controlSkins
            End Get
        End Property

        ''' <summary>
        ''' ASP.NET reads this array to emit link elements for the theme's style sheets in the page
        ''' head. The array itself is returned, in the order set in the constructor.
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return __linkedStyleSheets
            End Get
        End Property

        ''' <summary>
        ''' This builder runs through the ControlSkin registered for ASPxButton. It receives the
        ''' control already created on the page and returns that same instance after writing three
        ''' theme properties to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            ' The cast holds because this delegate is registered only against the ASPxButton type.
            ' If some other control type were routed here, CType would throw InvalidCastException.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
            ' The {0} in both paths is a format placeholder that the control library fills with a
            ' subfolder name. The subfolders listed in __linkedStyleSheets, such as Editors and
            ' Web, show the folder layout these paths are meant to resolve into.
            __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
            ' CssPostfix is the suffix added to the CSS class names the control renders. It must
            ' match the suffix used in the theme's styles.css files, or the rules there will not
            ' select this control.
            __ctrl.CssPostfix = "Youthful"
            Return __ctrl

        End Function

        ''' <summary>
        ''' This builder sets the left padding of the error text to 4 pixels. It is reached only
        ''' from __BuildControl__control5, as the last step of the ASPxButtonEdit chain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

            ' Unit(4.0R, Pixel) is a Double-valued unit that renders as 4px. Any padding side this
            ' method does not touch keeps the value the object already had.
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)

        End Sub

        ''' <summary>
        ''' This builder styles the error frame that validation shows. It sets one spacing directly
        ''' and passes the frame's padding object on to the next builder, so both values are in
        ''' place before control returns up the chain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

            ' ImageSpacing of 4 pixels is the gap next to the error image. It equals the 4px left
            ' padding set on the error text in the next step.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' ErrorTextPaddings is a child object of the style, so it is filled in place by the
            ' padding builder rather than replaced.
            Me.__BuildControl__control6(__ctrl.ErrorTextPaddings)

        End Sub

        ''' <summary>
        ''' This builder exists only to pass ValidationSettings.ErrorFrameStyle to the frame
        ''' builder. It sets nothing of its own on ValidationSettings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control4(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

            ' The chain runs ButtonEdit, then ValidationSettings, then ErrorFrameStyle, then
            ' ErrorTextPaddings. Each step hands the next one an object owned by the object it
            ' received.
            Me.__BuildControl__control5(__ctrl.ErrorFrameStyle)

        End Sub

        ''' <summary>
        ''' This builder is registered for ASPxButtonEdit. It does everything the ASPxButton builder
        ''' does, plus it configures validation display through the nested builders. It returns the
        ''' same control instance it was given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

            ' The cast relies on the registration pairing this delegate with ASPxButtonEdit. Any
            ' other type arriving here would make CType throw.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
            __ctrl.CssPostfix = "Youthful"
            __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
            ' The nested settings are written after the three path and postfix properties. These
            ' assignments are independent of one another, so their order here, which differs from
            ' the ASPxButton builder, has no effect on the result.
            Me.__BuildControl__control4(__ctrl.ValidationSettings)
            Return __ctrl

        End Function

        ''' <summary>
        ''' This builder sets the same 4px left error-text padding as __BuildControl__control6 and
        ''' ends a second, parallel validation chain. Editing one chain does not change the other,
        ''' so both must be edited to keep the two error displays alike.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)

        End Sub

        ''' <summary>
        ''' This builder matches __BuildControl__control5: it sets a 4px image spacing and then
        ''' fills ErrorTextPaddings through __BuildControl__control10. The 4px image gap and the 4px
        ''' text padding are meant to be changed together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control10(__ctrl.ErrorTextPaddings)

        End Sub

        ''' <summary>
        ''' This builder starts the second chain from a ValidationSettings object. It does nothing
        ''' except forward ErrorFrameStyle to __BuildControl__control9.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

            Me.__BuildControl__control9(__ctrl.ErrorFrameStyle)

        End Sub

        ''' <summary>
        ''' This builder takes a calendar header or footer style and sets only its Spacing. Its
        ''' twin, __BuildControl__control12, uses a different width.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

            ' Spacing of 3 pixels is the tighter of the two header/footer variants. For
            ' comparison, __BuildControl__control12 uses 8px.
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(3.0R, System.Web.UI.WebControls.UnitType.Pixel)

        End Sub

        ''' <summary>
        ''' This builder has the same target type as __BuildControl__control11 but sets a wider
        ''' spacing. The two are kept as separate methods so each style instance can get its own
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

            ' Spacing of 8 pixels is 5px more than the 3px variant in __BuildControl__control11.
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)

        End Sub

        ''' <summary>
        ''' This builder sets two spacings on the calendar's fast-navigation style. Any other
        ''' properties of that style keep the values they already had.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)

            ' MonthYearSpacing of 1 pixel keeps the month and year parts close together in the
            ' fast-navigation area.
            __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' ImageSpacing of 14 pixels is the largest spacing in this file. It is 14 times the
            ' 1px month-year gap set just above it.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)

        End Sub

#End Region

    End Class
#End Region

End Namespace

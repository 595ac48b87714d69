Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class Moderno
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Builds the two tables this theme hands to ASP.NET: the list of style sheets to link and the
    ''' skin dictionary that pairs each control type with the function that styles it. Both fields
    ''' must be filled here, because the overridden properties below return them as they are, with
    ''' no fallback. The DebuggerNonUserCode attribute makes the debugger step over this constructor
    ''' and each builder below, so stepping into the theme does not stop here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' The size hint of 71 equals the number of skin registrations that follow (one per line,
        ' ASPxButton through WeekOfMonthEdit). A hint this large makes HybridDictionary start with
        ' a hash table instead of a small list, so no resize happens while the entries are added.
        ' Adding or removing registrations without changing the hint still works and only changes
        ' the starting capacity.
        __controlSkins = New System.Collections.Specialized.HybridDictionary(71)
        ' Nineteen sheets, grouped by control family and in alphabetical folder order. Each family
        ' folder supplies styles.css and, for most families, a sprite.css. Where two sheets define
        ' a rule with the same selector and specificity, the later one in this array wins under
        ' the normal CSS cascade, so reordering entries can change how controls look. Every path
        ' sits under the directory returned by AppRelativeTemplateSourceDirectory.
        __linkedStyleSheets = New String() { _
            "~/App_Themes/Moderno/Chart/styles.css", _
            "~/App_Themes/Moderno/Editors/sprite.css", _
            "~/App_Themes/Moderno/Editors/styles.css", _
            "~/App_Themes/Moderno/GridView/sprite.css", _
            "~/App_Themes/Moderno/GridView/styles.css", _
            "~/App_Themes/Moderno/HtmlEditor/sprite.css", _
            "~/App_Themes/Moderno/HtmlEditor/styles.css", _
            "~/App_Themes/Moderno/PivotGrid/sprite.css", _
            "~/App_Themes/Moderno/PivotGrid/styles.css", _
            "~/App_Themes/Moderno/Scheduler/sprite.css", _
            "~/App_Themes/Moderno/Scheduler/styles.css", _
            "~/App_Themes/Moderno/SpellChecker/styles.css", _
            "~/App_Themes/Moderno/TreeList/sprite.css", _
            "~/App_Themes/Moderno/TreeList/styles.css", _
            "~/App_Themes/Moderno/Web/HESprite.css", _
            "~/App_Themes/Moderno/Web/sprite.css", _
            "~/App_Themes/Moderno/Web/styles.css", _
            "~/App_Themes/Moderno/XtraReports/sprite.css", _
            "~/App_Themes/Moderno/XtraReports/styles.css"}
        ' Each registration stores a ControlSkin under its key field. The ControlSkin holds the
        ' control type it targets and a delegate to the builder that sets that control's
        ' properties. Assigning through the indexer replaces any earlier entry with an equal key
        ' rather than throwing. Two registrations that end up with the same key therefore leave
        ' only the later one in force.
        __controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control2))
        __controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control3))
        __controlSkins(__BuildControl__control7_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control7))
        __controlSkins(__BuildControl__control15_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control15))
        __controlSkins(__BuildControl__control17_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control17))
        __controlSkins(__BuildControl__control21_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control21))
        __controlSkins(__BuildControl__control22_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control22))
        __controlSkins(__BuildControl__control23_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control23))
        __controlSkins(__BuildControl__control33_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control33))
        __controlSkins(__BuildControl__control37_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control37))
        __controlSkins(__BuildControl__control42_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control42))
        __controlSkins(__BuildControl__control45_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control45))
        __controlSkins(__BuildControl__control52_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control52))
        __controlSkins(__BuildControl__control56_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control56))
        __controlSkins(__BuildControl__control60_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control60))
        __controlSkins(__BuildControl__control64_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control64))
        __controlSkins(__BuildControl__control68_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control68))
        __controlSkins(__BuildControl__control80_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control80))
        __controlSkins(__BuildControl__control84_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control84))
        __controlSkins(__BuildControl__control85_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control85))
        __controlSkins(__BuildControl__control105_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control105))
        __controlSkins(__BuildControl__control121_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control121))
        __controlSkins(__BuildControl__control125_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control125))
        __controlSkins(__BuildControl__control142_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control142))
        __controlSkins(__BuildControl__control143_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control143))
        __controlSkins(__BuildControl__control150_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control150))
        __controlSkins(__BuildControl__control153_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control153))
        __controlSkins(__BuildControl__control154_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control154))
        __controlSkins(__BuildControl__control159_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control159))
        __controlSkins(__BuildControl__control161_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control161))
        __controlSkins(__BuildControl__control165_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control165))
        __controlSkins(__BuildControl__control168_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control168))
        __controlSkins(__BuildControl__control175_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control175))
        __controlSkins(__BuildControl__control181_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control181))
        __controlSkins(__BuildControl__control183_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control183))
        __controlSkins(__BuildControl__control185_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control185))
        __controlSkins(__BuildControl__control197_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control197))
        __controlSkins(__BuildControl__control199_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control199))
        __controlSkins(__BuildControl__control205_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control205))
        __controlSkins(__BuildControl__control216_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control216))
        __controlSkins(__BuildControl__control218_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control218))
        __controlSkins(__BuildControl__control222_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control222))
        __controlSkins(__BuildControl__control223_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control223))
        __controlSkins(__BuildControl__control224_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control224))
        __controlSkins(__BuildControl__control225_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control225))
        __controlSkins(__BuildControl__control226_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control226))
        __controlSkins(__BuildControl__control229_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control229))
        __controlSkins(__BuildControl__control232_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control232))
        __controlSkins(__BuildControl__control242_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control242))
        __controlSkins(__BuildControl__control258_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control258))
        __controlSkins(__BuildControl__control260_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control260))
        __controlSkins(__BuildControl__control261_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control261))
        __controlSkins(__BuildControl__control264_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control264))
        __controlSkins(__BuildControl__control268_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control268))
        __controlSkins(__BuildControl__control272_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control272))
        __controlSkins(__BuildControl__control273_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control273))
        __controlSkins(__BuildControl__control283_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control283))
        __controlSkins(__BuildControl__control288_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control288))
        __controlSkins(__BuildControl__control289_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control289))
        __controlSkins(__BuildControl__control295_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control295))
        __controlSkins(__BuildControl__control301_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control301))
        __controlSkins(__BuildControl__control302_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control302))
        __controlSkins(__BuildControl__control303_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control303))
        __controlSkins(__BuildControl__control307_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control307))
        __controlSkins(__BuildControl__control308_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control308))
        __controlSkins(__BuildControl__control310_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control310))
        __controlSkins(__BuildControl__control311_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control311))
        __controlSkins(__BuildControl__control314_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control314))
        __controlSkins(__BuildControl__control317_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control317))
        __controlSkins(__BuildControl__control318_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control318))
        __controlSkins(__BuildControl__control322_skinKey) = New System.Web.UI.ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New System.Web.UI.ControlSkinDelegate(AddressOf __BuildControl__control322))
        ' Setting the flag is this block's only effect. After the first construction it stays
        ' True, and later passes through this constructor leave it unchanged.
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Base directory for the theme's relative URLs. It matches the prefix of every style sheet,
    ''' sprite and image path used in this class, so moving the theme folder means changing this
    ''' value and all of those literals together.
    ''' </summary>
    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "~/App_Themes/Moderno/"
        End Get
    End Property

    ''' <summary>
    ''' Gives the base PageTheme the dictionary filled in the constructor. The base class looks up
    ''' skins in it when a themed control is created. A control type with no entry here keeps its
    ''' own default property values.
    ''' </summary>
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property

    ''' <summary>
    ''' The base theme adds these sheets to the page as link elements. The array is returned as it
    ''' is rather than copied, so code that changes its contents changes the list for every later
    ''' use of this instance.
    ''' </summary>
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return __linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' Skin builder for ASPxButton, reached through the ControlSkinDelegate registered in the
    ''' constructor. It receives the control being themed, sets its CSS paths and postfix, and
    ''' returns that same instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton

        ' The cast succeeds because the dictionary pairs this builder with the ASPxButton type. If
        ' it were registered against another type, CType would throw InvalidCastException at the
        ' moment the skin is applied.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButton)

        ' The {0} placeholder stands for a folder name and follows the same pattern as the linked
        ' sheets. For example, Editors gives ~/App_Themes/Moderno/Editors/sprite.css, which is one
        ' of the entries in the constructor's list.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' The postfix has to match the theme's folder name and the sheets linked above. The class
        ' names the control uses then line up with the rules in those files.
        __ctrl.CssPostfix = "Moderno"
        ' Same placeholder scheme as the sprite path, so Web resolves to
        ' ~/App_Themes/Moderno/Web/styles.css. The sprite file and the style file for one folder
        ' are therefore always taken from the same place.
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"

        ' ControlSkinDelegate must return a Control. The builder returns the instance it was
        ' given, now changed in place, not a new control.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Skin builder for ASPxButtonEdit. It does the same CSS setup as the button builder, adds a
    ''' spacing value, and then passes the validation settings object to the nested builder chain.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit

        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxButtonEdit)

        ' Zero spacing, with no unit given. It is the only property this builder sets that the
        ' button builder does not.
        __ctrl.Spacing = 0
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Begins a chain of nested builders: ValidationSettings goes to control4, its
        ' ErrorFrameStyle goes to control5, and that style's ErrorTextPaddings goes to control6.
        ' The result is a 4-pixel image spacing and a 4-pixel left padding on the error text. Each
        ' step changes the object it receives in place and returns nothing, so the order of calls
        ' matters only in that each object must exist before it is passed on.
        __BuildControl__control4(__ctrl.ValidationSettings)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Nested builder that takes an ImageProperties object and points its Url at the loading
    ''' animation image in the Editors folder. Like the other Sub builders, it changes the object it
    ''' is given and returns nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"

    End Sub

    ''' <summary>
    ''' Nested builder for a CalendarHeaderFooterStyle that sets its spacing to 1 pixel. The next
    ''' builder takes the same type but uses 10 pixels, so the two must not be swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(1)

    End Sub

    ''' <summary>
    ''' Nested builder for a CalendarHeaderFooterStyle that sets its spacing to 10 pixels, ten times
    ''' the value in the builder above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(10)

    End Sub

    ''' <summary>
    ''' Nested builder for a LoadingPanelStyle that puts 8 pixels between the loading image and the
    ''' rest of the panel content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(8)

    End Sub

    ''' <summary>
    ''' Sets only the left padding, to 4 pixels. The other sides of the Paddings object keep
    ''' whatever values they already had.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)

    End Sub

    ''' <summary>
    ''' Sets the same values as control5: 4 pixels of image spacing, then 4 pixels of left padding
    ''' on the error text through control14. Because the two pairs are separate methods, changing
    ''' the values in one pair does not change the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        ' Passes the style's own ErrorTextPaddings object on to be changed in place, so the
        ' padding becomes part of this error frame style.
        __BuildControl__control14(__ctrl.ErrorTextPaddings)

    End Sub

    ''' <summary>
    ''' Left padding of 4 pixels for the error text in the ButtonEdit validation chain. The other
    ''' sides are left as they were.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)

    End Sub

    ''' <summary>
    ''' Error frame styling for ButtonEdit validation. It puts 4 pixels between the error image and
    ''' the text, then hands off the text padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        ' Last step of the chain that starts in the ButtonEdit builder. It ends with
        ' ErrorTextPaddings.PaddingLeft set to 4 pixels.
        __BuildControl__control6(__ctrl.ErrorTextPaddings)

    End Sub

    ''' <summary>
    ''' Middle step of the chain. It receives the ButtonEdit's ValidationSettings and passes only
    ''' its ErrorFrameStyle further down, so no other validation setting is changed by this theme.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __BuildControl__control5(__ctrl.ErrorFrameStyle)

    End Sub

End Class
End Namespace

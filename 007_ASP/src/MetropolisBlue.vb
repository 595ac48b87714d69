Imports System.Web.UI

Namespace ASP
    ''' <summary>
    ''' This theme links nineteen stylesheets and registers one skin method for each of 68
    ''' DevExpress control types. Each method casts the control it is given and sets the control's
    ''' CSS paths, class postfix, images, colours and sizes. Shared values such as the blue
    ''' (0,114,198) and the silver 1 px borders are repeated in several methods. Changing the look
    ''' of one family therefore means finding every copy.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope> _
    Public Class MetropolisBlue
        Inherits PageTheme
        ''' <summary>
        ''' The constructor fills the two tables that the overridden properties hand back to the
        ''' base class: the stylesheet array first, then the skin table. LinkedStyleSheets returns
        ''' the array field exactly as it stands. That field has no initializer, so without the
        ''' assignment below the property would return Nothing. The skin dictionary is created by
        ''' its own field initializer, so the constructor only has to fill it.
        ''' </summary>
        Public Sub New()
            ' In Visual Basic, instance field initializers run right after the call to MyBase.New.
            ' The HybridDictionary declared with New further down therefore already exists when
            ' the registrations below write into it. If that field lost its initializer, the first
            ' registration would throw a NullReferenceException.
            MyBase.New()
            ' The bound 18 gives nineteen slots, because Visual Basic array bounds are inclusive
            ' (indices 0 to 18). The initializer holds exactly nineteen paths. Visual Basic
            ' rejects the line if the bound and the number of entries disagree, so adding or
            ' removing a stylesheet means changing the bound as well. The links are emitted in
            ' array order. For rules of equal specificity, a later file therefore wins over an
            ' earlier one, for example Web/styles.css over Editors/styles.css.
            Me.__linkedStyleSheets = New String(18) { _
                "~/App_Themes/MetropolisBlue/Chart/styles.css", _
                "~/App_Themes/MetropolisBlue/Editors/Sprite.css", _
                "~/App_Themes/MetropolisBlue/Editors/styles.css", _
                "~/App_Themes/MetropolisBlue/GridView/sprite.css", _
                "~/App_Themes/MetropolisBlue/GridView/styles.css", _
                "~/App_Themes/MetropolisBlue/HtmlEditor/sprite.css", _
                "~/App_Themes/MetropolisBlue/HtmlEditor/styles.css", _
                "~/App_Themes/MetropolisBlue/PivotGrid/Sprite.css", _
                "~/App_Themes/MetropolisBlue/PivotGrid/styles.css", _
                "~/App_Themes/MetropolisBlue/Scheduler/Sprite.css", _
                "~/App_Themes/MetropolisBlue/Scheduler/styles.css", _
                "~/App_Themes/MetropolisBlue/SpellChecker/styles.css", _
                "~/App_Themes/MetropolisBlue/TreeList/Sprite.css", _
                "~/App_Themes/MetropolisBlue/TreeList/styles.css", _
                "~/App_Themes/MetropolisBlue/Web/HESprite.css", _
                "~/App_Themes/MetropolisBlue/Web/Sprite.css", _
                "~/App_Themes/MetropolisBlue/Web/styles.css", _
                "~/App_Themes/MetropolisBlue/XtraReports/Sprite.css", _
                "~/App_Themes/MetropolisBlue/XtraReports/styles.css"}
            ' Each entry ties one control type to the method that sets its look. The key comes
            ' from a Shared field, and Shared field initializers run before the first instance is
            ' constructed, so the keys are already built when this line runs. A control reaches a
            ' method only when the key built from its own type and SkinID matches the stored key.
            ' The method then casts with CType, which throws InvalidCastException if a control of
            ' any other type were passed in. The indexer assignment replaces an existing entry
            ' instead of throwing, so if the same key is registered twice, only the later method
            ' is kept.
            Me.__controlSkins(__BuildControl__control2_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButton), New ControlSkinDelegate(AddressOf Me.__BuildControl__control2))
            ' Entries are found by key, so the order of these lines only matters when two of them
            ' share a key. Each line ties three things together: a key field, the GetType of a
            ' control class, and the build method that casts to that class. All three must name
            ' the same class. If they do not, a control would be handed to a method that casts it
            ' to some other type.
            Me.__controlSkins(__BuildControl__control3_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control3))
            Me.__controlSkins(__BuildControl__control4_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), New ControlSkinDelegate(AddressOf Me.__BuildControl__control4))
            Me.__controlSkins(__BuildControl__control6_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control6))
            Me.__controlSkins(__BuildControl__control8_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), New ControlSkinDelegate(AddressOf Me.__BuildControl__control8))
            Me.__controlSkins(__BuildControl__control12_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), New ControlSkinDelegate(AddressOf Me.__BuildControl__control12))
            Me.__controlSkins(__BuildControl__control13_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), New ControlSkinDelegate(AddressOf Me.__BuildControl__control13))
            Me.__controlSkins(__BuildControl__control14_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control14))
            Me.__controlSkins(__BuildControl__control23_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control23))
            Me.__controlSkins(__BuildControl__control24_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), New ControlSkinDelegate(AddressOf Me.__BuildControl__control24))
            Me.__controlSkins(__BuildControl__control26_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), New ControlSkinDelegate(AddressOf Me.__BuildControl__control26))
            Me.__controlSkins(__BuildControl__control31_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control31))
            Me.__controlSkins(__BuildControl__control36_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), New ControlSkinDelegate(AddressOf Me.__BuildControl__control36))
            Me.__controlSkins(__BuildControl__control37_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control37))
            Me.__controlSkins(__BuildControl__control42_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), New ControlSkinDelegate(AddressOf Me.__BuildControl__control42))
            Me.__controlSkins(__BuildControl__control45_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control45))
            Me.__controlSkins(__BuildControl__control46_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), New ControlSkinDelegate(AddressOf Me.__BuildControl__control46))
            Me.__controlSkins(__BuildControl__control51_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control51))
            Me.__controlSkins(__BuildControl__control55_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), New ControlSkinDelegate(AddressOf Me.__BuildControl__control55))
            Me.__controlSkins(__BuildControl__control59_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), New ControlSkinDelegate(AddressOf Me.__BuildControl__control59))
            Me.__controlSkins(__BuildControl__control74_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), New ControlSkinDelegate(AddressOf Me.__BuildControl__control74))
            Me.__controlSkins(__BuildControl__control86_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), New ControlSkinDelegate(AddressOf Me.__BuildControl__control86))
            Me.__controlSkins(__BuildControl__control88_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), New ControlSkinDelegate(AddressOf Me.__BuildControl__control88))
            Me.__controlSkins(__BuildControl__control95_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), New ControlSkinDelegate(AddressOf Me.__BuildControl__control95))
            Me.__controlSkins(__BuildControl__control96_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), New ControlSkinDelegate(AddressOf Me.__BuildControl__control96))
            Me.__controlSkins(__BuildControl__control103_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), New ControlSkinDelegate(AddressOf Me.__BuildControl__control103))
            Me.__controlSkins(__BuildControl__control106_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control106))
            Me.__controlSkins(__BuildControl__control107_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), New ControlSkinDelegate(AddressOf Me.__BuildControl__control107))
            Me.__controlSkins(__BuildControl__control109_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control109))
            Me.__controlSkins(__BuildControl__control111_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), New ControlSkinDelegate(AddressOf Me.__BuildControl__control111))
            Me.__controlSkins(__BuildControl__control112_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), New ControlSkinDelegate(AddressOf Me.__BuildControl__control112))
            Me.__controlSkins(__BuildControl__control114_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), New ControlSkinDelegate(AddressOf Me.__BuildControl__control114))
            Me.__controlSkins(__BuildControl__control116_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control116))
            ' ASPxPageControl and ASPxTabControl come from the same namespace, but each has its
            ' own key and its own build method. Only the page control's method sets a loading
            ' image. A change meant for both tab-style controls has to be made in both methods.
            Me.__controlSkins(__BuildControl__control124_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control124))
            Me.__controlSkins(__BuildControl__control126_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPager.ASPxPager), New ControlSkinDelegate(AddressOf Me.__BuildControl__control126))
            Me.__controlSkins(__BuildControl__control128_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), New ControlSkinDelegate(AddressOf Me.__BuildControl__control128))
            Me.__controlSkins(__BuildControl__control139_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control139))
            ' ASPxPopupMenu has its own entry next to ASPxMenu. Both methods turn submenu shadows
            ' off and use the Web loading animation. Only the ASPxMenu method sets AutoSeparators
            ' and ItemSpacing, so a popup menu gets neither of those values from this theme.
            Me.__controlSkins(__BuildControl__control142_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), New ControlSkinDelegate(AddressOf Me.__BuildControl__control142))
            Me.__controlSkins(__BuildControl__control144_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), New ControlSkinDelegate(AddressOf Me.__BuildControl__control144))
            Me.__controlSkins(__BuildControl__control145_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), New ControlSkinDelegate(AddressOf Me.__BuildControl__control145))
            Me.__controlSkins(__BuildControl__control146_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), New ControlSkinDelegate(AddressOf Me.__BuildControl__control146))
            Me.__controlSkins(__BuildControl__control147_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control147))
            Me.__controlSkins(__BuildControl__control148_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), New ControlSkinDelegate(AddressOf Me.__BuildControl__control148))
            Me.__controlSkins(__BuildControl__control151_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control151))
            Me.__controlSkins(__BuildControl__control152_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), New ControlSkinDelegate(AddressOf Me.__BuildControl__control152))
            Me.__controlSkins(__BuildControl__control172_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control172))
            Me.__controlSkins(__BuildControl__control173_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), New ControlSkinDelegate(AddressOf Me.__BuildControl__control173))
            Me.__controlSkins(__BuildControl__control175_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control175))
            Me.__controlSkins(__BuildControl__control176_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), New ControlSkinDelegate(AddressOf Me.__BuildControl__control176))
            Me.__controlSkins(__BuildControl__control179_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control179))
            Me.__controlSkins(__BuildControl__control180_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), New ControlSkinDelegate(AddressOf Me.__BuildControl__control180))
            Me.__controlSkins(__BuildControl__control181_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control181))
            Me.__controlSkins(__BuildControl__control182_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), New ControlSkinDelegate(AddressOf Me.__BuildControl__control182))
            Me.__controlSkins(__BuildControl__control189_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), New ControlSkinDelegate(AddressOf Me.__BuildControl__control189))
            Me.__controlSkins(__BuildControl__control191_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), New ControlSkinDelegate(AddressOf Me.__BuildControl__control191))
            Me.__controlSkins(__BuildControl__control192_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), New ControlSkinDelegate(AddressOf Me.__BuildControl__control192))
            Me.__controlSkins(__BuildControl__control204_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), New ControlSkinDelegate(AddressOf Me.__BuildControl__control204))
            Me.__controlSkins(__BuildControl__control209_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control209))
            Me.__controlSkins(__BuildControl__control210_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), New ControlSkinDelegate(AddressOf Me.__BuildControl__control210))
            ' MonthEdit here, and RecurrenceTypeEdit, WeekDaysEdit and WeekOfMonthEdit below, are
            ' control types of their own, separate from ASPxScheduler. The scheduler's build
            ' method never touches them. Each one gets only the postfix, CSS path and sprite path
            ' from its own method.
            Me.__controlSkins(__BuildControl__control211_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control211))
            Me.__controlSkins(__BuildControl__control212_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control212))
            ' The report document map, parameters panel, toolbar and viewer each have a key apart
            ' from ASPxDocumentViewer. Of these four, only the viewer's method sets a loading
            ' image or a loading-panel style.
            Me.__controlSkins(__BuildControl__control213_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), New ControlSkinDelegate(AddressOf Me.__BuildControl__control213))
            Me.__controlSkins(__BuildControl__control216_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), New ControlSkinDelegate(AddressOf Me.__BuildControl__control216))
            Me.__controlSkins(__BuildControl__control217_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportToolbar), New ControlSkinDelegate(AddressOf Me.__BuildControl__control217))
            Me.__controlSkins(__BuildControl__control221_skinKey) = New ControlSkin(GetType(DevExpress.XtraReports.Web.ReportViewer), New ControlSkinDelegate(AddressOf Me.__BuildControl__control221))
            Me.__controlSkins(__BuildControl__control226_skinKey) = New ControlSkin(GetType(DevExpress.XtraCharts.Web.WebChartControl), New ControlSkinDelegate(AddressOf Me.__BuildControl__control226))
            Me.__controlSkins(__BuildControl__control227_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control227))
            Me.__controlSkins(__BuildControl__control228_skinKey) = New ControlSkin(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), New ControlSkinDelegate(AddressOf Me.__BuildControl__control228))
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Relative URLs in the theme resolve against this directory. Every path in this class is
        ''' written out in full as "~/App_Themes/MetropolisBlue/...". Renaming the theme folder
        ''' therefore means changing this value, every such literal, and the stylesheet list.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/MetropolisBlue/"
            End Get
        End Property

        ''' <summary>
        ''' Assigned only in the constructor. LinkedStyleSheets returns this same array rather than
        ''' a copy. A caller that wrote into one of its elements would therefore change the list for
        ''' this theme instance.
        ''' </summary>
        Private __linkedStyleSheets As String()
        ''' <summary>
        ''' Each path becomes a link element in the page head. This happens only on pages whose head
        ''' element carries runat="server".
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return Me.__linkedStyleSheets
            End Get
        End Property

        Private Shared __initialized As Boolean

        ''' <summary>
        ''' All keys pass the same SkinID argument, so each control type has exactly one skin here.
        ''' A second look for the same type needs its own key built with a different SkinID, plus
        ''' its own registration in the constructor.
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")
        ''' <summary>
        ''' Shared fields are initialized in declaration order when the class is first used. The
        ''' constructor reads each key field by name, so three things must agree: the number in the
        ''' field name, the class inside GetType, and the build method registered with that key.
        ''' </summary>
        Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButtonEdit), "")
        Private Shared __BuildControl__control4_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCalendar), "")
        Private Shared __BuildControl__control6_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel), "")
        Private Shared __BuildControl__control8_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCaptcha), "")
        Private Shared __BuildControl__control12_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBox), "")
        Private Shared __BuildControl__control13_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxCheckBoxList), "")
        Private Shared __BuildControl__control14_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxCloudControl.ASPxCloudControl), "")
        Private Shared __BuildControl__control23_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxColorEdit), "")
        Private Shared __BuildControl__control24_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxComboBox), "")
        Private Shared __BuildControl__control26_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDataView.ASPxDataView), "")
        Private Shared __BuildControl__control31_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDateEdit), "")
        Private Shared __BuildControl__control36_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxDateNavigator), "")
        Private Shared __BuildControl__control37_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxDocking.ASPxDockPanel), "")
        Private Shared __BuildControl__control42_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ASPxDocumentViewer), "")
        Private Shared __BuildControl__control45_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxDropDownEdit), "")
        Private Shared __BuildControl__control46_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFileManager.ASPxFileManager), "")
        Private Shared __BuildControl__control51_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxFilterControl), "")
        Private Shared __BuildControl__control55_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxFormLayout.ASPxFormLayout), "")
        Private Shared __BuildControl__control59_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridLookup.ASPxGridLookup), "")
        Private Shared __BuildControl__control74_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxGridView.ASPxGridView), "")
        Private Shared __BuildControl__control86_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHeadline.ASPxHeadline), "")
        Private Shared __BuildControl__control88_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor), "")
        Private Shared __BuildControl__control95_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxHyperLink), "")
        Private Shared __BuildControl__control96_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageGallery.ASPxImageGallery), "")
        Private Shared __BuildControl__control103_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxImageSlider.ASPxImageSlider), "")
        Private Shared __BuildControl__control106_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxLabel), "")
        Private Shared __BuildControl__control107_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxListBox), "")
        Private Shared __BuildControl__control109_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel), "")
        Private Shared __BuildControl__control111_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxMemo), "")
        Private Shared __BuildControl__control112_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxMenu), "")
        Private Shared __BuildControl__control114_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNavBar.ASPxNavBar), "")
        Private Shared __BuildControl__control116_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxNewsControl.ASPxNewsControl), "")
        Private Shared __BuildControl__control124_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxPageControl), "")
        Private Shared __BuildControl__control126_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPager.ASPxPager), "")
        Private Shared __BuildControl__control128_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid), "")
        Private Shared __BuildControl__control139_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxPopupControl.ASPxPopupControl), "")
        Private Shared __BuildControl__control142_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxMenu.ASPxPopupMenu), "")
        Private Shared __BuildControl__control144_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxProgressBar), "")
        Private Shared __BuildControl__control145_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButton), "")
        Private Shared __BuildControl__control146_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxRadioButtonList), "")
        Private Shared __BuildControl__control147_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRatingControl.ASPxRatingControl), "")
        Private Shared __BuildControl__control148_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRibbon.ASPxRibbon), "")
        Private Shared __BuildControl__control151_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel), "")
        Private Shared __BuildControl__control152_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.ASPxScheduler), "")
        Private Shared __BuildControl__control172_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl), "")
        Private Shared __BuildControl__control173_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker), "")
        Private Shared __BuildControl__control175_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxSpinEdit), "")
        Private Shared __BuildControl__control176_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxSplitter.ASPxSplitter), "")
        Private Shared __BuildControl__control179_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTabControl.ASPxTabControl), "")
        Private Shared __BuildControl__control180_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTextBox), "")
        Private Shared __BuildControl__control181_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTimeEdit), "")
        Private Shared __BuildControl__control182_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex), "")
        Private Shared __BuildControl__control189_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTokenBox), "")
        Private Shared __BuildControl__control191_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxTrackBar), "")
        Private Shared __BuildControl__control192_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeList.ASPxTreeList), "")
        Private Shared __BuildControl__control204_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxTreeView.ASPxTreeView), "")
        Private Shared __BuildControl__control209_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxUploadControl.ASPxUploadControl), "")
        Private Shared __BuildControl__control210_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxValidationSummary), "")
        Private Shared __BuildControl__control211_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.MonthEdit), "")
        Private Shared __BuildControl__control212_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit), "")
        Private Shared __BuildControl__control213_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportDocumentMap), "")
        Private Shared __BuildControl__control216_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportParametersPanel), "")
        Private Shared __BuildControl__control217_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportToolbar), "")
        Private Shared __BuildControl__control221_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraReports.Web.ReportViewer), "")
        Private Shared __BuildControl__control226_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.XtraCharts.Web.WebChartControl), "")
        Private Shared __BuildControl__control227_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit), "")
        Private Shared __BuildControl__control228_skinKey As Object = PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit), "")

        ''' <summary>
        ''' The 68 equals the number of registrations in the constructor. It is only a starting
        ''' size, so more entries still fit. A size this far above the small-list range makes the
        ''' dictionary start out as a hash table.
        ''' </summary>
        Private __controlSkins As New System.Collections.Specialized.HybridDictionary(68)
        ''' <summary>
        ''' ASP.NET consults this table for each control when it applies the theme. Whether these
        ''' values override the values written in a page's markup depends on how the page names the
        ''' theme. Named as Theme, the theme wins. Named as StyleSheetTheme, the markup wins.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return Me.__controlSkins
            End Get
        End Property

        ''' <summary>
        ''' Skin for ASPxButton. The cast gives access to the button's own properties. The three
        ''' assignments that follow set the postfix, the CSS path and the sprite path, and most
        ''' build methods in this class repeat that pattern. Each assignment overwrites one value,
        ''' so running the method twice on the same button gives the same result.
        ''' </summary>
        Private Function __BuildControl__control2(ByVal ctrl As Control) As Control
            ' CType on these class types returns the same object, not a copy. Every assignment
            ' made through __ctrl therefore changes the control that was passed in as ctrl.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButton)
            ' The postfix is appended to the CSS class names the control writes, so it must match
            ' the class names used in the theme's styles.css and sprite.css files. Every method in
            ' this class uses the same postfix.
            __ctrl.CssPostfix = "MetropolisBlue"
            ' The control fills {0} with its own folder name. The resulting folder must exist
            ' under the theme, as the folders in the stylesheet list do (Editors, GridView, Web
            ' and so on).
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            ' This is the sprite counterpart of the path above. Sprite images are located through
            ' the sprite stylesheet, so this path and the sprite files it points to must be kept
            ' together.
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            ' Returns the very object it received. No new control is created, so the settings are
            ' already on the caller's control whether or not the return value is used.
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxButtonEdit. Spacing is given the bare literal 0 here. The pager, panel and
        ''' splitter spacings elsewhere in this class are instead built as explicit pixel Unit
        ''' values. This editor sets no loading image.
        ''' </summary>
        Private Function __BuildControl__control3(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxButtonEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEdit)
            ' ButtonEdit, ColorEdit, ComboBox, DateEdit, DropDownEdit, GridLookup, SpinEdit and
            ' TokenBox all set Spacing to 0. Changing it in one method alone makes that editor
            ' differ from the others.
            __ctrl.Spacing = 0
            ' Every sprite path in the class uses this exact literal, whether it is set on a
            ' control or on one of its Images objects, so a text search for it finds them all. The
            ' cloud control, form layout, hyperlink, label, progress bar, rating control,
            ' validation summary and chart set no sprite path at all.
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Editors/Loading.gif is assigned by separate one-line methods for the calendar, captcha,
        ''' combo box, date-edit calendar, filter control, list box and token box. Switching the
        ''' animation means editing each of these methods, or replacing the file itself.
        ''' </summary>
        Private Sub __BuildControl__control5(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' Only Url is assigned, and every other value on the image object keeps what it had.
            ' Unlike the CSS and sprite paths, this path has no {0} placeholder, so it names the
            ' Editors folder no matter which control receives it.
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxCalendar: the three common paths, then the loading image through the
        ''' one-line helper above. This entry reaches only calendars placed on a page as controls in
        ''' their own right.
        ''' </summary>
        Private Function __BuildControl__control4(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCalendar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            ' The helper receives the image object that LoadingPanelImage returns, not the
            ' calendar itself. A one-line method of this shape can therefore serve any control
            ' that exposes an ImageProperties value.
            Me.__BuildControl__control5(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Web/Loading.gif is likewise set in many separate methods: callback panel, data view,
        ''' dock panel, file manager, image gallery, loading panel, menu, nav bar, news control,
        ''' page control, popup control, popup menu, title index and tree view.
        ''' </summary>
        Private Sub __BuildControl__control7(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxCallbackPanel: the three paths, then the Web loading animation. The image
        ''' is reached through LoadingPanelImage on the panel itself, whereas the dock panel reaches
        ''' its image through Images.LoadingPanel.
        ''' </summary>
        Private Function __BuildControl__control6(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl, DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control7(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' This is the captcha's own copy of the Editors loading-image helper. Its body is the same
        ''' as the calendar's, so moving or renaming Editors/Loading.gif means editing both copies,
        ''' along with the other copies for the list editors.
        ''' </summary>
        Private Sub __BuildControl__control9(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Styles the text of the captcha's refresh button: not italic, white, and with a size
        ''' built from a zero-point Unit. Only these three values are assigned. The button's other
        ''' font and style values stay as they were.
        ''' </summary>
        Private Sub __BuildControl__control10(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.RefreshButtonStyle)
            __ctrl.Font.Italic = False
            ' The size goes through two constructors. Unit holds the number 0.0 with
            ' UnitType.Point, and FontUnit wraps that Unit. Changing the number keeps the point
            ' unit. Switching to pixels means changing the UnitType argument as well.
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Point))
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' Styles the captcha's challenge image. The border width and border colour are both
        ''' cleared, and the text is drawn white on the theme blue.
        ''' </summary>
        Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
            __ctrl.BorderWidth = 0
            ' White text on the blue background. Keep enough contrast between the two if either
            ' colour changes.
            __ctrl.ForegroundColor = System.Drawing.Color.White
            ' Each channel passes through Byte, so a literal outside 0–255 is rejected at compile
            ' time as a constant that does not fit. The values 0, 114, 198 give #0072C6 (0→00,
            ' 114→72, 198→C6). The same blue appears on the cloud control, the HTML editor's
            ' view-area border and the scheduler selection.
            __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
            ' Color.Empty leaves the border colour unset. Together with the zero border width set
            ' above, this method chooses no border of its own.
            __ctrl.BorderColor = System.Drawing.Color.Empty
        End Sub

        ''' <summary>
        ''' Skin for ASPxCaptcha: the three common paths, then three helpers for the loading image,
        ''' the refresh button and the challenge image. Each helper is handed a sub-object of the
        ''' captcha rather than the captcha itself, so none of them can reach the captcha's other
        ''' settings.
        ''' </summary>
        Private Function __BuildControl__control8(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control9(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control10(__ctrl.RefreshButtonStyle)
            ' The refresh button style and the challenge image are set through their own methods,
            ' after the loading image.
            Me.__BuildControl__control11(__ctrl.ChallengeImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxCheckBox: only the postfix, CSS path and sprite path. The same three lines
        ''' make up the whole skin of several other controls. Examples are the check box list, the
        ''' radio buttons, text box, memo, time edit, track bar, upload control, site map, tab
        ''' control and the scheduler's small editors.
        ''' </summary>
        Private Function __BuildControl__control12(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        Private Function __BuildControl__control13(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Each of the seven rank builders from here on returns a fresh RankProperties with nothing
        ''' set on it, so every rank starts from the type's default values. To give one rank its own
        ''' look, set values on __ctrl in the matching builder before its Return.
        ''' </summary>
        Private Function __BuildControl__control16() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control17() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control18() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control19() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control20() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control21() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        Private Function __BuildControl__control22() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
            Return __ctrl
        End Function

        ''' <summary>
        ''' Seven RankProperties, each with default values, are added in order, so the cloud control
        ''' shows seven ranks. To change the number of ranks, add or remove both a builder method
        ''' and its Add call.
        ''' </summary>
        Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
            ' One local is reused for all seven ranks. Each builder call creates a new object, so
            ' after each Add the variable points to a different instance, and no two ranks share
            ' an object.
            Dim __ctrl1 As DevExpress.Web.ASPxCloudControl.RankProperties
            __ctrl1 = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' Skin for ASPxCloudControl. Colours are set first, then the postfix and CSS path, and
        ''' then the rank list is rebuilt. This method sets no sprite path and no loading image.
        ''' </summary>
        Private Function __BuildControl__control14(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
            ' MaxColor and MinColor are both (0,114,198), so any colour graded between them comes
            ' out as that one blue.
            __ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
            ' FromArgb with three arguments sets alpha to 255. The pair (0,114,198) is therefore
            ' the opaque colour FF0072C6 in ARGB form, the same value that MaxColor received on
            ' the line above.
            __ctrl.MinColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
            ' Silver is (192,192,192), #C0C0C0.
            __ctrl.ValueColor = System.Drawing.Color.Silver
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            ' Clearing first leaves the collection with exactly the seven ranks added next.
            ' Without the clear, they would be appended to any ranks already present.
            __ctrl.RankProperties.Clear()
            Me.__BuildControl__control15(__ctrl.RankProperties)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxColorEdit: Spacing 0 and the three paths. Unlike the combo box below, it
        ''' sets no loading image.
        ''' </summary>
        Private Function __BuildControl__control23(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The combo box's copy of the Editors loading-image helper. Its body is the same as the
        ''' calendar's and the captcha's copies.
        ''' </summary>
        Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxComboBox: Spacing 0, the three paths, and then the Editors loading
        ''' animation through the helper above.
        ''' </summary>
        Private Function __BuildControl__control24(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control25(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            ' Every pager's page-size drop-down has its popup shadow turned off in its own method,
            ' so a change here must be repeated for the others.
            __ctrl.ShowPopupShadow = False
        End Sub

        Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)
            ' The page number is the only argument to "{0}", so page 3 shows as "3". The data
            ' view, grid, grid lookup, image gallery, news control, pager, pivot grid and tree
            ' list all use this same format.
            __ctrl.CurrentPageNumberFormat = "{0}"
            ' The page-size drop-down settings are reached through the pager settings object.
            ' Here, for ASPxDataView, the shadow setting is applied only through this chain.
            Me.__BuildControl__control28(__ctrl.PageSizeItemSettings)
        End Sub

        ''' <summary>
        ''' The data view takes the Web animation, not the Editors one. Both Web/Loading.gif and
        ''' Editors/Loading.gif must exist, because different controls point to each.
        ''' </summary>
        Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control30(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            ' Pager items and the pager itself get 0 px spacing. The tree list's pager is the
            ' exception, with 1 px for both.
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Skin for ASPxDataView. The control itself gets the pager spacing and the three paths.
        ''' Three helpers then style the pager settings, the loading image and the pager style. The
        ''' number format and the page-size shadow go on PagerSettings, while the pixel spacings go
        ''' on PagerStyle, which is a separate object.
        ''' </summary>
        Private Function __BuildControl__control26(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
            ' The pager panel sits 8 px from the items. The image gallery uses the same 8 px.
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control27(__ctrl.PagerSettings)
            Me.__BuildControl__control29(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control30(__ctrl.PagerStyle)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            ' A 1 px solid silver border. The same border is set on the calendar editor inside
            ' ASPxGridView, ASPxGridLookup and ASPxTreeList, so change all four together.
            __ctrl.BorderColor = System.Drawing.Color.Silver
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            ' The R suffix makes 1.0 a Double, the type this Unit constructor takes. With
            ' UnitType.Pixel the border comes out 1px wide.
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' This level only passes the calendar style's Border on to the border helper. It sets
        ''' nothing of its own.
        ''' </summary>
        Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditStyleBase)
            Me.__BuildControl__control35(__ctrl.Border)
        End Sub

        ''' <summary>
        ''' The calendar that drops down from a date editor takes its loading image and border from
        ''' here, not from the ASPxCalendar entry.
        ''' </summary>
        Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
            Me.__BuildControl__control33(__ctrl.LoadingPanelImage)
            ' The loading image and the border both belong to CalendarProperties, so they are set
            ' here rather than on the date editor itself.
            Me.__BuildControl__control34(__ctrl.Style)
        End Sub

        ''' <summary>
        ''' Skin for ASPxDateEdit: Spacing 0 and the three paths on the editor, then its drop-down
        ''' calendar through CalendarProperties.
        ''' </summary>
        Private Function __BuildControl__control31(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control32(__ctrl.CalendarProperties)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxDateNavigator: the three common settings and nothing more. It is a separate
        ''' type from ASPxScheduler, so nothing set for the scheduler's views or selection colour
        ''' reaches it.
        ''' </summary>
        Private Function __BuildControl__control36(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The dock panel's Web loading animation, reached below through the panel's Images object.
        ''' </summary>
        Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The dock panel's sprite path is set on its Images object rather than on the panel. Its
        ''' loading image is the LoadingPanel entry of that same object.
        ''' </summary>
        Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control39(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowStyle)
            ' The header image spacing is 12 px, the same value ASPxPopupControl uses for its
            ' header.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The dock panel's postfix and CSS path go on its Styles object. Of those styles, only
        ''' Header gets a value of its own.
        ''' </summary>
        Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control41(__ctrl.Header)
        End Sub

        ''' <summary>
        ''' Nothing is set on the dock panel itself. Its sprite path, loading image, CSS path and
        ''' postfix all go through Images and Styles.
        ''' </summary>
        Private Function __BuildControl__control37(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)
            Me.__BuildControl__control38(__ctrl.Images)
            Me.__BuildControl__control40(__ctrl.Styles)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
            ' The document viewer's toolbar pane is 28 px tall.
            __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' XtraReports/Loading.gif is used by two controls, the document viewer and the report
        ''' viewer, each through its own helper. If the file moves, both helpers must change
        ''' together.
        ''' </summary>
        Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/XtraReports/Loading.gif"
        End Sub

        ''' <summary>
        ''' The document viewer takes its loading animation from the XtraReports folder, as the
        ''' report viewer does.
        ''' </summary>
        Private Function __BuildControl__control42(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            ' The toolbar pane height is set through StylesSplitter, a style object separate from
            ' the viewer's own properties.
            Me.__BuildControl__control43(__ctrl.StylesSplitter)
            Me.__BuildControl__control44(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxDropDownEdit: Spacing 0 and the three paths. Like the button edit and the
        ''' color edit, it sets no loading image.
        ''' </summary>
        Private Function __BuildControl__control45(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerSettingsFolders)
            ' Tree lines are off here, in the tree list settings, and on ASPxTreeView.
            __ctrl.ShowTreeLines = False
        End Sub

        ''' <summary>
        ''' The file manager's Web loading animation, reached through Images.LoadingPanel in the
        ''' helper below.
        ''' </summary>
        Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The file manager's sprite path is set only here, on its Images object. The file manager
        ''' control itself gets no sprite path.
        ''' </summary>
        Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control50(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The CSS path and postfix are set both on the control and on its Styles object. Change
        ''' both if either changes.
        ''' </summary>
        Private Function __BuildControl__control46(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control47(__ctrl.Styles)
            ' SettingsFolders is passed on its own, so the tree-lines setting reaches only the
            ' folder tree and no other part of the file manager.
            Me.__BuildControl__control48(__ctrl.SettingsFolders)
            Me.__BuildControl__control49(__ctrl.Images)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' The filter control's sprite path is set on its Images object, which also carries the
        ''' Editors loading animation.
        ''' </summary>
        Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control53(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' Styles receives the same postfix and CSS path that the build method below also sets on
        ''' the control itself.
        ''' </summary>
        Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Skin for ASPxFilterControl. Like the file manager, it sets the CSS path and postfix
        ''' twice, on the control and on Styles. Its sprite path is set only on Images.
        ''' </summary>
        Private Function __BuildControl__control51(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control52(__ctrl.Images)
            Me.__BuildControl__control54(__ctrl.Styles)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
            ' Gray (178,178,178) is #B2B2B2. It is used only for the bold caption of layout group
            ' boxes.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer))
            ' Bold is set on the caption's Font object. The caption's other font values keep what
            ' they had.
            __ctrl.Font.Bold = True
        End Sub

        ''' <summary>
        ''' Only the Caption of LayoutGroupBox is styled. This helper and the one below exist only
        ''' to reach it.
        ''' </summary>
        Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
            Me.__BuildControl__control58(__ctrl.Caption)
        End Sub

        Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
            Me.__BuildControl__control57(__ctrl.LayoutGroupBox)
        End Sub

        ''' <summary>
        ''' Skin for ASPxFormLayout: postfix and CSS path on the control, then the group-box
        ''' caption's colour and weight through Styles. It sets no sprite path.
        ''' </summary>
        Private Function __BuildControl__control55(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control56(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Turns the popup shadow off for the page-size drop-down of the grid inside
        ''' ASPxGridLookup.
        ''' </summary>
        Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' The embedded grid's pager shows the bare page number, as the ASPxGridView pager does.
        ''' </summary>
        Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control62(__ctrl.PageSizeItemSettings)
        End Sub

        Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditFormPopupSettings)
            ' The edit-form popup is 300 px wide and the customization window 250 px. These widths
            ' are set only for the lookup's embedded grid.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The customization window is 250 px wide, 50 px narrower than the 300 px edit-form popup
        ''' above.
        ''' </summary>
        Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewCustomizationWindowPopupSettings)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings)
            Me.__BuildControl__control64(__ctrl.EditForm)
            Me.__BuildControl__control65(__ctrl.CustomizationWindow)
        End Sub

        ''' <summary>
        ''' The embedded grid of ASPxGridLookup is styled through the lookup's own properties,
        ''' separately from the ASPxGridView entry. Keep the pager format, loading images, pager
        ''' spacing and calendar border here in step with the matching methods for ASPxGridView.
        ''' </summary>
        Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
            ' Pager settings come first, then popup widths. The two helpers write to different
            ' objects, SettingsPager and SettingsPopup.
            Me.__BuildControl__control61(__ctrl.SettingsPager)
            Me.__BuildControl__control63(__ctrl.SettingsPopup)
        End Sub

        Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' The status-bar animation (gvLoadingOnStatusBar.gif) and the panel animation
            ' (Loading.gif) are different files. Both must exist in the GridView folder.
            __ctrl.Url = "~/App_Themes/MetropolisBlue/GridView/gvLoadingOnStatusBar.gif"
        End Sub

        ''' <summary>
        ''' The lookup's grid uses GridView/Loading.gif for its main loading panel, the same file
        ''' ASPxGridView uses.
        ''' </summary>
        Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/GridView/Loading.gif"
        End Sub

        ''' <summary>
        ''' Unlike ASPxGridView's Images helper, this one sets no sprite path. The lookup's sprite
        ''' path is set on the lookup control itself.
        ''' </summary>
        Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            Me.__BuildControl__control67(__ctrl.LoadingPanelOnStatusBar)
            Me.__BuildControl__control68(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The embedded grid's pager gets 0 px for both spacings, matching the ASPxGridView pager.
        ''' </summary>
        Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Passes the Pager style of the embedded grid's pager styles on to the spacing helper
        ''' above.
        ''' </summary>
        Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
            Me.__BuildControl__control70(__ctrl.Pager)
        End Sub

        ''' <summary>
        ''' Silver, solid and 1 px for the calendar editor inside the lookup's grid. These are the
        ''' same three values as the theme's other calendar borders.
        ''' </summary>
        Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderColor = System.Drawing.Color.Silver
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceStyleBase)
            Me.__BuildControl__control73(__ctrl.Border)
        End Sub

        ''' <summary>
        ''' Of the editor styles, only Calendar is touched. This chain exists to reach the
        ''' calendar's Border.
        ''' </summary>
        Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            Me.__BuildControl__control72(__ctrl.Calendar)
        End Sub

        ''' <summary>
        ''' Skin for ASPxGridLookup. The lookup itself gets Spacing 0 and the three paths. Four
        ''' helpers then style its embedded grid: the grid properties, the images, the pager style
        ''' and the editor styles.
        ''' </summary>
        Private Function __BuildControl__control59(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control60(__ctrl.GridViewProperties)
            Me.__BuildControl__control66(__ctrl.GridViewImages)
            Me.__BuildControl__control69(__ctrl.GridViewStylesPager)
            Me.__BuildControl__control71(__ctrl.GridViewStylesEditors)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Turns the popup shadow off for the page-size drop-down of the ASPxGridView pager.
        ''' </summary>
        Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control76(__ctrl.PageSizeItemSettings)
        End Sub

        Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/GridView/gvLoadingOnStatusBar.gif"
        End Sub

        Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/GridView/Loading.gif"
        End Sub

        ''' <summary>
        ''' ASPxGridView's sprite path is set here on Images, not on the grid control. The grid's
        ''' two loading animations are set through the same object.
        ''' </summary>
        Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control78(__ctrl.LoadingPanelOnStatusBar)
            Me.__BuildControl__control79(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The grid's Styles object gets the same postfix and CSS path that the build method below
        ''' also sets on the grid control.
        ''' </summary>
        Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Both pager spacings for ASPxGridView are 0 px.
        ''' </summary>
        Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
            Me.__BuildControl__control82(__ctrl.Pager)
        End Sub

        Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderColor = System.Drawing.Color.Silver
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceStyleBase)
            Me.__BuildControl__control85(__ctrl.Border)
        End Sub

        ''' <summary>
        ''' Reaches the Calendar style among the grid's editor styles so that its Border can be set.
        ''' </summary>
        Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
            Me.__BuildControl__control84(__ctrl.Calendar)
        End Sub

        ''' <summary>
        ''' Besides the CSS path, the grid gets its pager format, loading images, sprite path, pager
        ''' spacing and calendar border through the nested methods called below.
        ''' </summary>
        Private Function __BuildControl__control74(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control75(__ctrl.SettingsPager)
            Me.__BuildControl__control77(__ctrl.Images)
            Me.__BuildControl__control80(__ctrl.Styles)
            Me.__BuildControl__control81(__ctrl.StylesPager)
            Me.__BuildControl__control83(__ctrl.StylesEditors)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
            ' The headline and the news control items both use Web/ncTail.png as the tail image.
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/ncTail.png"
        End Sub

        ''' <summary>
        ''' Skin for ASPxHeadline: three layout values, the three paths, and then the tail image
        ''' through its own helper.
        ''' </summary>
        Private Function __BuildControl__control86(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)
            ' The date sits at the top right, and the tail stays on the same line as the last
            ' word. The news control's item settings repeat all three values.
            __ctrl.DateHorizontalPosition = DevExpress.Web.ASPxHeadline.DateHorizontalPosition.Right
            __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
            __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            ' The tail image is set through a helper that takes HeadlineTailImageProperties. The
            ' news control has its own helper of the same shape for its items.
            Me.__BuildControl__control87(__ctrl.TailImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxClasses.Border)
            ' The HTML editor view area gets a 4 px solid bottom border in #0072C6.
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Only BorderBottom of the view area is styled. The other three sides keep their values.
        ''' </summary>
        Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
            Me.__BuildControl__control91(__ctrl.BorderBottom)
        End Sub

        ''' <summary>
        ''' The HTML editor's Styles object gets the postfix and CSS path, and then its view-area
        ''' border through the helper above.
        ''' </summary>
        Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control90(__ctrl.ViewArea)
        End Sub

        ''' <summary>
        ''' The HTML editor uses the loading animation from its own HtmlEditor folder rather than
        ''' the shared Web one.
        ''' </summary>
        Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/HtmlEditor/Loading.gif"
        End Sub

        Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control93(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.RoundPanelParts)
            ' Default images are off for the HTML editor's round-panel parts, matching the
            ' ASPxRoundPanel entry, so the panel's look comes from the stylesheets.
            __ctrl.ShowDefaultImages = False
        End Sub

        ''' <summary>
        ''' Skin for ASPxHtmlEditor. The CSS path and postfix are set on the control and again on
        ''' Styles. The sprite path goes only on Images, and the round-panel parts have their
        ''' default images turned off.
        ''' </summary>
        Private Function __BuildControl__control88(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control89(__ctrl.Styles)
            Me.__BuildControl__control92(__ctrl.Images)
            Me.__BuildControl__control94(__ctrl.PartsRoundPanel)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxHyperLink: postfix and CSS path only, with no sprite path.
        ''' </summary>
        Private Function __BuildControl__control95(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxHyperLink)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The image gallery's Web loading animation, set through the gallery's Images object.
        ''' </summary>
        Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The gallery's sprite path goes on its Images object. Nothing sprite-related is set on
        ''' the gallery control itself.
        ''' </summary>
        Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control98(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The gallery's postfix and CSS path are set only on Styles, together with the pager
        ''' spacings.
        ''' </summary>
        Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control100(__ctrl.Pager)
        End Sub

        Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' The gallery pager uses the same bare "{0}" format and shadowless page-size drop-down as
        ''' the other pagers in the theme.
        ''' </summary>
        Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control102(__ctrl.PageSizeItemSettings)
        End Sub

        ''' <summary>
        ''' Skin for ASPxImageGallery. The control itself gets only the 8 px pager-panel spacing.
        ''' Images, styles and pager settings come through the three helpers below.
        ''' </summary>
        Private Function __BuildControl__control96(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control97(__ctrl.Images)
            Me.__BuildControl__control99(__ctrl.Styles)
            Me.__BuildControl__control101(__ctrl.PagerSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The image slider's sprite path, set on its Images object.
        ''' </summary>
        Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
        End Sub

        Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Skin for ASPxImageSlider. Nothing is set on the slider itself, and no loading image is
        ''' set. The two helpers carry all of its values.
        ''' </summary>
        Private Function __BuildControl__control103(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control104(__ctrl.Images)
            Me.__BuildControl__control105(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxLabel: postfix and CSS path only, with no sprite path.
        ''' </summary>
        Private Function __BuildControl__control106(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxListBox: the three paths and the Editors loading animation.
        ''' </summary>
        Private Function __BuildControl__control107(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control108(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxLoadingPanel. Its animation is set through the Image property rather than
        ''' LoadingPanelImage as on most other controls here, but it points to the same
        ''' Web/Loading.gif.
        ''' </summary>
        Private Function __BuildControl__control109(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control110(__ctrl.Image)
            Return __ctrl
        End Function

        Private Function __BuildControl__control111(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxMenu. Separators, item spacing and submenu shadows are set first, then the
        ''' three paths and the Web loading animation.
        ''' </summary>
        Private Function __BuildControl__control112(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            ' Separators are drawn automatically only between root-level items.
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            ' Menu items have 0 px between them, whereas the nav bar below puts 1 px between its
            ' groups.
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' Submenu shadows are off here and on ASPxPopupMenu.
            __ctrl.ShowSubMenuShadow = False
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control113(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxNavBar: sprite path, group spacing, postfix, CSS path and the Web loading
        ''' animation.
        ''' </summary>
        Private Function __BuildControl__control114(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            ' Nav bar groups are 1 px apart.
            __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control115(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The news control's tail image, Web/ncTail.png. It is the same file the headline uses but
        ''' is set through a separate helper.
        ''' </summary>
        Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/ncTail.png"
        End Sub

        ''' <summary>
        ''' The date and tail positions here are the same three values ASPxHeadline sets, but they
        ''' apply to the news control's items. Changing one control's values does not change the
        ''' other's.
        ''' </summary>
        Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
            __ctrl.DateHorizontalPosition = DevExpress.Web.ASPxHeadline.DateHorizontalPosition.Right
            __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
            Me.__BuildControl__control118(__ctrl.TailImage)
        End Sub

        Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' The news control's back-to-top image is ncGotoBack.png. The title index uses a
            ' different file, tiGotoBack.png.
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/ncGotoBack.png"
        End Sub

        Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' The news control's pager uses the same bare "{0}" format and shadowless page-size
        ''' drop-down as the other pagers.
        ''' </summary>
        Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control121(__ctrl.PageSizeItemSettings)
        End Sub

        Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Skin for ASPxNewsControl. After the three paths, five helpers style the item settings,
        ''' the back-to-top image, the pager settings, the loading image and the pager style, each
        ''' on its own sub-object.
        ''' </summary>
        Private Function __BuildControl__control116(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control117(__ctrl.ItemSettings)
            Me.__BuildControl__control119(__ctrl.BackToTopImage)
            Me.__BuildControl__control120(__ctrl.PagerSettings)
            Me.__BuildControl__control122(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control123(__ctrl.PagerStyle)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxPageControl: the three paths and the Web loading animation.
        ''' </summary>
        Private Function __BuildControl__control124(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control125(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' Skin for ASPxPager. The format and item spacing are set directly on the pager, not
        ''' through separate settings and style objects as for pagers inside other controls. Only
        ''' ItemSpacing is set here. Spacing is left as it was.
        ''' </summary>
        Private Function __BuildControl__control126(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control127(__ctrl.PageSizeItemSettings)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' The pivot grid's pager options: the bare "{0}" format and no shadow on the page-size
        ''' drop-down.
        ''' </summary>
        Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control130(__ctrl.PageSizeItemSettings)
        End Sub

        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/PivotGrid/Loading.gif"
        End Sub

        ''' <summary>
        ''' Reaches the Image of OptionsLoadingPanel. The Images.LoadingPanel entry below is set to
        ''' the same file separately.
        ''' </summary>
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
            Me.__BuildControl__control132(__ctrl.Image)
        End Sub

        ''' <summary>
        ''' Tree-view nodes inside the pivot grid use their own animation, a different file from the
        ''' main PivotGrid/Loading.gif.
        ''' </summary>
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/PivotGrid/pgTVNodeLoading.gif"
        End Sub

        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/PivotGrid/Loading.gif"
        End Sub

        ''' <summary>
        ''' The pivot grid's postfix and CSS path are set only here on Styles. The pivot grid
        ''' control itself gets neither value.
        ''' </summary>
        Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control134(__ctrl.TreeViewNodeLoadingPanel)
            Me.__BuildControl__control135(__ctrl.LoadingPanel)
        End Sub

        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Both pager spacings for the pivot grid are 0 px.
        ''' </summary>
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridPagerStyles)
            Me.__BuildControl__control138(__ctrl.Pager)
        End Sub

        ''' <summary>
        ''' The pivot grid sets its loading animation twice, through OptionsLoadingPanel and through
        ''' Images.LoadingPanel, both to PivotGrid/Loading.gif. Change both together. Tree-view
        ''' nodes use their own pgTVNodeLoading.gif.
        ''' </summary>
        Private Function __BuildControl__control128(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid = CType(ctrl, DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
            Me.__BuildControl__control129(__ctrl.OptionsPager)
            Me.__BuildControl__control131(__ctrl.OptionsLoadingPanel)
            Me.__BuildControl__control133(__ctrl.Images)
            Me.__BuildControl__control136(__ctrl.Styles)
            Me.__BuildControl__control137(__ctrl.StylesPager)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The header image spacing is 12 px, the same as the dock panel's Header style, reached
        ''' here through HeaderStyle on the popup control.
        ''' </summary>
        Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Skin for ASPxPopupControl: the three paths, the Web loading animation and the header
        ''' image spacing. The sprite path is set on the control itself, whereas the dock panel sets
        ''' its sprite path on Images.
        ''' </summary>
        Private Function __BuildControl__control139(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl = CType(ctrl, DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control140(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control141(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxPopupMenu: submenu shadows off, the three paths and the Web loading
        ''' animation. There is no separator or item-spacing setting.
        ''' </summary>
        Private Function __BuildControl__control142(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxPopupMenu)
            __ctrl.ShowSubMenuShadow = False
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control143(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxProgressBar. It hides the position text and sets the height and the display
        ''' format, then the postfix and CSS path. No sprite path is set.
        ''' </summary>
        Private Function __BuildControl__control144(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxProgressBar)
            ' The position text is hidden, and the bar is 23 px tall.
            __ctrl.ShowPosition = False
            __ctrl.Height = New System.Web.UI.WebControls.Unit(23.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' This is the last display setting before the CSS path. The position text itself is
            ' already hidden above.
            __ctrl.CustomDisplayFormat = ""
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        Private Function __BuildControl__control145(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButton)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        Private Function __BuildControl__control146(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxRatingControl. Unlike most entries, it sets no postfix, CSS path or sprite
        ''' path. The only values set are the item width and height and the Web/rcMapImage.png image
        ''' map.
        ''' </summary>
        Private Function __BuildControl__control147(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl = CType(ctrl, DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
            ' Each rating item is 31 × 31 px. These sizes must agree with the cell size drawn in
            ' rcMapImage.png.
            __ctrl.ItemWidth = 31
            __ctrl.ItemHeight = 31
            __ctrl.ImageMapUrl = "~/App_Themes/MetropolisBlue/Web/rcMapImage.png"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The ribbon's sprite path, set on its Images object.
        ''' </summary>
        Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
        End Sub

        ''' <summary>
        ''' The ribbon's CSS path and postfix, set only on Styles.
        ''' </summary>
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
        End Sub

        ''' <summary>
        ''' Skin for ASPxRibbon. Nothing is set on the ribbon itself. Images and Styles carry all of
        ''' its values.
        ''' </summary>
        Private Function __BuildControl__control148(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon = CType(ctrl, DevExpress.Web.ASPxRibbon.ASPxRibbon)
            Me.__BuildControl__control149(__ctrl.Images)
            Me.__BuildControl__control150(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxRoundPanel: the caption offset, default images off, and then the three
        ''' paths.
        ''' </summary>
        Private Function __BuildControl__control151(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel = CType(ctrl, DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
            ' The caption offset is negative, moving the group-box caption 16 px upward. A
            ' positive value would move it the other way.
            __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-16.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' Default images are off, so the panel's corners and edges come from the stylesheets.
            __ctrl.ShowDefaultImages = False
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' White cell body for the day view's time cells. Each scheduler view has its own one-line
        ''' helper of this shape.
        ''' </summary>
        Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxScheduler.CellBodyStyle)
            __ctrl.BackColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DayViewStyles)
            Me.__BuildControl__control156(__ctrl.TimeCellBody)
        End Sub

        ''' <summary>
        ''' Reaches TimeCellBody through the day view's DayViewStyles.
        ''' </summary>
        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DayView)
            Me.__BuildControl__control155(__ctrl.DayViewStyles)
        End Sub

        ''' <summary>
        ''' White cell body for the work week view's time cells.
        ''' </summary>
        Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxScheduler.CellBodyStyle)
            __ctrl.BackColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxScheduler.WorkWeekViewStyles)
            Me.__BuildControl__control159(__ctrl.TimeCellBody)
        End Sub

        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxScheduler.WorkWeekView)
            Me.__BuildControl__control158(__ctrl.WorkWeekViewStyles)
        End Sub

        ''' <summary>
        ''' White for the week view's date cells.
        ''' </summary>
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxScheduler.CellBodyStyle)
            __ctrl.BackColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxScheduler.WeekViewStyles)
            Me.__BuildControl__control162(__ctrl.DateCellBody)
        End Sub

        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxScheduler.WeekView)
            Me.__BuildControl__control161(__ctrl.WeekViewStyles)
        End Sub

        ''' <summary>
        ''' White for the month view's date cells.
        ''' </summary>
        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxScheduler.CellBodyStyle)
            __ctrl.BackColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxScheduler.MonthViewStyles)
            Me.__BuildControl__control165(__ctrl.DateCellBody)
        End Sub

        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxScheduler.MonthView)
            Me.__BuildControl__control164(__ctrl.MonthViewStyles)
        End Sub

        ''' <summary>
        ''' White for the timeline view's cell bodies.
        ''' </summary>
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxScheduler.CellBodyStyle)
            __ctrl.BackColor = System.Drawing.Color.White
        End Sub

        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxScheduler.TimelineViewStyles)
            Me.__BuildControl__control168(__ctrl.TimelineCellBody)
        End Sub

        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxScheduler.TimelineView)
            Me.__BuildControl__control167(__ctrl.TimelineViewStyles)
        End Sub

        ''' <summary>
        ''' Each of the five views (day, work week, week, month, timeline) gets a white cell body
        ''' through its own chain of methods. Day and work week set TimeCellBody, week and month set
        ''' DateCellBody, and timeline sets TimelineCellBody. A view not listed here keeps its own
        ''' colour.
        ''' </summary>
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerViewRepository)
            Me.__BuildControl__control154(__ctrl.DayView)
            Me.__BuildControl__control157(__ctrl.WorkWeekView)
            Me.__BuildControl__control160(__ctrl.WeekView)
            Me.__BuildControl__control163(__ctrl.MonthView)
            Me.__BuildControl__control166(__ctrl.TimelineView)
        End Sub

        ''' <summary>
        ''' The scheduler's postfix and CSS path go on Styles, together with the selection colour.
        ''' The scheduler control itself gets neither.
        ''' </summary>
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
            ' The selection colour is the theme blue #0072C6.
            __ctrl.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' The scheduler uses Scheduler/Loading.gif from its own folder.
        ''' </summary>
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Scheduler/Loading.gif"
        End Sub

        ''' <summary>
        ''' The scheduler's sprite path, set only on its Images object.
        ''' </summary>
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control171(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The scheduler's view colours, styles and images are each set through a separate nested
        ''' method.
        ''' </summary>
        Private Function __BuildControl__control152(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxScheduler)
            Me.__BuildControl__control153(__ctrl.Views)
            Me.__BuildControl__control169(__ctrl.Styles)
            Me.__BuildControl__control170(__ctrl.Images)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxSiteMapControl: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control172(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl, DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The spell checker uses SpellChecker/Loading.gif from its own folder.
        ''' </summary>
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/SpellChecker/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxSpellChecker: the three paths and its own loading animation.
        ''' </summary>
        Private Function __BuildControl__control173(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl, DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control174(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxSpinEdit: Spacing 0 and the three paths, with no loading image.
        ''' </summary>
        Private Function __BuildControl__control175(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxSpinEdit)
            __ctrl.Spacing = 0
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The splitter's Styles object gets the same postfix and CSS path as the splitter control.
        ''' </summary>
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' The splitter's sprite path, set only on Images.
        ''' </summary>
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
        End Sub

        ''' <summary>
        ''' Skin for ASPxSplitter. It sets 12 px separators and the CSS path and postfix on the
        ''' control, then the same two values on Styles and the sprite path on Images.
        ''' </summary>
        Private Function __BuildControl__control176(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl, DevExpress.Web.ASPxSplitter.ASPxSplitter)
            ' Splitter separators are 12 px thick.
            __ctrl.SeparatorSize = New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control177(__ctrl.Styles)
            Me.__BuildControl__control178(__ctrl.Images)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxTabControl: the three paths only, with no loading image, unlike the page
        ''' control.
        ''' </summary>
        Private Function __BuildControl__control179(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxTabControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxTextBox: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control180(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTextBox)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxTimeEdit: the three common paths only. Unlike the date edit, it does not
        ''' set Spacing.
        ''' </summary>
        Private Function __BuildControl__control181(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTimeEdit)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The title index's back-to-top image, tiGotoBack.png in the Web folder.
        ''' </summary>
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/tiGotoBack.png"
        End Sub

        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' The index panel's content is centred horizontally.
        ''' </summary>
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        ''' <summary>
        ''' The separator is a 1 px tall block filled with silver.
        ''' </summary>
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
            ' The separator draws as a 1 px silver line.
            __ctrl.Height = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BackColor = System.Drawing.Color.Silver
        End Sub

        Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' One value, 12 px, is set for all four sides of the group content.
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Reaches the Paddings of the group content style.
        ''' </summary>
        Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
            Me.__BuildControl__control188(__ctrl.Paddings)
        End Sub

        ''' <summary>
        ''' Skin for ASPxTitleIndex. After the back-to-top text and the three paths, five helpers
        ''' style the back-to-top image, the loading image, the index panel, its separator and the
        ''' group content. With 12 px on all four sides, group content is 24 px wider and 24 px
        ''' taller than its inner area.
        ''' </summary>
        Private Function __BuildControl__control182(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl, DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
            ' This text is a fixed English literal. When the page uses this as Theme, it overrides
            ' any text set in markup, so a page in another language needs its own skin or must set
            ' the text in code.
            __ctrl.BackToTopText = "Back to Top"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control183(__ctrl.BackToTopImage)
            Me.__BuildControl__control184(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control185(__ctrl.IndexPanelStyle)
            Me.__BuildControl__control186(__ctrl.IndexPanelSeparatorStyle)
            Me.__BuildControl__control187(__ctrl.GroupContentStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The token box's copy of the Editors loading-image helper.
        ''' </summary>
        Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Skin for ASPxTokenBox: Spacing 0, the three paths and the Editors loading animation.
        ''' </summary>
        Private Function __BuildControl__control189(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTokenBox)
            __ctrl.Spacing = 0
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control190(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxTrackBar: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control191(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTrackBar)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Turns tree lines off for the tree list.
        ''' </summary>
        Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
            __ctrl.ShowTreeLines = False
        End Sub

        Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxPager.PageSizeItemSettings)
            __ctrl.ShowPopupShadow = False
        End Sub

        ''' <summary>
        ''' The tree list pager uses the bare "{0}" format and no shadow on the page-size drop-down.
        ''' </summary>
        Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control195(__ctrl.PageSizeItemSettings)
        End Sub

        ''' <summary>
        ''' The tree list uses TreeList/Loading.gif from its own folder.
        ''' </summary>
        Private Sub __BuildControl__control197(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/TreeList/Loading.gif"
        End Sub

        ''' <summary>
        ''' The tree list's sprite path, set only on Images.
        ''' </summary>
        Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control197(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The tree list's Styles object gets the same postfix and CSS path as the control.
        ''' </summary>
        Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            ' The tree list pager uses 1 px for both spacings, where every other pager in the
            ' theme uses 0 px.
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Reaches the Pager style of the tree list's pager styles.
        ''' </summary>
        Private Sub __BuildControl__control199(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyles)
            Me.__BuildControl__control200(__ctrl.Pager)
        End Sub

        ''' <summary>
        ''' The calendar border for the tree list's editors: silver, solid, 1 px.
        ''' </summary>
        Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderColor = System.Drawing.Color.Silver
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceStyleBase)
            Me.__BuildControl__control203(__ctrl.Border)
        End Sub

        ''' <summary>
        ''' Of the tree list's editor styles, only Calendar is touched.
        ''' </summary>
        Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
            Me.__BuildControl__control202(__ctrl.Calendar)
        End Sub

        ''' <summary>
        ''' Besides its CSS path, the tree list gets tree lines off, the "{0}" pager format, a
        ''' loading image from the TreeList folder, 1 px pager spacing and the silver calendar
        ''' border.
        ''' </summary>
        Private Function __BuildControl__control192(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl, DevExpress.Web.ASPxTreeList.ASPxTreeList)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Me.__BuildControl__control193(__ctrl.Settings)
            Me.__BuildControl__control194(__ctrl.SettingsPager)
            Me.__BuildControl__control196(__ctrl.Images)
            Me.__BuildControl__control198(__ctrl.Styles)
            Me.__BuildControl__control199(__ctrl.StylesPager)
            Me.__BuildControl__control201(__ctrl.StylesEditors)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Tree-view nodes use Web/tvNodeLoading.gif, separate from the control's main
        ''' Web/Loading.gif below.
        ''' </summary>
        Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/tvNodeLoading.gif"
        End Sub

        Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Me.__BuildControl__control206(__ctrl.NodeLoadingPanel)
            Me.__BuildControl__control207(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' The tree view's postfix and CSS path are set only here on Styles. The control itself
        ''' gets neither.
        ''' </summary>
        Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Skin for ASPxTreeView. Tree lines are turned off on the control, and everything else
        ''' comes through Images and Styles.
        ''' </summary>
        Private Function __BuildControl__control204(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl, DevExpress.Web.ASPxTreeView.ASPxTreeView)
            ' Tree lines are off, as on ASPxTreeList and in the file manager's folder tree.
            __ctrl.ShowTreeLines = False
            Me.__BuildControl__control205(__ctrl.Images)
            Me.__BuildControl__control208(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxUploadControl: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control209(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl, DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ASPxValidationSummary: CSS path and postfix, with no sprite path.
        ''' </summary>
        Private Function __BuildControl__control210(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxValidationSummary)
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for the scheduler's MonthEdit: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control211(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for the scheduler's RecurrenceTypeEdit: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control212(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The document map's Styles object gets the same postfix and CSS path as the control.
        ''' </summary>
        Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.XtraReports.Web.ReportDocumentMapStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
        End Sub

        Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
        End Sub

        ''' <summary>
        ''' The document map's Images object is of type TreeViewImages, so only a sprite path is set
        ''' on it. No loading image is set here.
        ''' </summary>
        Private Function __BuildControl__control213(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl, DevExpress.XtraReports.Web.ReportDocumentMap)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control214(__ctrl.Styles)
            Me.__BuildControl__control215(__ctrl.Images)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for ReportParametersPanel: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control216(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl, DevExpress.XtraReports.Web.ReportParametersPanel)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)
            ' Combo boxes in the report toolbar get zero cell spacing.
            __ctrl.CellSpacing = 0
        End Sub

        ''' <summary>
        ''' The report toolbar's postfix and CSS path go on Styles, followed by the combo box cell
        ''' spacing.
        ''' </summary>
        Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control219(__ctrl.ComboBoxStyle)
        End Sub

        ''' <summary>
        ''' The report toolbar's sprite path, set on Images.
        ''' </summary>
        Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
        End Sub

        ''' <summary>
        ''' Nothing is set on the toolbar itself. Styles and Images carry all of its values.
        ''' </summary>
        Private Function __BuildControl__control217(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl, DevExpress.XtraReports.Web.ReportToolbar)
            Me.__BuildControl__control218(__ctrl.Styles)
            Me.__BuildControl__control220(__ctrl.Images)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The report viewer's loading animation, XtraReports/Loading.gif.
        ''' </summary>
        Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/MetropolisBlue/XtraReports/Loading.gif"
        End Sub

        Private Sub __BuildControl__control224(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' The padding is 14 px left and right and 10 px top and bottom. With the 1 px border,
            ' the loading box is 14+14+1+1 = 30 px wider and 10+10+1+1 = 22 px taller than its
            ' content.
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control225(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            ' Gray (195,195,195) is #C3C3C3.
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(195, Byte), Integer))
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The report viewer's loading-panel style: a white background, a named font, the text size
        ''' and colour, and then the padding and border through two helpers.
        ''' </summary>
        Private Sub __BuildControl__control223(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.BackColor = System.Drawing.Color.White
            ' The bound 0 holds exactly one font name. Browsers without Segoe UI fall back to
            ' their default font, because no alternative is listed.
            __ctrl.Font.Names = New String(0) {"Segoe UI"}
            ' The text is 12 px, in (51,51,51), which is #333333, on a white background.
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
            Me.__BuildControl__control224(__ctrl.Paddings)
            Me.__BuildControl__control225(__ctrl.Border)
        End Sub

        ''' <summary>
        ''' The report viewer's loading panel gets its own font, colours, padding and border,
        ''' besides its animation from the XtraReports folder.
        ''' </summary>
        Private Function __BuildControl__control221(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer = CType(ctrl, DevExpress.XtraReports.Web.ReportViewer)
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Me.__BuildControl__control222(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control223(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' The chart sets only a loading image, a CSS path and a postfix. It sets no sprite path.
        ''' </summary>
        Private Function __BuildControl__control226(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl, DevExpress.XtraCharts.Web.WebChartControl)
            ' The chart's loading image is set inline rather than through a separate method, so a
            ' search for the method-based pattern will not find it.
            __ctrl.LoadingPanelImage.Url = "~/App_Themes/MetropolisBlue/Chart/Loading.gif"
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for the scheduler's WeekDaysEdit: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control227(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Skin for the scheduler's WeekOfMonthEdit: the three common paths only.
        ''' </summary>
        Private Function __BuildControl__control228(ByVal ctrl As Control) As Control
            Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl, DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
            __ctrl.CssPostfix = "MetropolisBlue"
            __ctrl.CssFilePath = "~/App_Themes/MetropolisBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/MetropolisBlue/{0}/sprite.css"
            Return __ctrl
        End Function
    End Class
End Namespace

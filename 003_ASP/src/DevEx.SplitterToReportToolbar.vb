' Applies the DevEx theme's default look to DevExpress web editors, navigation controls, scheduler
' editors and report viewer parts. Each Function takes a control handed in as a plain Control,
' casts it to one control type, sets its stylesheet path, sprite stylesheet path and CSS postfix,
' and returns the same instance. Nested appearance objects such as paddings, borders, loading
' panels and image sets belong to the control, so small Subs receive those sub-objects and change
' them in place rather than replacing them. Any property a builder does not set keeps its existing
' value.
Imports DevExpress.Web.ASPxSplitter
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxTitleIndex
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxTreeView
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.Web.ASPxScheduler.Controls
Imports DevExpress.XtraReports.Web
Imports System.Drawing
Imports System.Web.UI.WebControls

Namespace ASP

Partial Public Class DevEx
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' With Just My Code on, the debugger steps over every method that carries this attribute, so a
    ''' breakpoint inside a builder may need that option turned off to be hit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxSplitter.ASPxSplitter
        ' CType throws InvalidCastException when the control is not an ASPxSplitter, so each
        ' builder must only ever receive the one control type it casts to.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxSplitter.ASPxSplitter)
        ' The postfix is added to the control's CSS class names so they match rules in the themed
        ' stylesheet, as the back-to-top sprite class "dxWeb_tiBackToTop_DevEx" further down
        ' shows.
        __ctrl.CssPostfix = "DevEx"
        ' The {0} is a format placeholder for the control library to fill, so one pattern serves
        ' every control family, whereas the loading-image URLs below name fixed folders such as
        ' Web, Editors and TreeList.
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        ' The splitter's image settings belong to a separate object it owns, so they go to another
        ' builder instead of being set here.
        __BuildControl__control234(__ctrl.Images)
        ' The same object comes back, now styled, not a copy.
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' After this uniform 2 px, left and right are set to 5 px, which gives a
        ' top/right/bottom/left box of 2/5/2/5 px.
        __ctrl.Padding = new System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        ' This is a 1 px solid border in RGB 157,160,170. Each component passes through Byte, so
        ' it must be a constant from 0 to 255, or the code will not compile.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(160,Byte),Integer), CType(CType(170,Byte),Integer))
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = new System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control237(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        ' The content area's border is a wrapper object, so this only hands it to the builder that
        ' sets width, style and colour.
        __BuildControl__control238(__ctrl.Border)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxTabControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        ' Tab images come from a sprite sheet, so the tab control needs the sprite stylesheet as
        ' well as the main one.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssPostfix = "DevEx"
        ' Padding is set first and the content border second; each call changes a different
        ' sub-object of the tab control.
        __BuildControl__control236(__ctrl.Paddings)
        __BuildControl__control237(__ctrl.ContentStyle)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTextBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTextBox)
        ' The text box gets only the three theme paths; every other property keeps its default or
        ' the value the page sets.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTimeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' A zero spacing removes the gap the time editor would otherwise leave between its inner
        ' parts; the token box sets the same value.
        __ctrl.Spacing = CType(0,Short)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
        ' HTML collapses trailing ordinary spaces, so the two &nbsp; entities keep a visible gap
        ' between the caption and the box. The caption has to reach the page as markup, not as
        ' encoded text.
        __ctrl.Caption = "Filter:&nbsp;&nbsp;"
        ' The filter box is aligned to the left, and the caption's trailing gap separates it from
        ' the label text.
        __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelItemStyle)
        ' Font.Names takes an array, so more fallback families could follow Tahoma; index panel
        ' items are drawn at 11 pt.
        __ctrl.Font.Names = New String() {"Tahoma"}
        __ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Point(11)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control244(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
        ' With a height of 1 px, the separator's background colour (RGB 184,186,194) shows as a
        ' thin rule rather than a filled band.
        __ctrl.Height = new System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(184,Byte),Integer), CType(CType(186,Byte),Integer), CType(CType(194,Byte),Integer))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control245(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
        ' The group content background is white.
        __ctrl.BackColor = System.Drawing.Color.White
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control247(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Items get 3 px above, 2 px below, none on the left and 8 px on the right.
        __ctrl.PaddingTop = new System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = new System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
        ' With no left item padding, the indent from a column's edge comes only from that column's
        ' own 10 px left padding.
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(8,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control246(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.TitleIndexItemStyle)
        __BuildControl__control247(__ctrl.Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Columns are padded 10 px on each side; top and bottom are left alone.
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnStyle)
        __BuildControl__control249(__ctrl.Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' The uniform Padding of zero clears all four sides of the column separator in one
        ' setting.
        __ctrl.Padding = new System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.ColumnSeparatorStyle)
        __BuildControl__control251(__ctrl.Paddings)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        ' The class name ends in "_DevEx" so it matches the CssPostfix the title index sets, and
        ' the back-to-top arrow comes from the sprite sheet.
        __ctrl.CssClass = "dxWeb_tiBackToTop_DevEx"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The sprite class is on a SpriteProperties object inside the image properties, hence this
        ' extra step.
        __BuildControl__control253(__ctrl.SpriteProperties)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        ' This leaves 3 px between the back-to-top image and its text.
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' This leaves 5 px between the loading image and its text, the same value used for the
        ' token box, tree list and month editor loading panels.
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The path names the Web folder directly and uses no {0}; the "~" makes it resolve from
        ' the application root.
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control257(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        ' Disabled text is drawn in a light grey, RGB 177,177,184.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(177,Byte),Integer), CType(CType(177,Byte),Integer), CType(CType(184,Byte),Integer))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' The image folder uses the same {0} placeholder pattern as the stylesheet paths.
        __ctrl.ImageFolder = "~/App_Themes/DevEx/{0}/"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' The filter box is kept 16 px from the index and groups are 22 px apart.
        __ctrl.FilterBoxSpacing = new System.Web.UI.WebControls.Unit(16,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupSpacing = new System.Web.UI.WebControls.Unit(22,System.Web.UI.WebControls.UnitType.Pixel)
        ' Each call below passes an object the title index already owns; the builders only set the
        ' listed values and never swap the object, so untouched settings stay at their defaults.
        __BuildControl__control242(__ctrl.FilterBox)
        __BuildControl__control243(__ctrl.IndexPanelItemStyle)
        __BuildControl__control244(__ctrl.IndexPanelSeparatorStyle)
        __BuildControl__control245(__ctrl.GroupContentStyle)
        __BuildControl__control246(__ctrl.ItemStyle)
        __BuildControl__control248(__ctrl.ColumnStyle)
        __BuildControl__control250(__ctrl.ColumnSeparatorStyle)
        __BuildControl__control252(__ctrl.BackToTopImage)
        __BuildControl__control254(__ctrl.BackToTopStyle)
        __BuildControl__control255(__ctrl.LoadingPanelStyle)
        __BuildControl__control256(__ctrl.LoadingPanelImage)
        __BuildControl__control257(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The token box takes its loading image from the Editors folder, unlike the Web image used
        ' by the title index, tree view and month editor.
        __ctrl.Url = "~/App_Themes/DevEx/Editors/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' Zero spacing matches the time editor's setting, and the loading panel is then styled
        ' with the shared 5 px gap.
        __ctrl.Spacing = CType(0,Short)
        __BuildControl__control259(__ctrl.LoadingPanelStyle)
        __BuildControl__control260(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTrackBar
        ' The track bar gets only the three theme paths.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        ' For the tree list, the stylesheet path and postfix go on its Styles object, not on the
        ' control, unlike the editors above.
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' The loading panel style belongs to that same Styles object.
        __BuildControl__control264(__ctrl.LoadingPanel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
        ' Editors shown inside the tree list get zero spacing between an edit box and its buttons.
        __ctrl.ButtonEditCellSpacing = CType(0,Short)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control267(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/TreeList/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        ' The sprite path is set on the image set, and the loading image comes from the TreeList
        ' folder.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __BuildControl__control267(__ctrl.LoadingPanel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
        ' With this on, grid lines along the tree list's outer edge are not drawn, so its own
        ' border is not doubled.
        __ctrl.SuppressOuterGridLines = true
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        ' "{0}" alone shows just the number, so page 3 displays as "3" with no surrounding text.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        ' Every tree list setting is applied through a sub-object; the control itself is given no
        ' path directly.
        __BuildControl__control263(__ctrl.Styles)
        __BuildControl__control265(__ctrl.StylesEditors)
        __BuildControl__control266(__ctrl.Images)
        __BuildControl__control268(__ctrl.Settings)
        __BuildControl__control269(__ctrl.SettingsPager)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "DevEx"
        ' Like the tree list, the tree view takes its stylesheet path and postfix on its Styles
        ' object.
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control273(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control274(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This separate image is shown while one node loads; the image set just above is for the
        ' loading panel of the whole control.
        __ctrl.Url = "~/App_Themes/DevEx/Web/tvNodeLoading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' Both loading images are set after the sprite path; each is a different sub-object of the
        ' same image set.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __BuildControl__control273(__ctrl.LoadingPanel)
        __BuildControl__control274(__ctrl.NodeLoadingPanel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        __BuildControl__control271(__ctrl.Styles)
        __BuildControl__control272(__ctrl.Images)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        ' The upload control gets the postfix plus both stylesheet paths.
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        ' The validation summary gets a stylesheet and postfix but no sprite path.
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = new System.Web.UI.WebControls.Unit(5,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control279(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.MonthEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        ' The month editor's loading panel uses the shared 5 px spacing and the Web loading image.
        __BuildControl__control278(__ctrl.LoadingPanelStyle)
        __BuildControl__control279(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        ' The recurrence type editor gets only the three theme paths.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control282(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        ' The document map's images are of the tree view image type, but this builder sets only
        ' the sprite path, so its loading images keep their defaults, unlike the tree view's.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' Styling is set on the map directly, and images go through their own builder.
        __BuildControl__control282(__ctrl.Images)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        ' The parameters panel gets both stylesheet paths and the postfix.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control286(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarComboBoxStyle)
        ' Zero cell spacing removes the gap inside the toolbar's combo boxes.
        __ctrl.CellSpacing = CType(0,Short)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control285(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
        ' The toolbar's stylesheet path and postfix live on its Styles object, which also owns the
        ' combo box style set next.
        __ctrl.CssPostfix = "DevEx"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __BuildControl__control286(__ctrl.ComboBoxStyle)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control287(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
        ' The toolbar's images use the sprite sheet only.
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
        __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        ' The toolbar gets nothing directly on the control; all its settings go through its styles
        ' and images.
        __BuildControl__control285(__ctrl.Styles)
        __BuildControl__control287(__ctrl.Images)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' All four sides are set one by one with no uniform Padding, giving 10 px top and bottom
        ' and 14 px left and right.
        __ctrl.PaddingTop = new System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = new System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderWidth = new System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        ' This 1 px solid border, RGB 128,133,141, is darker than the tab content border of
        ' 157,160,170; each component passes through Byte, so it must stay from 0 to 255.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(133,Byte),Integer), CType(CType(141,Byte),Integer))
    End Sub
    
End Class

End Namespace

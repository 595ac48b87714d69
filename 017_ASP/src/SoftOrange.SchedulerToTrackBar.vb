' Applies the SoftOrange theme's settings to DevExpress web controls and their parts: a scheduler,
' a site map, a spell checker, a spin edit, a splitter, a tab control, text and token boxes, a
' time edit, a title index, a track bar and tree list pieces. Each Function that takes a Control
' casts it to one concrete DevExpress type, sets its properties and returns the same instance.
' Most of them set the stylesheet paths and the "SoftOrange" postfix, then pass owned sub-objects
' (styles, images, paddings, validation settings) to small Subs that fill them in place. The two
' collection builders clear the target collection first, so the count and order of items come only
' from the Add calls here. No fields are shared; each method works only on the object it is given.
Namespace ASP
    Partial Public Class SoftOrange
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members instead of stopping in
        ''' them. It does not change what they build.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As DevExpress.XtraScheduler.SchedulerColorSchema
            ' A new schema is created on each call, so each caller gets its own instance, and
            ' editing one schema later does not touch another.
            Dim schema As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
            ' FromArgb with three arguments gives a fully opaque color (alpha 255). Each channel
            ' must be 0–255 or it throws ArgumentException. In this schema the light cell
            ' 225,230,222 is brighter than the plain cell 208,213,206 by 17 on every channel.
            schema.Cell = System.Drawing.Color.FromArgb(208, 213, 206)
            schema.CellBorder = System.Drawing.Color.FromArgb(196, 199, 193)
            schema.CellBorderDark = System.Drawing.Color.FromArgb(185, 184, 179)
            schema.CellLight = System.Drawing.Color.FromArgb(225, 230, 222)
            schema.CellLightBorder = System.Drawing.Color.FromArgb(213, 214, 211)
            schema.CellLightBorderDark = System.Drawing.Color.FromArgb(202, 207, 200)
            Return schema
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim schema As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
            ' Here the plain and light cells differ by uneven steps: 167→200 on red but 236→243 on
            ' green and blue. The light tones are set one by one, not derived from Cell.
            schema.Cell = System.Drawing.Color.FromArgb(167, 236, 236)
            schema.CellBorder = System.Drawing.Color.FromArgb(148, 222, 222)
            schema.CellBorderDark = System.Drawing.Color.FromArgb(156, 210, 211)
            schema.CellLight = System.Drawing.Color.FromArgb(200, 243, 243)
            schema.CellLightBorder = System.Drawing.Color.FromArgb(178, 231, 231)
            schema.CellLightBorderDark = System.Drawing.Color.FromArgb(161, 229, 230)
            Return schema
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control233() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim schema As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
            ' All six entries are literal values. Changing Cell does not move the border or light
            ' tones with it, so each must be edited by hand to keep the schema consistent.
            schema.Cell = System.Drawing.Color.FromArgb(211, 201, 231)
            schema.CellBorder = System.Drawing.Color.FromArgb(202, 192, 221)
            schema.CellBorderDark = System.Drawing.Color.FromArgb(186, 177, 205)
            schema.CellLight = System.Drawing.Color.FromArgb(224, 216, 237)
            schema.CellLightBorder = System.Drawing.Color.FromArgb(214, 203, 232)
            schema.CellLightBorderDark = System.Drawing.Color.FromArgb(205, 192, 233)
            Return schema
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As DevExpress.XtraScheduler.SchedulerColorSchema
            Dim schema As DevExpress.XtraScheduler.SchedulerColorSchema = New DevExpress.XtraScheduler.SchedulerColorSchema()
            ' Gainsboro is a named color. The five entries after it are grays with equal channels,
            ' stepping from 228 for CellLight down to 189 for CellBorderDark.
            schema.Cell = System.Drawing.Color.Gainsboro
            schema.CellBorder = System.Drawing.Color.FromArgb(202, 202, 202)
            schema.CellBorderDark = System.Drawing.Color.FromArgb(189, 189, 189)
            schema.CellLight = System.Drawing.Color.FromArgb(228, 228, 228)
            schema.CellLightBorder = System.Drawing.Color.FromArgb(213, 213, 213)
            schema.CellLightBorderDark = System.Drawing.Color.FromArgb(200, 200, 200)
            Return schema
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control222(ByVal __ctrl As DevExpress.XtraScheduler.SchedulerColorSchemaCollection)
            ' The collection is empty on entry when reached from control207, so the Add order
            ' fixes each schema's index: control223's schema lands at index 0 and control234's at
            ' index 11. Swapping two calls swaps their positions.
            Dim schema1 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control223()
            __ctrl.Add(schema1)
            Dim schema2 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control224()
            __ctrl.Add(schema2)
            Dim schema3 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control225()
            __ctrl.Add(schema3)
            Dim schema4 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control226()
            __ctrl.Add(schema4)
            Dim schema5 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control227()
            __ctrl.Add(schema5)
            Dim schema6 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control228()
            __ctrl.Add(schema6)
            Dim schema7 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control229()
            __ctrl.Add(schema7)
            Dim schema8 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control230()
            __ctrl.Add(schema8)
            Dim schema9 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control231()
            __ctrl.Add(schema9)
            Dim schema10 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control232()
            __ctrl.Add(schema10)
            Dim schema11 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control233()
            __ctrl.Add(schema11)
            Dim schema12 As DevExpress.XtraScheduler.SchedulerColorSchema = Me.__BuildControl__control234()
            __ctrl.Add(schema12)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control207(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' CType throws InvalidCastException unless ctrl is an ASPxScheduler or a type derived
            ' from it. Only scheduler instances may be passed in.
            Dim theControl As DevExpress.Web.ASPxScheduler.ASPxScheduler = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxScheduler)
            ' Styles, Images and OptionsLoadingPanel are objects owned by theControl. The builders
            ' fill them in place and return nothing, so their results are visible only through
            ' theControl.
            Me.__BuildControl__control208(theControl.Styles)
            Me.__BuildControl__control219(theControl.Images)
            Me.__BuildControl__control221(theControl.OptionsLoadingPanel)
            ' Without Clear, the twelve schemas would be appended after whatever the collection
            ' already held. That would raise the count and shift every index by the number of
            ' existing entries.
            theControl.ResourceColorSchemas.Clear()
            Me.__BuildControl__control222(theControl.ResourceColorSchemas)
            ' Returns the instance it was given, now configured, typed back as Control so every
            ' builder of this kind shares one signature.
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' Unit(11, Pixel) renders as 11px. Only the top side is assigned, so the other sides
            ' keep whatever value they had.
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control237() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            ' Each level object is new, so the three levels added by control236 do not share
            ' paddings.
            Dim level As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            ' ChildNodesPaddings belongs to this level, so filling it here affects this level
            ' only.
            Me.__BuildControl__control238(level.ChildNodesPaddings)
            Return level
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            ' Sets two sides, 1px top and 28px left. Right and bottom are left alone.
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control239() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim level As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            ' NodeSpacing is 1px on this level and 2px on the level built by control241.
            level.NodeSpacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control240(level.ChildNodesPaddings)
            Return level
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control241() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
            Dim level As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties()
            ' This level sets only node spacing and keeps its child paddings as constructed.
            level.NodeSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            Return level
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
            ' Position decides depth. The first level added gets 11px top child padding, the
            ' second gets 1px spacing with 1px top and 28px left child padding, and the third gets
            ' 2px spacing. Reordering these calls moves those settings to other depths.
            Dim level1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control237()
            __ctrl.Add(level1)
            Dim level2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control239()
            __ctrl.Add(level2)
            Dim level3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = Me.__BuildControl__control241()
            __ctrl.Add(level3)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
            ' Sets the current node's fill to this opaque color, with white text for contrast.
            __ctrl.BackColor = System.Drawing.Color.FromArgb(241, 94, 52)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control242(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.DefaultLevelProperties)
            ' No bullets are drawn for levels that use the default properties.
            __ctrl.BulletStyle = DevExpress.Web.ASPxSiteMapControl.NodeBulletStyle.None
            Me.__BuildControl__control243(__ctrl.CurrentNodeStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control235(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl, DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
            ' The {0} slot is left in the string; nothing in this code formats it. "~/" is
            ' resolved against the application root by ASP.NET.
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            ' Cleared for the same reason as ResourceColorSchemas, so the collection ends with
            ' exactly the three levels built above.
            theControl.LevelProperties.Clear()
            Me.__BuildControl__control236(theControl.LevelProperties)
            ' DefaultLevelProperties is a separate object from the LevelProperties collection. Its
            ' bullet and current-node settings are applied independently of the three explicit
            ' levels.
            Me.__BuildControl__control242(theControl.DefaultLevelProperties)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control245(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' Each control family points to a Loading.gif in its own theme folder: SpellChecker
            ' here, then Web, Editors and TreeList further on.
            __ctrl.Url = "~/App_Themes/SoftOrange/SpellChecker/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control244(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl, DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            ' Puts the loading image to the right of the loading panel's text.
            theControl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
            Me.__BuildControl__control245(theControl.LoadingPanelImage)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control246(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxSpinEdit)
            ' The spin edit takes only the three theme paths and keeps its other settings as they
            ' are.
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control248(ByVal __ctrl As DevExpress.Web.ASPxSplitter.SplitterImages)
            ' For the splitter, the sprite path is set on its Images object rather than on the
            ' control, unlike the editors in this class.
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control247(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl, DevExpress.Web.ASPxSplitter.ASPxSplitter)
            ' The postfix and stylesheet path are assigned in a different order than elsewhere.
            ' They are independent properties, so the order does not matter.
            theControl.CssPostfix = "SoftOrange"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            Me.__BuildControl__control248(theControl.Images)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' Padding is given a single 4px value here, not per-side values as in the other
            ' Paddings builders.
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            ' Gives the content area a 3px solid LightGray border. All three values are needed
            ' together for a visible border.
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderColor = System.Drawing.Color.LightGray
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control251(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            ' ContentStyle owns the Border object, so the border is filled through the style and
            ' not replaced.
            Me.__BuildControl__control252(__ctrl.Border)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control249(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxTabControl)
            theControl.CssPostfix = "SoftOrange"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            ' Leaves 2px between tabs. It is separate from the 4px control paddings set next.
            theControl.TabSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control250(theControl.Paddings)
            Me.__BuildControl__control251(theControl.ContentStyle)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            ' Places 4px between the error image and its text, and control256 adds 4px left
            ' padding to the text. Both values belong to this text box's own ErrorFrameStyle.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control256(__ctrl.ErrorTextPaddings)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control254(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            ' ValidationSettings is reached only for its ErrorFrameStyle; nothing else on it is
            ' changed.
            Me.__BuildControl__control255(__ctrl.ErrorFrameStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control253(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTextBox)
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            ' The theme paths are set before validation settings, but the two groups touch
            ' different objects, so the order does not matter.
            Me.__BuildControl__control254(theControl.ValidationSettings)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control257(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' The time edit gets only the three theme paths, the same as the spin edit and the
            ' track bar.
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTimeEdit)
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            ' The back-to-top image is drawn from the sprite by this CSS class, not from a Url.
            ' The class name ends in the same "SoftOrange" postfix as the controls.
            __ctrl.CssClass = "dxWeb_BackToTop_SoftOrange"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            ' Only SpriteProperties is set, so BackToTopImage keeps its Url untouched.
            Me.__BuildControl__control260(__ctrl.SpriteProperties)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control262(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.FilterBox)
            ' &nbsp; is an HTML entity. It gives a non-breaking space after the caption only where
            ' the caption is written out as markup.
            __ctrl.Caption = "Filter:&nbsp;"
            ' Places the filter box on the left side.
            __ctrl.HorizontalPosition = DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control264(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control263(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.GroupContentStyle)
            ' Items in a group get 7px spacing, and control264 adds 8px top padding to the group
            ' content.
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control264(__ctrl.Paddings)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control265(ByVal __ctrl As DevExpress.Web.ASPxTitleIndex.IndexPanelSeparatorStyle)
            ' A transparent background lets whatever lies behind the index panel separator show
            ' through.
            __ctrl.BackColor = System.Drawing.Color.Transparent
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control266(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            ' Convert.ToByte throws OverflowException outside 0–255, so each channel is checked as
            ' a byte before being widened back to Int32. The result equals FromArgb(171, 171,
            ' 171), an opaque gray for disabled text.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(Convert.ToByte(171)), Convert.ToInt32(Convert.ToByte(171)), Convert.ToInt32(Convert.ToByte(171)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control258(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim theControl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl, DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
            ' The loading image sits on the right, like the spell checker's and the token box's.
            theControl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
            ' Puts 15px between groups, which is larger than the 7px item spacing inside a group.
            theControl.GroupSpacing = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            ' The sub-builders fill different owned objects, so their call order has no effect on
            ' the result.
            Me.__BuildControl__control259(theControl.BackToTopImage)
            Me.__BuildControl__control261(theControl.LoadingPanelImage)
            Me.__BuildControl__control262(theControl.FilterBox)
            Me.__BuildControl__control263(theControl.GroupContentStyle)
            Me.__BuildControl__control265(theControl.IndexPanelSeparatorStyle)
            Me.__BuildControl__control266(theControl.DisabledStyle)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control270(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' Repeats the 4px left padding of control256 on the token box's own Paddings object.
            ' Changing one leaves the other unchanged.
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control269(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            ' The same 4px image spacing as the text box error frame. The values must be edited in
            ' both places to keep the two editors matching.
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control270(__ctrl.ErrorTextPaddings)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control268(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control269(__ctrl.ErrorFrameStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control271(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditButtonStyle)
            ' Cursor is a CSS cursor name passed as text. The button is fixed at 11px wide.
            __ctrl.Cursor = "pointer"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control272(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control267(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' The token box combines the text box's validation look with a loading image and
            ' button style. A CType failure raises InvalidCastException, as in the other builders.
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTokenBox)
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            theControl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
            Me.__BuildControl__control268(theControl.ValidationSettings)
            Me.__BuildControl__control271(theControl.ButtonStyle)
            ' LoadingPanelImage points to the Editors folder, not the Web folder used by the title
            ' index.
            Me.__BuildControl__control272(theControl.LoadingPanelImage)
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control273(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' The track bar takes the three theme paths and nothing else.
            Dim theControl As DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxTrackBar)
            theControl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            theControl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            theControl.CssPostfix = "SoftOrange"
            Return theControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control275(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
            ' For the tree list, the stylesheet path and postfix are set on its Styles object, not
            ' on the control itself.
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.CssPostfix = "SoftOrange"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control277(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/TreeList/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control276(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
            ' Sprite path and loading image are both carried by the TreeListImages object;
            ' LoadingPanel is filled in place by control277.
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            Me.__BuildControl__control277(__ctrl.LoadingPanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control278(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettings)
            ' Turns on SuppressOuterGridLines, the only tree list setting changed here.
            __ctrl.SuppressOuterGridLines = True
        End Sub
    End Class
End Namespace

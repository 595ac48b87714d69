' Applies one visual theme to several DevExpress web controls. Each Function takes a control typed
' as System.Web.UI.Control, casts it to one concrete editor or panel type, sets CSS paths, a CSS
' postfix and spacing values on it, and returns that same object. Nested style objects, such as
' validation settings, error frames, calendar header and footer styles and loading images, are not
' set inline. Instead the owning builder passes each sub-object to a small Sub that changes one or
' two of its properties. The cloud control builder is the only one that creates new items: it
' fills its rank list with seven new RankProperties. No builder touches fields of the class, only
' the control it is handed and that control's sub-objects, so the builders share no state.
#Region "Usings"

Imports System.Web.UI.WebControls

Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors

#End Region

Namespace ASP
	Partial Public Class Youthful
		Inherits System.Web.UI.PageTheme

#Region "ASPxDateEdit"

		''' <summary>
		''' Receives the calendar's FastNavFooterStyle from the calendar builder. The Unit is built
		''' with an explicit Pixel type, so the 3 is not left to string parsing.
		''' </summary>
		Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(3, UnitType.Pixel)
		End Sub
		Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		
		' The calendar, callback panel and data view builders point their loading image at the Web
		' folder's Loading.gif, while the captcha and combo box use the Editors folder's copy.
		' Keep the two sets apart when renaming theme folders.
		__ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
		End Sub
		Private Sub __BuildControl__control16(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
				
		' Only the calendar builder passes its SettingsLoadingPanel here, so no other control's
		' loading-panel text is changed by this Sub.
		__ctrl.Text = ""
		End Sub
		''' <summary>
		''' CType throws InvalidCastException if the control is not an ASPxCalendar, so this builder
		''' may only be paired with that type. On success it returns the very instance it was given,
		''' now styled.
		''' </summary>
		Private Function __BuildControl__control7(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCalendar)
			' The path keeps a {0} placeholder instead of a fixed subfolder, and the same string
			' is repeated in each builder, so moving the theme folder means editing every copy.
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			' Each helper mutates the sub-object it receives, so nothing is reassigned here:
			' validation settings, footer, header, fast-navigation and fast-navigation footer
			' styles, the loading image, then the loading-panel settings.
			Me.__BuildControl__control8(__ctrl.ValidationSettings)
			Me.__BuildControl__control11(__ctrl.FooterStyle)
			Me.__BuildControl__control12(__ctrl.HeaderStyle)
			Me.__BuildControl__control13(__ctrl.FastNavStyle)
			Me.__BuildControl__control14(__ctrl.FastNavFooterStyle)
			Me.__BuildControl__control15(__ctrl.LoadingPanelImage)
			Me.__BuildControl__control16(__ctrl.SettingsLoadingPanel)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		
		__ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
		End Sub
		''' <summary>
		''' Same cast-then-return contract as the calendar builder, but for ASPxCallbackPanel. A
		''' control of another type makes CType throw before any property is set.
		''' </summary>
		Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = CType(ctrl, DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			' The combo box and data view builders also put the loading image at the bottom, so
			' all three loading panels lay out the same way.
			__ctrl.LoadingPanelImagePosition = ImagePosition.Bottom
			Me.__BuildControl__control18(__ctrl.LoadingPanelImage)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
				
		' Unit.Parse reads a bare number as pixels, so "0" gives a zero-pixel border on the
		' challenge image.
		__ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Parse("0")
		__ctrl.ForegroundColor = System.Drawing.Color.Black
		' Color.FromArgb with three arguments gives a fully opaque color. The Byte conversion
		' limits each constant component to the range 0 to 255.
		__ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(166, Byte), Integer))
		End Sub
		Private Sub __BuildControl__control21(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		
		__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
		End Sub
		''' <summary>
		''' The challenge image is styled before the loading image. The two helpers touch different
		''' sub-objects, so neither result depends on the other.
		''' </summary>
		Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssPostfix = "Youthful"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			Me.__BuildControl__control20(__ctrl.ChallengeImage)
			Me.__BuildControl__control21(__ctrl.LoadingPanelImage)
			Return __ctrl
		End Function
		Private Function __BuildControl__control22(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssPostfix = "Youthful"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			' The check box list builder below sets the same 2-pixel text spacing, so a change
			' here should usually be mirrored there.
			__ctrl.TextSpacing = New Unit(2, UnitType.Pixel)
			Return __ctrl
		End Function
		Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssPostfix = "Youthful"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.TextSpacing = New Unit(2, UnitType.Pixel)
			Return __ctrl
		End Function
		''' <summary>
		''' This is the first of seven rank builders. Each one returns a new RankProperties rather
		''' than editing an existing one, and the font size grows from one builder to the next.
		''' </summary>
		Private Function __BuildControl__control26() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			' This ForeColor triple (122, 159, 14) matches the cloud control's MaxColor and
			' MinColor. The fourth rank reuses it, and the other ranks use close variants.
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(14, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px")
			' Every rank, and the cloud control itself, uses the triple (244, 146, 27) for both
			' ItemBeginEndTextColor and ValueColor.
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control27() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(8, Byte), Integer))
			' The second rank uses 11px. The sizes then run 13, 16, 22, 24 and 29px in the
			' builders that follow.
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("11px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control28() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(8, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("13px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control29() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(14, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("16px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control30() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(8, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("22px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control31() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(8, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("24px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		Private Function __BuildControl__control32() As DevExpress.Web.ASPxCloudControl.RankProperties
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
			
			__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(8, Byte), Integer))
			__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("29px")
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			Return __ctrl
		End Function
		''' <summary>
		''' Items are added in call order, so the collection ends up holding font sizes 10, 11, 13,
		''' 16, 22, 24 and 29px at indexes 0 through 6. Changing or reordering a call shifts which
		''' size sits at which index.
		''' </summary>
		Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
			Dim __item As DevExpress.Web.ASPxCloudControl.RankProperties
				__item = Me.__BuildControl__control26()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control27()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control28()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control29()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control30()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control31()
				__ctrl.Add(__item)
				__item = Me.__BuildControl__control32()
				__ctrl.Add(__item)
		End Sub
		Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
				
		' Only the cloud control builder passes its DisabledStyle to this Sub, and only the fore
		' color is set.
		__ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(162, Byte), Integer))
		End Sub
		Private Function __BuildControl__control24(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			' The begin and end texts are a pair of braces. They are drawn in
			' ItemBeginEndTextColor, which is set two lines below.
			__ctrl.ItemBeginText = "{"
			__ctrl.ItemEndText = "}"
			' MaxColor and MinColor are given the identical triple (122, 159, 14).
			__ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(14, Byte), Integer))
			__ctrl.MinColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(14, Byte), Integer))
			__ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			__ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(27, Byte), Integer))
			' The collection is emptied before it is filled. Without this, the seven ranks would
			' be appended after any entries it already held, and the count would be more than
			' seven.
			__ctrl.RankProperties.Clear()
			Me.__BuildControl__control25(__ctrl.RankProperties)
			Me.__BuildControl__control33(__ctrl.DisabledStyle)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(4, UnitType.Pixel)
		End Sub
		''' <summary>
		''' The error frame gets 4px image spacing, then hands its ErrorTextPaddings to the padding
		''' helper for a 4px left padding.
		''' </summary>
		Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
		__ctrl.ImageSpacing = New Unit(4, UnitType.Pixel)
		Me.__BuildControl__control37(__ctrl.ErrorTextPaddings)
		End Sub
		''' <summary>
		''' This is the top of a three-level chain: validation settings, then error frame, then
		''' paddings. The combo box and date edit have their own copies of the chain with the same
		''' values, so each editor is changed independently.
		''' </summary>
		Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
		Me.__BuildControl__control36(__ctrl.ErrorFrameStyle)
		End Sub
		''' <summary>
		''' The color edit is styled through CSS paths and its validation error frame only. It sets
		''' no loading image.
		''' </summary>
		Private Function __BuildControl__control34(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			Me.__BuildControl__control35(__ctrl.ValidationSettings)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(4, UnitType.Pixel)
		End Sub
		Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
		__ctrl.ImageSpacing = New Unit(4, UnitType.Pixel)
		Me.__BuildControl__control41(__ctrl.ErrorTextPaddings)
		End Sub
		Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
		Me.__BuildControl__control40(__ctrl.ErrorFrameStyle)
		End Sub
		Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		
		__ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"
		End Sub
		Private Function __BuildControl__control38(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			' The combo box is the only editor here that sets both a loading image position and an
			' Editors-folder loading image alongside its validation chain.
			__ctrl.LoadingPanelImagePosition = ImagePosition.Bottom
			Me.__BuildControl__control39(__ctrl.ValidationSettings)
			Me.__BuildControl__control42(__ctrl.LoadingPanelImage)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
		__ctrl.ImageSpacing = New Unit(3, UnitType.Pixel)
		End Sub
		Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
		
		__ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"
		End Sub
		Private Function __BuildControl__control43(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
			' Item spacing and pager panel spacing both use explicit Pixel units, and the pager
			' spacing is an explicit zero.
			__ctrl.ItemSpacing = New Unit(1, UnitType.Pixel)
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.PagerPanelSpacing = New Unit(0, UnitType.Pixel)
			__ctrl.CssPostfix = "Youthful"
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.LoadingPanelImagePosition = ImagePosition.Bottom
			' The data view is the only control whose LoadingPanelStyle is adjusted: a 3px image
			' spacing set through the helper.
			Me.__BuildControl__control44(__ctrl.LoadingPanelStyle)
			Me.__BuildControl__control45(__ctrl.LoadingPanelImage)
			Return __ctrl
		End Function
		Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(3, UnitType.Pixel)
		End Sub
		Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(8, UnitType.Pixel)
		End Sub
		''' <summary>
		''' This styles the calendar shown by the date edit: 3px footer spacing and 8px header
		''' spacing, applied through two separate helpers.
		''' </summary>
		Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
		Me.__BuildControl__control48(__ctrl.FooterStyle)
		Me.__BuildControl__control49(__ctrl.HeaderStyle)
		End Sub
		Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
		__ctrl.PaddingLeft = New Unit(4, UnitType.Pixel)
		End Sub
		Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
		__ctrl.ImageSpacing = New Unit(4, UnitType.Pixel)
		Me.__BuildControl__control52(__ctrl.ErrorTextPaddings)
		End Sub
		Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
		Me.__BuildControl__control51(__ctrl.ErrorFrameStyle)
		End Sub
		''' <summary>
		''' Same cast-then-return contract as the other builders. Calendar properties are styled
		''' before validation settings, and neither step reads what the other wrote.
		''' </summary>
		Private Function __BuildControl__control46(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
			Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
			__ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
			__ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
			__ctrl.CssPostfix = "Youthful"
			Me.__BuildControl__control47(__ctrl.CalendarProperties)
			Me.__BuildControl__control50(__ctrl.ValidationSettings)
			Return __ctrl
		End Function
		''' <summary>
		''' Footer-style helper with 3px spacing, the same value the date edit's calendar footer
		''' receives.
		''' </summary>
		Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(3, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Header-style helper with 8px spacing, matching the date edit's calendar header value.
		''' </summary>
		Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(8, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Sets two spacings on a fast-navigation style: 1px between the month and year parts and
		''' 14px image spacing.
		''' </summary>
		Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
		__ctrl.MonthYearSpacing = New Unit(1, UnitType.Pixel)
		__ctrl.ImageSpacing = New Unit(14, UnitType.Pixel)
		End Sub
		''' <summary>
		''' Another header/footer helper with the same 3px spacing as the footer helpers above.
		''' </summary>
		Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
		__ctrl.Spacing = New Unit(3, UnitType.Pixel)
		End Sub
#End Region

	End Class
End Namespace

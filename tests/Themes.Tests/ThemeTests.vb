Imports System.Collections
Imports System.IO
Imports System.Reflection
Imports System.Web.UI
Imports DevExpress.Web.ASPxClasses
Imports Xunit

''' <summary>
''' Checks, for each compiled theme, that its protected paths point into its own App_Themes folder,
''' that most of its skins stamp the theme name as the control's CssPostfix, and that its default
''' button skin renders the expected class. Each case creates the theme by reflection and reads
''' PageTheme's protected members through Member. It then applies every registered skin to a fresh
''' control and renders one ASPxButton.
''' </summary>
Public Class ThemeTests

    ' Each compiled theme, built as ASP.NET builds it, registers its skins; every skin applies to a new control of its
    ' type, and what it sets lands there: the theme's CssPostfix, which the control then renders in its class.
    <Theory>
    <InlineData(GetType(ASP.Aqua), "Aqua")>
    <InlineData(GetType(ASP.BlackGlass), "BlackGlass")>
    <InlineData(GetType(ASP.DevEx), "DevEx")>
    <InlineData(GetType(ASP.Glass), "Glass")>
    <InlineData(GetType(ASP.iOS), "iOS")>
    <InlineData(GetType(ASP.Metropolis), "Metropolis")>
    <InlineData(GetType(ASP.MetropolisBlue), "MetropolisBlue")>
    <InlineData(GetType(ASP.Moderno), "Moderno")>
    <InlineData(GetType(ASP.Office2003Blue), "Office2003Blue")>
    <InlineData(GetType(ASP.Office2003Olive), "Office2003Olive")>
    <InlineData(GetType(ASP.Office2003Silver), "Office2003Silver")>
    <InlineData(GetType(ASP.Office2010Black), "Office2010Black")>
    <InlineData(GetType(ASP.Office2010Blue), "Office2010Blue")>
    <InlineData(GetType(ASP.Office2010Silver), "Office2010Silver")>
    <InlineData(GetType(ASP.PlasticBlue), "PlasticBlue")>
    <InlineData(GetType(ASP.RedWine), "RedWine")>
    <InlineData(GetType(ASP.SoftOrange), "SoftOrange")>
    <InlineData(GetType(ASP.Youthful), "Youthful")>
    Public Sub SkinsApplyToTheirControls(themeType As Type, name As String)
        Dim theme = CType(Activator.CreateInstance(themeType), PageTheme)

        ' For "Aqua" the theme must report exactly "~/App_Themes/Aqua/".
        Assert.Equal("~/App_Themes/" & name & "/", CStr(Member(theme, "AppRelativeTemplateSourceDirectory")))
        Dim sheets = CType(Member(theme, "LinkedStyleSheets"), String())
        ' A theme without linked sheets may return Nothing, so the paths are checked only when the
        ' array exists.
        If sheets IsNot Nothing Then
            Assert.All(sheets, Sub(s) Assert.StartsWith("~/App_Themes/" & name & "/", s))
        End If

        Dim skins = CType(Member(theme, "ControlSkins"), IDictionary)
        Assert.NotEmpty(skins)
        Dim postfixed = 0
        For Each entry As DictionaryEntry In skins
            Dim skin = CType(entry.Value, ControlSkin)
            ' ControlType needs a public parameterless constructor, or CreateInstance throws and
            ' the case fails.
            Dim control = CType(Activator.CreateInstance(CType(Member(skin, "ControlType"), Type)), Control)
            skin.ApplySkin(control)
            Dim web = TryCast(control, ASPxWebControl)
            ' Controls that are not ASPxWebControl still count toward the total but never as
            ' postfixed.
            If web IsNot Nothing AndAlso web.CssPostfix = name Then postfixed += 1
        Next
        ' This requires a strict majority: with 9 skins, 9 \ 2 is 4, so at least 5 must carry the
        ' postfix.
        Assert.True(postfixed > skins.Count \ 2, postfixed & " of " & skins.Count & " skins set the postfix")

        Dim button = New DevExpress.Web.ASPxEditors.ASPxButton With {.ID = "b", .Text = "Go"}
        ' An empty skin ID selects the button's default, unnamed skin; if the theme has none, the
        ' lookup yields Nothing and ApplySkin throws.
        CType(skins(PageTheme.CreateSkinKey(GetType(DevExpress.Web.ASPxEditors.ASPxButton), "")), ControlSkin).ApplySkin(button)
        Using writer As New StringWriter()
            button.RenderControl(New HtmlTextWriter(writer))
            ' The pattern is anchored, so the output must be a single div whose class is exactly
            ' dxButton_ plus the theme name, such as dxButton_Aqua, around "Go".
            Assert.Matches("^<div id=""b"" class=""dxButton_" & name & """[^>]*>\s*Go\s*</div>$", writer.ToString())
        End Using
    End Sub

    ' The protected members of the theme and the control type a skin holds.
    Private Shared Function Member(target As Object, name As String) As Object
        ' Theme members are looked up on PageTheme, and skin members on the skin's runtime type.
        Dim type = If(TypeOf target Is PageTheme, GetType(PageTheme), target.GetType())
        ' An unknown name makes GetProperty return Nothing, so the call fails with a
        ' NullReferenceException rather than returning a value.
        Return type.GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

End Class

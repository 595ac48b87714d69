Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Sets, in place, the sprite CSS class on the bullet image of the third level, built by
    ''' __BuildControl__control248. Nothing is returned. The DebuggerNonUserCode attribute makes the
    ''' debugger step over this method, as it does for every builder here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control249(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        ' Every level built here uses the same bullet sprite class. Its suffix matches CssPostfix.
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Black"
    End Sub
    
    ''' <summary>
    ''' Fills, in place, the child-node paddings of the third level. The three locals below all
    ''' refer to the one Paddings object passed in, so each assignment lands on __ctrl itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control250(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        ' Child nodes get 17px left, 1px top and 0 bottom. Right is not set.
        Dim __ctrl7 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit5 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl7.PaddingLeft = __unit5
        Dim __ctrl8 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit8 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl8.PaddingTop = __unit8
        Dim __ctrl9 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        ' Bottom is given an explicit 0 px value rather than being left unset, as right is.
        Dim __unit9 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl9.PaddingBottom = __unit9
    End Sub
    
    ''' <summary>
    ''' Unlike the other builders, level builders take no argument and return a new object for the
    ''' caller to add.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        
        ' Each level gets a freshly created LevelProperties, so no settings object is shared
        ' between levels.
        Dim __lev7 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        ' __ctrl6 is only a second name for __lev7, so setting ImageSpacing through it changes the
        ' new level.
        Dim __ctrl6 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __lev7
        Dim __unit6 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        ' 11 px image spacing is the value used by all four level functions in this class.
        __ctrl6.ImageSpacing = __unit6
        ' The image settings and the paddings are both reached through properties of the new level
        ' and are filled in place; neither builder returns anything.
        __BuildControl__control249(__lev7.Image)
        ' These paddings apply to this level's child nodes and are filled in place on the new
        ' object.
        __BuildControl__control250(__lev7.ChildNodesPaddings)
        ' The returned level is not yet in any collection; __BuildControl__control243 adds it.
        Return __lev7
    End Function
    
    ''' <summary>
    ''' This repeats the bullet sprite for the fourth level. Each level has its own copy of this
    ''' builder, so a change to the bullet must be made in all four image builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control252(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Black"
    End Sub
    
    ''' <summary>
    ''' Child paddings for the fourth level. Worked through: left 17 px, top 1 px, bottom 0 px,
    ''' right untouched. These are the same values as in __BuildControl__control250.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control253(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl11 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit8 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl11.PaddingLeft = __unit8
        Dim __ctrl12 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit11 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl12.PaddingTop = __unit11
        Dim __ctrl13 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit12 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl13.PaddingBottom = __unit12
    End Sub
    
    ''' <summary>
    ''' Builds the fourth level (added as __item4): a new LevelProperties with 11 px image spacing,
    ''' the bullet sprite and 17/1/0 px child paddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        
        Dim __lev8 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl10 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __lev8
        Dim __unit10 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl10.ImageSpacing = __unit10
        ' It is called on __lev8.Image, so the sprite class goes only on this level's own image
        ' settings.
        __BuildControl__control252(__lev8.Image)
        __BuildControl__control253(__lev8.ChildNodesPaddings)
        Return __lev8
    End Function
    
    ''' <summary>
    ''' Bullet sprite for the fifth level, built by __BuildControl__control254.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control255(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Black"
    End Sub
    
    ''' <summary>
    ''' Paddings for the fifth level. Local names such as __unit11 also appear in other builders,
    ''' but they are method locals, so nothing is shared between builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control256(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl15 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit11 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl15.PaddingLeft = __unit11
        Dim __ctrl16 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit14 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl16.PaddingTop = __unit14
        Dim __ctrl17 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit15 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl17.PaddingBottom = __unit15
    End Sub
    
    ''' <summary>
    ''' Builds the fifth level (__item5). It follows the same steps as the other three level
    ''' functions: create, set spacing, fill the image, fill the paddings, return.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        
        Dim __lev9 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl14 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __lev9
        Dim __unit13 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl14.ImageSpacing = __unit13
        __BuildControl__control255(__lev9.Image)
        __BuildControl__control256(__lev9.ChildNodesPaddings)
        Return __lev9
    End Function
    
    ''' <summary>
    ''' Bullet sprite for the sixth and last level.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control258(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        
        __ctrl.SpriteProperties.CssClass = "dxWeb_smBullet_Office2010Black"
    End Sub
    
    ''' <summary>
    ''' Child paddings for the sixth level, with the same 17/1/0 px values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control259(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl19 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit17 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl19.PaddingLeft = __unit17
        Dim __ctrl20 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit20 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl20.PaddingTop = __unit20
        Dim __ctrl21 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit21 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl21.PaddingBottom = __unit21
    End Sub
    
    ''' <summary>
    ''' Builds the sixth level (__item6). It is added last, so it is the final entry in the
    ''' collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As DevExpress.Web.ASPxSiteMapControl.LevelProperties
        
        Dim __lev10 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = New DevExpress.Web.ASPxSiteMapControl.LevelProperties
        Dim __ctrl18 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __lev10
        Dim __unit18 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl18.ImageSpacing = __unit18
        __BuildControl__control258(__lev10.Image)
        __BuildControl__control259(__lev10.ChildNodesPaddings)
        Return __lev10
    End Function
    
    ''' <summary>
    ''' Adds to the passed collection in place and never clears it. Called on a non-empty
    ''' collection, it would append the six levels after the existing entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control243(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.LevelPropertiesCollection)
        
        ' The first two levels come from __BuildControl__control244 and
        ' __BuildControl__control245, the other four from the builders above.
        Dim __item1 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control244()
        ' Each level's position in the collection follows the order of these Add calls, so
        ' reordering the calls reorders the levels.
        __ctrl.Add(__item1)
        ' Each builder returns a fresh object, so the same instance is never added twice.
        Dim __item2 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control245()
        __ctrl.Add(__item2)
        Dim __item3 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control248()
        __ctrl.Add(__item3)
        Dim __item4 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control251()
        __ctrl.Add(__item4)
        Dim __item5 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control254()
        __ctrl.Add(__item5)
        Dim __item6 As DevExpress.Web.ASPxSiteMapControl.LevelProperties = __BuildControl__control257()
        __ctrl.Add(__item6)
    End Sub
    
    ''' <summary>
    ''' Fills the column separator's Paddings in place. Its only caller is
    ''' __BuildControl__control260.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control261(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        
        Dim __ctrl21 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        ' The separator gets 1px on the right and 0 on the left. Top and bottom are not set.
        Dim __unit17 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl21.PaddingRight = __unit17
        Dim __ctrl22 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim __unit18 As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl22.PaddingLeft = __unit18
    End Sub
    
    ''' <summary>
    ''' Passes the separator style's Paddings to __BuildControl__control261 and sets nothing else on
    ''' the style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control260(ByVal __ctrl As DevExpress.Web.ASPxSiteMapControl.ColumnSeparatorStyle)
        
        __BuildControl__control261(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Configures the site map control it is given. It sets the CSS file paths and the postfix,
    ''' replaces the level settings with six new ones, and sets the column separator paddings. It
    ''' then returns the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control242(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        
        ' CType throws if ctrl is not an ASPxSiteMapControl.
        Dim __ctrl As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl,DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        ' __ctrl2, __ctrl3 and __ctrl4 are base-class views of the same object, not copies.
        Dim __ctrl2 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        ' Both paths start with ~ and contain a {0} format placeholder, so they are app-relative
        ' templates under the Office2010Black theme folder rather than fixed file paths.
        __ctrl2.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Dim __ctrl3 As DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControlBase = __ctrl
        __ctrl3.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        Dim __ctrl4 As DevExpress.Web.ASPxClasses.ASPxWebControl = __ctrl
        ' The same string is the theme folder name in both paths above.
        __ctrl4.CssPostfix = "Office2010Black"
        ' The collection is cleared before the six levels are added, so they are its only entries.
        ' Without Clear, any levels already present would remain alongside them.
        Dim __ctrl5 As DevExpress.Web.ASPxClasses.StateManagedCollectionBase = __ctrl.LevelProperties
        __ctrl5.Clear
        ' The levels are added to the same collection object that was just cleared.
        __BuildControl__control243(__ctrl.LevelProperties)
        ' The separator paddings are set on a different property from the levels, so this step
        ' does not depend on the levels being built.
        __BuildControl__control260(__ctrl.ColumnSeparatorStyle)
        ' Returns the same instance that came in as ctrl, now configured, rather than a new
        ' control.
        Return __ctrl
    End Function
End Class
End Namespace

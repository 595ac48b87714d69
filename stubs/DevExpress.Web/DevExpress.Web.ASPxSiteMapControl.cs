// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxSiteMapControl {
    public class ASPxSiteMapControl : ASPxSiteMapControlBase {
        public ColumnSeparatorStyle ColumnSeparatorStyle { get; } = new ColumnSeparatorStyle();
        public ColumnStyle ColumnStyle { get; } = new ColumnStyle();
        public DefaultLevelProperties DefaultLevelProperties { get; } = new DefaultLevelProperties();
        public LevelPropertiesCollection LevelProperties { get; } = new LevelPropertiesCollection();
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
    }
    public class ASPxSiteMapControlBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
    }
    public class ColumnSeparatorStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class ColumnStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DefaultLevelProperties {
        public NodeBulletStyle BulletStyle { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings ChildNodesPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentNodeStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
        public Unit ImageSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings NodePaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public Unit NodeSpacing { get; set; }
    }
    public class LevelProperties : Style {
        public NodeBulletStyle BulletStyle { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings ChildNodesPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentNodeStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
        public DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public Unit ImageSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings NodePaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public Unit NodeSpacing { get; set; }
    }
    public class LevelPropertiesCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxSiteMapControl.LevelProperties> {
    }
    /// <summary>
    /// Only Image and None exist here; the library's NodeBulletStyle also has list-style values
    /// such as Disc, Circle and Square.
    /// </summary>
    public enum NodeBulletStyle { Image, None }
}

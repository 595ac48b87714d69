// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxSiteMapControl {
    public class ASPxSiteMapControl : ASPxSiteMapControlBase {
        public ColumnSeparatorStyle ColumnSeparatorStyle { get; } = new ColumnSeparatorStyle();
        public ColumnStyle ColumnStyle { get; } = new ColumnStyle();
        public DefaultLevelProperties DefaultLevelProperties { get; } = new DefaultLevelProperties();
        public LevelPropertiesCollection LevelProperties { get; } = new LevelPropertiesCollection();
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
    }
    public class ASPxSiteMapControlBase : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
    }
    public class ColumnSeparatorStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class ColumnStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DefaultLevelProperties {
        public NodeBulletStyle BulletStyle { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings ChildNodesPaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentNodeStyle { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
        public System.Web.UI.WebControls.Unit ImageSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings NodePaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public System.Web.UI.WebControls.Unit NodeSpacing { get; set; }
    }
    public class LevelProperties : System.Web.UI.WebControls.Style {
        public NodeBulletStyle BulletStyle { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings ChildNodesPaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentNodeStyle { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
        public global::DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public System.Web.UI.WebControls.Unit ImageSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings NodePaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public System.Web.UI.WebControls.Unit NodeSpacing { get; set; }
    }
    public class LevelPropertiesCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxSiteMapControl.LevelProperties> {
    }
    public enum NodeBulletStyle { Image, None }
}

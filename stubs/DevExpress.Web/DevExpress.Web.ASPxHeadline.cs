// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxHeadline {
    public class ASPxHeadline : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public HeadlineContentStyle ContentStyle { get; } = new HeadlineContentStyle();
        public DateHorizontalPosition DateHorizontalPosition { get; set; }
        public HeadlineDateStyle DateStyle { get; } = new HeadlineDateStyle();
        public DateVerticalPosition DateVerticalPosition { get; set; }
        public HeadlineStyle HeaderStyle { get; } = new HeadlineStyle();
        public HeadlinePanelStyle LeftPanelStyle { get; } = new HeadlinePanelStyle();
        public int MaxLength { get; set; }
        public HeadlinePanelStyle RightPanelStyle { get; } = new HeadlinePanelStyle();
        public string SpriteCssFilePath { get; set; }
        public HeadlineTailImageProperties TailImage { get; } = new HeadlineTailImageProperties();
        public TailPosition TailPosition { get; set; }
    }
    public enum DateHorizontalPosition { OutsideRight, Right }
    public enum DateVerticalPosition { BelowHeader, Bottom, Header, Top }
    public class HeadlineContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit LineHeight { get; set; }
    }
    public class HeadlineDateStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlinePanelStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlineStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlineTailImageProperties : global::DevExpress.Web.ASPxClasses.ImageProperties {
        public System.Web.UI.WebControls.ImageAlign Align { get; set; }
    }
    public enum TailPosition { KeepWithLastWord, None }
}

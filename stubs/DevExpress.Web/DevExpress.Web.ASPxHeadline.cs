// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxHeadline {
    public class ASPxHeadline : DevExpress.Web.ASPxClasses.ASPxWebControl {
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
    /// <summary>
    /// Only OutsideRight and Right are declared here; the library's DateHorizontalPosition also has
    /// left-side positions.
    /// </summary>
    public enum DateHorizontalPosition { OutsideRight, Right }
    public enum DateVerticalPosition { BelowHeader, Bottom, Header, Top }
    public class HeadlineContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit LineHeight { get; set; }
    }
    public class HeadlineDateStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlinePanelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlineStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeadlineTailImageProperties : DevExpress.Web.ASPxClasses.ImageProperties {
        public ImageAlign Align { get; set; }
    }
    public enum TailPosition { KeepWithLastWord, None }
}

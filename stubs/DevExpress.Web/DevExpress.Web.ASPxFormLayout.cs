// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxFormLayout {
    public class ASPxFormLayout : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public FormLayoutStyles Styles { get; } = new FormLayoutStyles();
    }
    public class FormLayoutStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public LayoutGroupBoxStyle LayoutGroupBox { get; } = new LayoutGroupBoxStyle();
    }
    public class LayoutGroupBoxCaptionStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class LayoutGroupBoxStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public LayoutGroupBoxCaptionStyle Caption { get; } = new LayoutGroupBoxCaptionStyle();
    }
}

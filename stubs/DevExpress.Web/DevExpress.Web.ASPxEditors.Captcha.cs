// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxEditors.Captcha {
    public class CaptchaImageProperties : global::DevExpress.Web.ASPxClasses.ImageProperties {
        public System.Drawing.Color BackgroundColor { get; set; }
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
        public System.Drawing.Color BorderColor { get; set; }
        public System.Web.UI.WebControls.Unit BorderWidth { get; set; }
        public System.Drawing.Color ForegroundColor { get; set; }
    }
    public class CaptchaTextBoxProperties {
        public string LabelText { get; set; }
        public string NullText { get; set; }
        public ControlPosition Position { get; set; }
    }
    public class CaptchaTextBoxStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public enum ControlPosition { Bottom, Right }
    public class RefreshButtonProperties {
        public ControlPosition Position { get; set; }
        public string Text { get; set; }
    }
    public class RefreshButtonStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}

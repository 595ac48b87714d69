// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxEditors.Captcha {
    public class CaptchaImageProperties : DevExpress.Web.ASPxClasses.ImageProperties {
        public Color BackgroundColor { get; set; }
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
        public Color BorderColor { get; set; }
        public Unit BorderWidth { get; set; }
        public Color ForegroundColor { get; set; }
    }
    public class CaptchaTextBoxProperties {
        public string LabelText { get; set; }
        public string NullText { get; set; }
        public ControlPosition Position { get; set; }
    }
    public class CaptchaTextBoxStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    /// <summary>
    /// This stub's ControlPosition has only Bottom and Right. The suite's enum also has Left and
    /// Top, so a page that sets either of those will not compile against this stub.
    /// </summary>
    public enum ControlPosition { Bottom, Right }
    public class RefreshButtonProperties {
        public ControlPosition Position { get; set; }
        public string Text { get; set; }
    }
    public class RefreshButtonStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}

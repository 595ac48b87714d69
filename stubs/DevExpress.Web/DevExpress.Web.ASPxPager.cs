// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxPager {
    public class AllButtonProperties : ButtonProperties {
        public string Text { get; set; }
    }
    public class ASPxPager : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public AllButtonProperties AllButton { get; } = new AllButtonProperties();
        public string CurrentPageNumberFormat { get; set; }
        public FirstButtonProperties FirstPageButton { get; } = new FirstButtonProperties();
        public Unit ItemSpacing { get; set; }
        public LastButtonProperties LastPageButton { get; } = new LastButtonProperties();
        public NextButtonProperties NextPageButton { get; } = new NextButtonProperties();
        public PageSizeItemSettings PageSizeItemSettings { get; } = new PageSizeItemSettings();
        public PrevButtonProperties PrevPageButton { get; } = new PrevButtonProperties();
        public DevExpress.Web.ASPxClasses.Paddings SeparatorPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public bool ShowDefaultImages { get; set; }
        /// <summary>
        /// Left unset, this is false here, while DevExpress's pager shows numeric page buttons by
        /// default.
        /// </summary>
        public bool ShowNumericButtons { get; set; }
        public bool ShowSeparators { get; set; }
        public string SpriteCssFilePath { get; set; }
        public SummaryProperties Summary { get; } = new SummaryProperties();
    }
    public class ButtonProperties {
        public bool Visible { get; set; }
    }
    public class FirstButtonProperties {
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class LastButtonProperties {
        public DevExpress.Web.ASPxClasses.ImagePosition ImagePosition { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class NextButtonProperties {
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public enum PagerButtonPosition { Inside, Right }
    public class PagerComboBoxStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PagerPageSizeItemStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public PagerComboBoxStyle ComboBoxStyle { get; } = new PagerComboBoxStyle();
    }
    public class PagerSettingsEx {
        public AllButtonProperties AllButton { get; } = new AllButtonProperties();
        public string CurrentPageNumberFormat { get; set; }
        public FirstButtonProperties FirstPageButton { get; } = new FirstButtonProperties();
        public LastButtonProperties LastPageButton { get; } = new LastButtonProperties();
        public NextButtonProperties NextPageButton { get; } = new NextButtonProperties();
        public PrevButtonProperties PrevPageButton { get; } = new PrevButtonProperties();
        public SummaryProperties Summary { get; } = new SummaryProperties();
    }
    public class PagerStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit ItemSpacing { get; set; }
    }
    public class PagerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public PagerTextStyle CurrentPageNumber { get; } = new PagerTextStyle();
        public PagerTextStyle Ellipsis { get; } = new PagerTextStyle();
        public PagerTextStyle PageNumber { get; } = new PagerTextStyle();
        public PagerPageSizeItemStyle PageSizeItem { get; } = new PagerPageSizeItemStyle();
        public PagerStyle Pager { get; } = new PagerStyle();
        public PagerTextStyle Summary { get; } = new PagerTextStyle();
    }
    public class PagerTextStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PageSizeItemSettings {
        public bool ShowPopupShadow { get; set; }
        public bool Visible { get; set; }
    }
    public class PrevButtonProperties {
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class SummaryProperties : ButtonProperties {
        public string AllPagesText { get; set; }
        public PagerButtonPosition Position { get; set; }
        public string Text { get; set; }
    }
}

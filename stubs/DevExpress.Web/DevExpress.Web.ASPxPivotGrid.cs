// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxPivotGrid {
    /// <summary>
    /// This stub has no fields, data source or summaries, unlike DevExpress's pivot grid, which
    /// builds its cross-tab from bound data; here it only stores options and styles.
    /// </summary>
    public class ASPxPivotGrid : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public PivotGridImages Images { get; } = new PivotGridImages();
        public DevExpress.Web.ASPxEditors.EditorImages ImagesEditors { get; } = new DevExpress.Web.ASPxEditors.EditorImages();
        public PivotGridWebOptionsCustomization OptionsCustomization { get; } = new PivotGridWebOptionsCustomization();
        public PivotGridWebOptionsLoadingPanel OptionsLoadingPanel { get; } = new PivotGridWebOptionsLoadingPanel();
        public PivotGridWebOptionsPager OptionsPager { get; } = new PivotGridWebOptionsPager();
        public PivotGridStyles Styles { get; } = new PivotGridStyles();
        public DevExpress.Web.ASPxEditors.EditorStyles StylesEditors { get; } = new DevExpress.Web.ASPxEditors.EditorStyles();
        public PivotGridPagerStyles StylesPager { get; } = new PivotGridPagerStyles();
    }
    public class PivotAreaStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class PivotFieldValueStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotFilterButtonPanelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class PivotGridImageProperties : DevExpress.Web.ASPxClasses.ImageProperties {
    }
    public class PivotGridImages : DevExpress.Web.ASPxClasses.ImagesBase {
        public PivotGridImageProperties CustomizationFieldsBackground { get; } = new PivotGridImageProperties();
        public PivotGridImageProperties TreeViewNodeLoadingPanel { get; } = new PivotGridImageProperties();
    }
    public class PivotGridLoadingPanelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridPagerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxPager.PagerTextStyle CurrentPageNumber { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle Ellipsis { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle PageNumber { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PageSizeItem { get; } = new DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new DevExpress.Web.ASPxPager.PagerStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle Summary { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
    }
    public class PivotGridPopupWindowButtonStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridPopupWindowStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public PivotGridPopupWindowButtonStyle CustomizationFieldsCloseButtonStyle { get; } = new PivotGridPopupWindowButtonStyle();
        public PivotGridPopupWindowStyle CustomizationFieldsHeaderStyle { get; } = new PivotGridPopupWindowStyle();
        public SerializableStyle CustomizationFieldsStyle { get; } = new SerializableStyle();
        public PivotFieldValueStyle FieldValueStyle { get; } = new PivotFieldValueStyle();
        public PivotAreaStyle FilterAreaStyle { get; } = new PivotAreaStyle();
        public PivotFilterButtonPanelStyle FilterButtonPanelStyle { get; } = new PivotFilterButtonPanelStyle();
        public PivotHeaderStyle HeaderStyle { get; } = new PivotHeaderStyle();
        public PivotGridLoadingPanelStyle LoadingPanel { get; } = new PivotGridLoadingPanelStyle();
    }
    public class PivotGridWebOptionsCustomization {
        public short CustomizationWindowHeight { get; set; }
        public short CustomizationWindowWidth { get; set; }
        public Unit FilterPopupWindowHeight { get; set; }
        public Unit FilterPopupWindowMinHeight { get; set; }
        public Unit FilterPopupWindowMinWidth { get; set; }
        public Unit FilterPopupWindowWidth { get; set; }
    }
    public class PivotGridWebOptionsLoadingPanel {
        public DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition ImagePosition { get; set; }
        public string Text { get; set; }
    }
    public class PivotGridWebOptionsPager {
        public string CurrentPageNumberFormat { get; set; }
        public DevExpress.Web.ASPxPager.NextButtonProperties NextPageButton { get; } = new DevExpress.Web.ASPxPager.NextButtonProperties();
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public DevExpress.Web.ASPxPager.PrevButtonProperties PrevPageButton { get; } = new DevExpress.Web.ASPxPager.PrevButtonProperties();
        public bool ShowDefaultImages { get; set; }
    }
    public class PivotHeaderStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle HoverStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
    public class SerializableStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}

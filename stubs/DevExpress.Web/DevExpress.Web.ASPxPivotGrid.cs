// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxPivotGrid {
    public class ASPxPivotGrid : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public PivotGridImages Images { get; } = new PivotGridImages();
        public global::DevExpress.Web.ASPxEditors.EditorImages ImagesEditors { get; } = new global::DevExpress.Web.ASPxEditors.EditorImages();
        public PivotGridWebOptionsCustomization OptionsCustomization { get; } = new PivotGridWebOptionsCustomization();
        public PivotGridWebOptionsLoadingPanel OptionsLoadingPanel { get; } = new PivotGridWebOptionsLoadingPanel();
        public PivotGridWebOptionsPager OptionsPager { get; } = new PivotGridWebOptionsPager();
        public PivotGridStyles Styles { get; } = new PivotGridStyles();
        public global::DevExpress.Web.ASPxEditors.EditorStyles StylesEditors { get; } = new global::DevExpress.Web.ASPxEditors.EditorStyles();
        public PivotGridPagerStyles StylesPager { get; } = new PivotGridPagerStyles();
    }
    public class PivotAreaStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class PivotFieldValueStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotFilterButtonPanelStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class PivotGridImageProperties : global::DevExpress.Web.ASPxClasses.ImageProperties {
    }
    public class PivotGridImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
        public PivotGridImageProperties CustomizationFieldsBackground { get; } = new PivotGridImageProperties();
        public PivotGridImageProperties TreeViewNodeLoadingPanel { get; } = new PivotGridImageProperties();
    }
    public class PivotGridLoadingPanelStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridPagerStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxPager.PagerTextStyle CurrentPageNumber { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle Ellipsis { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PageNumber { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PageSizeItem { get; } = new global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public global::DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new global::DevExpress.Web.ASPxPager.PagerStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle Summary { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
    }
    public class PivotGridPopupWindowButtonStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridPopupWindowStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PivotGridStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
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
        public System.Web.UI.WebControls.Unit FilterPopupWindowHeight { get; set; }
        public System.Web.UI.WebControls.Unit FilterPopupWindowMinHeight { get; set; }
        public System.Web.UI.WebControls.Unit FilterPopupWindowMinWidth { get; set; }
        public System.Web.UI.WebControls.Unit FilterPopupWindowWidth { get; set; }
    }
    public class PivotGridWebOptionsLoadingPanel {
        public global::DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition ImagePosition { get; set; }
        public string Text { get; set; }
    }
    public class PivotGridWebOptionsPager {
        public string CurrentPageNumberFormat { get; set; }
        public global::DevExpress.Web.ASPxPager.NextButtonProperties NextPageButton { get; } = new global::DevExpress.Web.ASPxPager.NextButtonProperties();
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public global::DevExpress.Web.ASPxPager.PrevButtonProperties PrevPageButton { get; } = new global::DevExpress.Web.ASPxPager.PrevButtonProperties();
        public bool ShowDefaultImages { get; set; }
    }
    public class PivotHeaderStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
        public global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle HoverStyle { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
    public class SerializableStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}

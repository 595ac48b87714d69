// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxGridLookup {
    public class ASPxGridLookup : global::DevExpress.Web.ASPxEditors.ASPxEdit {
        public global::DevExpress.Web.ASPxEditors.EditButtonStyle ButtonStyle { get; } = new global::DevExpress.Web.ASPxEditors.EditButtonStyle();
        public global::DevExpress.Web.ASPxEditors.DropDownWindowStyle DropDownWindowStyle { get; } = new global::DevExpress.Web.ASPxEditors.DropDownWindowStyle();
        public global::DevExpress.Web.ASPxGridView.GridViewImages GridViewImages { get; } = new global::DevExpress.Web.ASPxGridView.GridViewImages();
        public global::DevExpress.Web.ASPxEditors.FilterControlImages GridViewImagesFilterControl { get; } = new global::DevExpress.Web.ASPxEditors.FilterControlImages();
        public GridViewProperties GridViewProperties { get; } = new GridViewProperties();
        public global::DevExpress.Web.ASPxGridView.GridViewStyles GridViewStyles { get; } = new global::DevExpress.Web.ASPxGridView.GridViewStyles();
        public global::DevExpress.Web.ASPxGridView.GridViewEditorStyles GridViewStylesEditors { get; } = new global::DevExpress.Web.ASPxGridView.GridViewEditorStyles();
        public global::DevExpress.Web.ASPxGridView.GridViewPagerStyles GridViewStylesPager { get; } = new global::DevExpress.Web.ASPxGridView.GridViewPagerStyles();
        public System.Web.UI.WebControls.Unit Spacing { get; set; }
    }
    public class GridViewProperties {
        public global::DevExpress.Web.ASPxGridView.ASPxGridViewSettings Settings { get; } = new global::DevExpress.Web.ASPxGridView.ASPxGridViewSettings();
        public global::DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings SettingsLoadingPanel { get; } = new global::DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings();
        public global::DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings SettingsPager { get; } = new global::DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings();
        public global::DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings SettingsPopup { get; } = new global::DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings();
    }
}

// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxGridLookup {
    /// <summary>
    /// Imitates the grid lookup editor as read-only style, image and grid settings objects plus a
    /// settable Spacing, with no dropdown grid, data binding or value selection of its own.
    /// </summary>
    public class ASPxGridLookup : DevExpress.Web.ASPxEditors.ASPxEdit {
        public DevExpress.Web.ASPxEditors.EditButtonStyle ButtonStyle { get; } = new DevExpress.Web.ASPxEditors.EditButtonStyle();
        public DevExpress.Web.ASPxEditors.DropDownWindowStyle DropDownWindowStyle { get; } = new DevExpress.Web.ASPxEditors.DropDownWindowStyle();
        public DevExpress.Web.ASPxGridView.GridViewImages GridViewImages { get; } = new DevExpress.Web.ASPxGridView.GridViewImages();
        public DevExpress.Web.ASPxEditors.FilterControlImages GridViewImagesFilterControl { get; } = new DevExpress.Web.ASPxEditors.FilterControlImages();
        public GridViewProperties GridViewProperties { get; } = new GridViewProperties();
        public DevExpress.Web.ASPxGridView.GridViewStyles GridViewStyles { get; } = new DevExpress.Web.ASPxGridView.GridViewStyles();
        public DevExpress.Web.ASPxGridView.GridViewEditorStyles GridViewStylesEditors { get; } = new DevExpress.Web.ASPxGridView.GridViewEditorStyles();
        public DevExpress.Web.ASPxGridView.GridViewPagerStyles GridViewStylesPager { get; } = new DevExpress.Web.ASPxGridView.GridViewPagerStyles();
        public Unit Spacing { get; set; }
    }
    public class GridViewProperties {
        public DevExpress.Web.ASPxGridView.ASPxGridViewSettings Settings { get; } = new DevExpress.Web.ASPxGridView.ASPxGridViewSettings();
        public DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings SettingsLoadingPanel { get; } = new DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings();
        public DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings SettingsPager { get; } = new DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings();
        public DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings SettingsPopup { get; } = new DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings();
    }
}

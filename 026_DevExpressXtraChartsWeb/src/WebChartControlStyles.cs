/*
 * Chart-specific style collection that surfaces the loading-panel and loading-div styles held by
 * the StylesBase base class. The owning WebChartControl is passed to the base as its ISkinOwner.
 */
using System.ComponentModel;
using System.Web.UI;
using DevExpress.Utils;
using DevExpress.Utils.Design;
using DevExpress.Utils.Localization;
using DevExpress.Web.ASPxClasses;
using DevExpress.Web.ASPxClasses.Internal;
namespace DevExpress.XtraCharts.Web {
    public class WebChartControlStyles : StylesBase {
        /// <summary>
        /// The cast to ISkinOwner selects the base constructor overload taking that interface.
        /// </summary>
        public WebChartControlStyles(WebChartControl chart)
            : base((ISkinOwner)chart) {
        }
        /// <summary>
        /// Getter-only because serialization is by Content, so the designer writes the style's
        /// members into markup as a nested inner element instead of replacing the instance.
        /// </summary>
        [AutoFormatEnable(), DesignerSerializationVisibility(DesignerSerializationVisibility.Content), PersistenceMode(PersistenceMode.InnerProperty), NotifyParentProperty(true)]
        public LoadingPanelStyle LoadingPanel {
            get { return LoadingPanelInternal; }
        }
        [AutoFormatEnable(), DesignerSerializationVisibility(DesignerSerializationVisibility.Content), PersistenceMode(PersistenceMode.InnerProperty), NotifyParentProperty(true)]
        public LoadingDivStyle LoadingDiv {
            get { return LoadingDivInternal; }
        }
        protected override string GetCssClassNamePrefix() {
            return "dxchartsui";
        }
    }
}

// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI;
namespace DevExpress.Web.ASPxPanel {
    public class ASPxPanel : ASPxPanelContainerBase {
        public string DefaultButton { get; set; }
    }
    public class ASPxPanelContainerBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        // The panel's content is its child controls.
        public PanelCollection PanelCollection => (PanelCollection)Controls;
        protected override ControlCollection CreateControlCollection() { return new PanelCollection(this); }
    }
    public class PanelCollection : ControlCollection {
        public PanelCollection(Control owner) : base(owner) { }
    }
    [ParseChildren(false), PersistChildren(true)]
    public class PanelContent : DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
}

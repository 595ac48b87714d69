/*
 * Three parameterless static methods each construct one error page class (generic, page not found,
 * no access) and return the new instance typed only as object.
 */
namespace __ASP {
    using System.Security;
    using System.Security.Permissions;
    using System.Security.Principal;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using CalleRio;
    using System.Web.Routing;
    
    internal class FastObjectFactory_app_web_lhri1iq1 {
        
        /// <summary>
        /// The private constructor stops instances of this class from being created outside it, and
        /// every member is static.
        /// </summary>
        private FastObjectFactory_app_web_lhri1iq1 () {
        }

        /// <summary>
        /// Each call builds a separate page object, and none of these methods caches or shares
        /// instances between calls.
        /// </summary>
        private static object Create_ASP_errorpages_generic_aspx() {
            return new ASP.errorpages_generic_aspx();
        }
        
        private static object Create_ASP_errorpages_ep404pagenotfound_aspx() {
            return new ASP.errorpages_ep404pagenotfound_aspx();
        }
        
        private static object Create_ASP_errorpages_ep403noaccess_aspx() {
            return new ASP.errorpages_ep403noaccess_aspx();
        }
    }
}

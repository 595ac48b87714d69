/*
 * Declares an empty internal class whose only member is a public parameterless constructor.
 */
namespace DevExpress.XtraCharts.Web {
    internal class ResFinder {
        public ResFinder() {
        }
    }
}

using System.ComponentModel;

namespace SYSALIN.Controls.Grid.Util
{
    /// <summary>
    /// Checks the licence of the licensed controls
    /// </summary>
    public static class LicenseCheck
    {
        /// <summary>
        /// Refuses the use of a licensed control: no licence is installed.
        /// </summary>
        /// <exception cref="LicenseException">Always: there is no valid licence</exception>
        public static void Check()
        {
            throw new LicenseException(typeof(LicenseCheck), null,
                "SYSALIN.Controls.Grid: no valid licence was found for this control.");
        }
    }
}

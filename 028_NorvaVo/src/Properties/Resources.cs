using System.Drawing;

namespace NorvaVo.Properties
{
    /// <summary>
    /// The program's images. The art is missing: each image is a blank placeholder.
    /// </summary>
    internal static class Resources
    {
        /// <summary>
        /// A step that succeeded (blank placeholder)
        /// </summary>
        internal static Bitmap tick
        {
            get { return new Bitmap(16, 16); }
        }

        /// <summary>
        /// A step that failed (blank placeholder)
        /// </summary>
        internal static Bitmap cross
        {
            get { return new Bitmap(16, 16); }
        }
    }
}

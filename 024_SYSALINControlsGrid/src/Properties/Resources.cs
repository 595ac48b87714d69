using System.Drawing;

namespace SYSALIN.Controls.Grid.Properties
{
    /// <summary>
    /// The library's images. The art is missing: each image is a blank placeholder.
    /// </summary>
    internal static class Resources
    {
        /// <summary>
        /// The rotating arrow image (blank placeholder)
        /// </summary>
        internal static Bitmap MetroArrow_White_Left
        {
            get { return new Bitmap(42, 42); }
        }

        /// <summary>
        /// The fixed image under the arrow (blank placeholder)
        /// </summary>
        internal static Bitmap MetroArrow_White_Fixed
        {
            get { return new Bitmap(42, 42); }
        }
    }
}

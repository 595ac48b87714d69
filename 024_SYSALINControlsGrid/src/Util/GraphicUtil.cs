using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace SYSALIN.Controls.Grid.Util
{
    /// <summary>
    /// Drawing helpers
    /// </summary>
    public static class GraphicUtil
    {
        /// <summary>
        /// A rectangle path with rounded corners
        /// </summary>
        /// <param name="rect">The rectangle</param>
        /// <param name="radiusTopLeft">Radius of the top left corner</param>
        /// <param name="radiusTopRight">Radius of the top right corner</param>
        /// <param name="radiusBottomRight">Radius of the bottom right corner</param>
        /// <param name="radiusBottomLeft">Radius of the bottom left corner</param>
        /// <returns>The path</returns>
        public static GraphicsPath RoundRect(Rectangle rect, int radiusTopLeft, int radiusTopRight, int radiusBottomRight, int radiusBottomLeft)
        {
            var gp = new GraphicsPath();
            AddCorner(gp, rect, radiusTopLeft, rect.Left, rect.Top, 180);
            AddCorner(gp, rect, radiusTopRight, rect.Right, rect.Top, 270);
            AddCorner(gp, rect, radiusBottomRight, rect.Right, rect.Bottom, 0);
            AddCorner(gp, rect, radiusBottomLeft, rect.Left, rect.Bottom, 90);
            gp.CloseFigure();
            return gp;
        }

        /// <summary>
        /// A rectangle path with the same radius at each corner
        /// </summary>
        /// <param name="rect">The rectangle</param>
        /// <param name="radius">The corner radius</param>
        /// <returns>The path</returns>
        public static GraphicsPath RoundRect(Rectangle rect, int radius)
        {
            return RoundRect(rect, radius, radius, radius, radius);
        }

        /// <summary>
        /// The rectangle shrunk by a margin on each side
        /// </summary>
        /// <param name="rect">The rectangle</param>
        /// <param name="margin">The margin</param>
        /// <returns>The inner rectangle</returns>
        public static Rectangle GetRectangle(Rectangle rect, int margin)
        {
            return new Rectangle(rect.X + margin, rect.Y + margin, rect.Width - 2 * margin, rect.Height - 2 * margin);
        }

        /// <summary>
        /// The image turned about its centre
        /// </summary>
        /// <param name="image">The image</param>
        /// <param name="angle">The angle in degrees, clockwise</param>
        /// <returns>A new image of the same size</returns>
        public static Image RotateImage(Image image, int angle)
        {
            var bitmap = new Bitmap(image.Width, image.Height);
            using (var g = Graphics.FromImage(bitmap))
            {
                g.InterpolationMode = InterpolationMode.HighQualityBicubic;
                g.TranslateTransform(image.Width / 2f, image.Height / 2f);
                g.RotateTransform(angle);
                g.TranslateTransform(-image.Width / 2f, -image.Height / 2f);
                g.DrawImage(image, 0, 0, image.Width, image.Height);
            }
            return bitmap;
        }

        /// <summary>
        /// Adds one corner to the path: an arc, or the corner point if the radius is 0
        /// </summary>
        private static void AddCorner(GraphicsPath gp, Rectangle rect, int radius, int x, int y, float startAngle)
        {
            radius = Math.Min(radius, Math.Min(rect.Width, rect.Height) / 2);
            if (radius <= 0)
            {
                gp.AddLine(x, y, x, y);
                return;
            }
            var d = 2 * radius;
            gp.AddArc(x == rect.Left ? x : x - d, y == rect.Top ? y : y - d, d, d, startAngle, 90);
        }
    }
}

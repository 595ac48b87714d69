using System.Drawing;
using System.Drawing.Drawing2D;
using SYSALIN.Controls.Common;
using SYSALIN.Controls.Grid.Util;

namespace SYSALIN.Controls.Grid.Buttons
{
    /// <summary>
    /// The base of the renderers an <see cref="ExButton"/> paints itself with
    /// </summary>
    public abstract class ButtonRendererBase
    {
        protected ExButton button;
        protected EnRenderType renderType = EnRenderType.Default;

        /// <summary>
        /// The text colour of a disabled button
        /// </summary>
        protected Color TextColorDisabled = Color.FromArgb(141, 141, 141);

        /// <summary>
        /// Binds the renderer to its button and render type
        /// </summary>
        /// <param name="button">The button painted</param>
        /// <param name="renderType">The colour set</param>
        public virtual void Initialize(ExButton button, EnRenderType renderType)
        {
            this.button = button;
            this.renderType = renderType;
        }

        /// <summary>
        /// Sets the colours of the current render type
        /// </summary>
        protected virtual void SetColors()
        {
        }

        public abstract void DrawBorder(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius);

        public abstract void DrawBackground(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius);

        /// <summary>
        /// Draws the split area; the base draws nothing
        /// </summary>
        public virtual void DrawSplitArea(Graphics g, Rectangle rectSplit, double alphaHover, ExButton.State state)
        {
        }

        /// <summary>
        /// Prepares the text drawing
        /// </summary>
        public virtual void DrawText(Graphics g, string text, Font font, Color foreColor, ContentAlignment textAlign, Rectangle rect, double alphaHover, bool enabled, ExButton.State state)
        {
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit;
        }

        /// <summary>
        /// Blends two colours
        /// </summary>
        /// <param name="from">The colour at 0</param>
        /// <param name="to">The colour at 1</param>
        /// <param name="alpha">The share of <paramref name="to"/>, 0..1</param>
        protected Color InterpolateColor(Color from, Color to, double alpha)
        {
            return Color.FromArgb(
                (int)(from.A + (to.A - from.A) * alpha),
                (int)(from.R + (to.R - from.R) * alpha),
                (int)(from.G + (to.G - from.G) * alpha),
                (int)(from.B + (to.B - from.B) * alpha));
        }

        /// <summary>
        /// Draws the separator line and the drop-down triangle of the split area,
        /// over a highlight while the split area is hovered
        /// </summary>
        protected void DrawLineAndTriangle(Graphics g, Rectangle rectSplit, double alphaHover, ExButton.State state, Color color, Color color2)
        {
            if (state == ExButton.State.HoverSplit)
            {
                using (var brush = new SolidBrush(Color.FromArgb((int)(60 * alphaHover), color)))
                {
                    g.FillRectangle(brush, rectSplit);
                }
            }

            using (var pen = new Pen(color))
            {
                g.DrawLine(pen, rectSplit.Left, rectSplit.Top + 3, rectSplit.Left, rectSplit.Bottom - 4);
            }
            using (var pen = new Pen(color2))
            {
                g.DrawLine(pen, rectSplit.Left + 1, rectSplit.Top + 3, rectSplit.Left + 1, rectSplit.Bottom - 4);
            }

            var x = rectSplit.Left + rectSplit.Width / 2 + 1;
            var y = rectSplit.Top + rectSplit.Height / 2;
            using (var brush = new SolidBrush(color))
            {
                g.FillPolygon(brush, new[] { new Point(x - 4, y - 2), new Point(x + 4, y - 2), new Point(x, y + 2) });
            }
        }

        /// <summary>
        /// The string format of a content alignment
        /// </summary>
        protected StringFormat GetStringFormat(ContentAlignment textAlign)
        {
            var format = new StringFormat();
            var align = (int)textAlign;
            // ContentAlignment: 0x7 top, 0x70 middle, 0x700 bottom; 0x111 left, 0x222 centre, 0x444 right
            format.LineAlignment = (align & 0x7) != 0 ? StringAlignment.Near : (align & 0x70) != 0 ? StringAlignment.Center : StringAlignment.Far;
            format.Alignment = (align & 0x111) != 0 ? StringAlignment.Near : (align & 0x222) != 0 ? StringAlignment.Center : StringAlignment.Far;
            return format;
        }

        /// <summary>
        /// Fills the upper or the lower half of the button with a vertical gradient
        /// </summary>
        protected void FillPart(Graphics g, Color from, Color to, Rectangle rect, bool upper, int cornerRadius)
        {
            var half = rect.Height / 2;
            var part = upper
                ? new Rectangle(rect.X, rect.Y, rect.Width - 1, half)
                : new Rectangle(rect.X, rect.Y + half, rect.Width - 1, rect.Height - half - 1);
            var r = cornerRadius;

            using (var gp = upper ? GraphicUtil.RoundRect(part, r, r, 0, 0) : GraphicUtil.RoundRect(part, 0, 0, r, r))
            using (var brush = new LinearGradientBrush(new Rectangle(part.X, part.Y - 1, part.Width, part.Height + 2), from, to, LinearGradientMode.Vertical))
            {
                g.FillPath(brush, gp);
            }
        }

        /// <summary>
        /// Repaints the button
        /// </summary>
        protected void RedrawButon()
        {
            if (button != null)
            {
                button.Invalidate();
            }
        }
    }
}

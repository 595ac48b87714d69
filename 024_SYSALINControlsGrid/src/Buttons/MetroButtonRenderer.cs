/*
 * Draws a Metro-style ExButton from a palette of colors and two flags, picking colors by button
 * state and by the hover fraction alphaHover. Each public setter stores a value only when it
 * differs from the current one, then calls RedrawButon, so assigning the same value again costs no
 * repaint. ApplyColorScheme writes several backing fields at once and redraws a single time.
 * DrawBackground fills a rounded vertical gradient. DrawBorder strokes an optional inner hover
 * outline and then the outer outline. DrawSplitArea and DrawText first call the ButtonRendererBase
 * version and then draw their own part, using the base helpers InterpolateColor,
 * DrawLineAndTriangle and GetStringFormat.
 */
using System;
using System.Drawing;
using SYSALIN.Controls.Grid.Render;
using SYSALIN.Controls.Grid.Util;

namespace SYSALIN.Controls.Grid.Buttons
{
    /// <summary>
    /// Renderer whose colors can be set one by one through properties or as a group through
    /// ApplyColorScheme.
    /// </summary>
    public class MetroButtonRenderer : ButtonRendererBase
    {
        /// <summary>
        /// Outer outline color in the Normal state, and the start of the hover blend in every other
        /// state.
        /// </summary>
        private Color borderColor = Color.FromArgb(127, 127, 127);
        /// <summary>
        /// Target of the outer outline blend for every state except Normal.
        /// </summary>
        private Color borderColorHover = Color.FromArgb(255, 163, 26);
        private Color borderColorPressed = Color.FromArgb(255, 163, 26);
        /// <summary>
        /// DrawBorder starts the inner outline color from this value, but only the hover branch
        /// strokes an inner outline, and that branch replaces the color first.
        /// </summary>
        private Color borderColorInnerPressed = Color.FromArgb(255, 193, 100);
        /// <summary>
        /// Target of the inner outline blend, which starts from backColorFrom and is weighted by
        /// alphaHover.
        /// </summary>
        private Color borderColorInnerHover = Color.FromArgb(179, 107, 0);
        /// <summary>
        /// Split-area line color when not pressed; when pressed, the same value is the start of a
        /// blend toward white.
        /// </summary>
        private Color splitColor = Color.FromArgb(127, 127, 127);
        private Color splitColorEnd = Color.FromArgb(255, 255, 255);
        /// <summary>
        /// Text color when foreColor is empty and the button is not pressed; it does not change
        /// with hover.
        /// </summary>
        private Color textColorStart = Color.Black;
        /// <summary>
        /// Text color when foreColor is empty and the state is Pressed.
        /// </summary>
        private Color textColorEnd = Color.White;
        /// <summary>
        /// Top of the background gradient when not pressed, and also the start color of the inner
        /// hover outline blend.
        /// </summary>
        private Color backColorFrom = Color.FromArgb(252, 252, 252);
        private Color backColorTo = Color.FromArgb(235, 235, 235);
        /// <summary>
        /// Pressed background gradient, top and bottom; in the pressed state it replaces
        /// backColorFrom/backColorTo.
        /// </summary>
        private Color backColorPressedFrom = Color.FromArgb(252, 214, 159);
        private Color backColorPressedTo = Color.FromArgb(235, 159, 44);
        /// <summary>
        /// When false, DrawBorder skips the inner outline entirely, whatever the state.
        /// </summary>
        private bool drawInnerBorder = true;

        public Color BorderColor
        {
            get
            {
                return borderColor;
            }

            set
            {
                // The comparison lets a repeated assignment skip RedrawButon; every setter below
                // follows the same pattern.
                if (borderColor != value)
                {
                    borderColor = value;
                    RedrawButon();
                }
            }
        }

        public Color BorderColorHover
        {
            get
            {
                return borderColorHover;
            }

            set
            {
                if (borderColorHover != value)
                {
                    borderColorHover = value;
                    RedrawButon();
                }
            }
        }

        public Color BorderColorPressed
        {
            get
            {
                return borderColorPressed;
            }

            set
            {
                if (borderColorPressed != value)
                {
                    borderColorPressed = value;
                    RedrawButon();
                }
            }
        }

        public Color BorderColorInnerPressed
        {
            get
            {
                return borderColorInnerPressed;
            }

            set
            {
                if (borderColorInnerPressed != value)
                {
                    borderColorInnerPressed = value;
                    RedrawButon();
                }
            }
        }

        public Color BorderColorInnerHover
        {
            get
            {
                return borderColorInnerHover;
            }

            set
            {
                if (borderColorInnerHover != value)
                {
                    borderColorInnerHover = value;
                    RedrawButon();
                }
            }
        }

        public Color SplitColor
        {
            get
            {
                return splitColor;
            }

            set
            {
                if (splitColor != value)
                {
                    splitColor = value;
                    RedrawButon();
                }
            }
        }

        public Color SplitColorEnd
        {
            get
            {
                return splitColorEnd;
            }

            set
            {
                if (splitColorEnd != value)
                {
                    splitColorEnd = value;
                    RedrawButon();
                }
            }
        }

        public Color TextColorStart
        {
            get
            {
                return textColorStart;
            }

            set
            {
                if (textColorStart != value)
                {
                    textColorStart = value;
                    RedrawButon();
                }
            }
        }

        public Color TextColorEnd
        {
            get
            {
                return textColorEnd;
            }

            set
            {
                if (textColorEnd != value)
                {
                    textColorEnd = value;
                    RedrawButon();
                }
            }
        }

        public Color BackColorFrom
        {
            get
            {
                return backColorFrom;
            }

            set
            {
                if (backColorFrom != value)
                {
                    backColorFrom = value;
                    RedrawButon();
                }
            }
        }

        public Color BackColorTo
        {
            get
            {
                return backColorTo;
            }

            set
            {
                if (backColorTo != value)
                {
                    backColorTo = value;
                    RedrawButon();
                }
            }
        }

        public Color BackColorPressedFrom
        {
            get
            {
                return backColorPressedFrom;
            }

            set
            {
                if (backColorPressedFrom != value)
                {
                    backColorPressedFrom = value;
                    RedrawButon();
                }
            }
        }

        public Color BackColorPressedTo
        {
            get
            {
                return backColorPressedTo;
            }

            set
            {
                if (backColorPressedTo != value)
                {
                    backColorPressedTo = value;
                    RedrawButon();
                }
            }
        }

        /// <summary>
        /// When true, DrawBorder uses radius 0 for both outlines, giving square corners; only
        /// DrawBorder reads this flag.
        /// </summary>
        private bool isFlat;
        public bool IsFlat
        {
            get
            {
                return isFlat;
            }

            set
            {
                if (isFlat != value)
                {
                    isFlat = value;
                    RedrawButon();
                }
            }
        }

        public bool DrawInnerBorder
        {
            get
            {
                return drawInnerBorder;
            }

            set
            {
                if (drawInnerBorder != value)
                {
                    drawInnerBorder = value;
                    RedrawButon();
                }
            }
        }

        public override void DrawText(Graphics g, string text, Font font, Color foreColor, ContentAlignment textAlign, Rectangle rect, double alphaHover, bool enabled, ExButton.State state)
        {
            base.DrawText(g, text, font, foreColor, textAlign, rect, alphaHover, enabled, state);

            // The string format comes from the base class for the requested alignment; the text is
            // drawn into a copy of rect.
            var sringFormat = GetStringFormat(textAlign);
            var r = new Rectangle(rect.X, rect.Y, rect.Width, rect.Height);
            // Disabled buttons always use the base class's TextColorDisabled; an enabled button
            // prefers an explicit foreColor over the palette.
            var color = TextColorDisabled;

            if (enabled)
            {
                if (foreColor.IsEmpty)
                {
                    // Only Pressed switches to textColorEnd; the hover states keep textColorStart.
                    color = state == ExButton.State.Pressed ? textColorEnd : textColorStart;
                }
                else
                {
                    color = foreColor;
                }
            }

            using (var brush = new SolidBrush(color))
            {
                g.DrawString(text, font, brush, r, sringFormat);
            }
        }

        public override void DrawSplitArea(Graphics g, Rectangle rectSplit, double alphaHover, ExButton.State state)
        {
            base.DrawSplitArea(g, rectSplit, alphaHover, state);

            // If the state is not Pressed, colorEnd equals splitColor, so the blend below returns
            // splitColor whatever alphaHover is; only a pressed button blends toward white.
            var colorEnd = state == ExButton.State.Pressed ? Color.White : splitColor;
            var color = InterpolateColor(splitColor, colorEnd, alphaHover);

            // A transparent second color is passed, so DrawLineAndTriangle gets no visible
            // secondary line color from this renderer.
            DrawLineAndTriangle(g, rectSplit, alphaHover, state, color, Color.Transparent);
        }

        public override void DrawBackground(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius)
        {
            // GDI+ strokes and fills a W×H path one pixel wider and taller than W×H, so a 100×30
            // button uses a 99×29 path to stay inside its bounds.
            var actualRect = rect;
            actualRect.Width--;
            actualRect.Height--;

            // The same radius is used for all four corners; the path is disposed by hand after the
            // fill.
            var gp = GraphicUtil.RoundRect(actualRect, cornerRadius, cornerRadius, cornerRadius, cornerRadius);

            var startColor = backColorFrom;
            var stopColor = backColorTo;

            // Only Pressed changes the fill; the hover states keep the normal gradient, and
            // alphaHover is not used here.
            if (state == ExButton.State.Pressed)
            {
                startColor = backColorPressedFrom;
                stopColor = backColorPressedTo;
            }

            // A Vertical gradient runs from startColor at the top edge of actualRect to stopColor
            // at the bottom.
            using (var brush = new System.Drawing.Drawing2D.LinearGradientBrush(
                actualRect,
                startColor,
                stopColor,
                System.Drawing.Drawing2D.LinearGradientMode.Vertical))
            {
                g.FillPath(brush, gp);
            }

            gp.Dispose();
        }

        public override void DrawBorder(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius)
        {
            // Shrunk by one pixel, as in DrawBackground, so the outline path matches the filled
            // path.
            var rectangle = rect;
            rectangle.Width--;
            rectangle.Height--;

            // The inner radius is one less than the outer one and never below 0: radius 4 gives 3,
            // and radius 0 stays 0. IsFlat forces both to 0.
            var r = IsFlat ? 0 : cornerRadius;
            var innerR = isFlat ? 0 : Math.Max(0, cornerRadius - 1);

            if (DrawInnerBorder)
            {
                var colorInner = borderColorInnerPressed;
                // The inner outline appears only in Hover and HoverSplit, so it is never drawn for
                // Normal or Pressed.
                if (state == ExButton.State.Hover || state == ExButton.State.HoverSplit)
                {
                    // Blending from backColorFrom lets the inner outline start out matching the
                    // top of the background and then take on borderColorInnerHover as alphaHover
                    // grows.
                    colorInner = InterpolateColor(backColorFrom, borderColorInnerHover, alphaHover);

                    var innerRect = GraphicUtil.GetRectangle(rectangle, 1);
                    using (var gp = GraphicUtil.RoundRect(innerRect, innerR))
                    {
                        using (var pen = new Pen(colorInner))
                        {
                            g.DrawPath(pen, gp);
                        }
                    }
                }
            }

            // The outer outline is drawn last, so it lies over the inner outline and the
            // background.
            using (var gp = GraphicUtil.RoundRect(rectangle, r))
            {
                // Normal uses the plain border color. Hover, HoverSplit and Pressed all blend
                // toward borderColorHover by alphaHover.
                var color = state == ExButton.State.Normal ? borderColor : InterpolateColor(borderColor, borderColorHover, alphaHover);
                using (var pen = new Pen(color, 1f))
                {
                    g.DrawPath(pen, gp);
                }
            }
        }

        /// <summary>
        /// Sets six hover and pressed fields directly for the chosen scheme and then redraws once.
        /// borderColor, splitColor, the text colors and the normal background gradient are left as
        /// they are, and a value matching no case changes nothing.
        /// </summary>
        public virtual void ApplyColorScheme(MetroScheme metroColorScheme)
        {
            switch (metroColorScheme)
            {
                // The Orange case writes the same values as the field initializers, restoring the
                // initial hover and pressed palette.
                case MetroScheme.Orange:
                    borderColorHover = Color.FromArgb(255, 163, 26);
                    borderColorPressed = Color.FromArgb(255, 163, 26);
                    borderColorInnerPressed = Color.FromArgb(255, 193, 100);
                    borderColorInnerHover = Color.FromArgb(179, 107, 0);
                    backColorPressedFrom = Color.FromArgb(252, 214, 159);
                    backColorPressedTo = Color.FromArgb(235, 159, 44);
                    RedrawButon();
                    break;
                case MetroScheme.Blue:
                    borderColorHover = Color.FromArgb(70, 100, 200);
                    borderColorPressed = Color.FromArgb(31, 77, 154);
                    borderColorInnerPressed = Color.FromArgb(255, 193, 100);
                    borderColorInnerHover = Color.FromArgb(19, 64, 109);
                    backColorPressedFrom = Color.FromArgb(70, 100, 200);
                    backColorPressedTo = Color.FromArgb(31, 77, 154);
                    RedrawButon();
                    break;
                case MetroScheme.Red:
                    borderColorHover = Color.FromArgb(200, 100, 70);
                    borderColorPressed = Color.FromArgb(154, 77, 33);
                    borderColorInnerPressed = Color.FromArgb(100, 193, 255);
                    borderColorInnerHover = Color.FromArgb(109, 64, 19);
                    backColorPressedFrom = Color.FromArgb(200, 100, 70);
                    backColorPressedTo = Color.FromArgb(154, 77, 33);
                    RedrawButon();
                    break;
                case MetroScheme.Black:
                    borderColorHover = Color.FromArgb(122, 122, 122);
                    borderColorPressed = Color.FromArgb(222, 222, 222);
                    borderColorInnerPressed = Color.FromArgb(122, 122, 122);
                    borderColorInnerHover = Color.FromArgb(88, 88, 88);
                    backColorPressedFrom = Color.FromArgb(188, 188, 188);
                    backColorPressedTo = Color.FromArgb(88, 88, 88);
                    RedrawButon();
                    break;
            }
        }
    }
}

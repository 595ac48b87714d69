/*
 * Draws an Office-style ExButton whose palette is chosen by renderType in SetColors. SetColors
 * runs once in the constructor and again in Initialize, after base.Initialize has set renderType.
 * The Default branch and the Office2010/Office2010Light branch each assign all 21 color fields;
 * any other renderType leaves the fields as they were. Hover blends the border, text and
 * background colors by alphaHover, while Pressed swaps in fixed colors. The background is painted
 * in two parts through the base FillPart.
 */
using System.Drawing;
using System.Drawing.Drawing2D;
using SYSALIN.Controls.Common;
using SYSALIN.Controls.Grid.Util;
using SYSALIN.Controls;
using SYSALIN.Controls.Grid;

namespace SYSALIN.Controls.Grid.Buttons
{
    public class OfficeButtonRenderer : ButtonRendererBase
    {
        private Color borderColor;
        private Color borderColorHover;
        private Color borderColorPressed;
        private Color splitColor1;
        private Color splitColor1End;
        private Color splitColor2;
        private Color splitColor2End;
        private Color textColorStart;
        private Color textColorEnd;
        private Color backColorFrom1;
        private Color backColorFrom1Hover;
        private Color backColorFrom1Pressed;
        private Color backColorFrom2;
        private Color backColorFrom2Hover;
        private Color backColorFrom2Pressed;
        private Color backColorTo1;
        private Color backColorTo1Hover;
        private Color backColorTo1Pressed;
        private Color backColorTo2;
        private Color backColorTo2Hover;
        private Color backColorTo2Pressed;

        /// <summary>
        /// Fills the palette before Initialize is called; which branch runs at this point depends
        /// on the renderType value already held in ButtonRendererBase.
        /// </summary>
        public OfficeButtonRenderer()
        {
            SetColors();
        }

        public override void Initialize(ExButton button, EnRenderType renderType)
        {
            base.Initialize(button, renderType);
            // Must come after base.Initialize, because SetColors branches on the renderType that
            // the base call sets.
            SetColors();
        }

        protected override void SetColors()
        {
            if (renderType == EnRenderType.Default)
            {
                borderColor = Color.FromArgb(120, 148, 186);
                borderColorHover = Color.FromArgb(251, 192, 92);
                borderColorPressed = Color.FromArgb(251, 148, 65);
                splitColor1 = Color.FromArgb(120, 148, 186);
                splitColor1End = Color.Black;
                splitColor2 = Color.FromArgb(232, 241, 252);
                splitColor2End = Color.White;
                textColorStart = Color.FromArgb(21, 66, 139);
                textColorEnd = Color.Black;
                backColorFrom1 = Color.FromArgb(232, 241, 252);
                backColorFrom1Hover = Color.FromArgb(255, 245, 199);
                backColorFrom1Pressed = Color.FromArgb(255, 184, 93);
                backColorFrom2 = Color.FromArgb(211, 226, 244);
                backColorFrom2Hover = Color.FromArgb(255, 216, 106);
                backColorFrom2Pressed = Color.FromArgb(251, 148, 65);
                backColorTo1 = Color.FromArgb(232, 241, 252);
                backColorTo1Hover = Color.FromArgb(255, 230, 158);
                backColorTo1Pressed = Color.FromArgb(255, 184, 93);
                // Alpha 0 makes the end color of the second background part fully transparent
                // while not hovered.
                backColorTo2 = Color.FromArgb(0, 211, 226, 244);
                backColorTo2Hover = Color.FromArgb(255, 216, 106);
                backColorTo2Pressed = Color.FromArgb(255, 192, 93);
            }
            else if(renderType == EnRenderType.Office2010 || renderType == EnRenderType.Office2010Light)
            {
                borderColor = Color.FromArgb(99, 99, 99);
                borderColorHover = Color.FromArgb(251, 192, 92);
                borderColorPressed = Color.FromArgb(251, 148, 65);
                splitColor1 = Color.FromArgb(33, 33, 33);
                splitColor1End = Color.Black;
                // Both second split colors have alpha 0 here; DrawSplitArea replaces color2 with
                // Transparent for these render types in any case.
                splitColor2 = Color.FromArgb(0, 99,99,99);
                splitColor2End = Color.FromArgb(0, 99,99,99);
                textColorStart = Color.FromArgb(33, 33, 33);
                textColorEnd = Color.Black;
                backColorFrom1 = Color.FromArgb(252, 252, 252);
                backColorFrom1Hover = Color.FromArgb(255, 245, 199);
                backColorFrom1Pressed = Color.FromArgb(255, 184, 93);
                backColorFrom2 = Color.FromArgb(201, 201, 201);
                backColorFrom2Hover = Color.FromArgb(255, 216, 106);
                backColorFrom2Pressed = Color.FromArgb(251, 148, 65);
                backColorTo1 = Color.FromArgb(235, 235, 235);
                backColorTo1Hover = Color.FromArgb(255, 230, 158);
                backColorTo1Pressed = Color.FromArgb(255, 184, 93);
                backColorTo2 = Color.FromArgb(252, 252, 252);
                backColorTo2Hover = Color.FromArgb(255, 216, 106);
                backColorTo2Pressed = Color.FromArgb(255, 192, 93);
            }
        }

        public override void DrawBorder(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius)
        {
            // rect is a value-type parameter, so shrinking it by a pixel, so the stroke stays
            // inside the bounds, changes only this local copy.
            rect.Width--;
            rect.Height--;

            // Pressed uses a fixed color; every other state blends between the normal and hover
            // border colors by alphaHover.
            var color = state == ExButton.State.Pressed ? borderColorPressed : InterpolateColor(borderColor, borderColorHover, alphaHover);

            using (var gp = GraphicUtil.RoundRect(rect, cornerRadius, cornerRadius, cornerRadius, cornerRadius))
            {
                using (var pen = new Pen(color))
                {
                    g.DrawPath(pen, gp);
                }
            }
        }

        public override void DrawSplitArea(Graphics g, Rectangle rectSplit, double alphaHover, ExButton.State state)
        {
            base.DrawSplitArea(g, rectSplit, alphaHover, state);

            // The two split colors are blended separately by alphaHover and passed to
            // DrawLineAndTriangle as its two colors.
            var color = InterpolateColor(splitColor1, splitColor1End, alphaHover);
            var color2 = InterpolateColor(splitColor2, splitColor2End, alphaHover);
            // Office2010 and Office2010Light drop the second split color entirely.
            if (renderType == EnRenderType.Office2010 || renderType == EnRenderType.Office2010Light)
            {
                color2 = Color.Transparent;
            }
            

            DrawLineAndTriangle(g, rectSplit, alphaHover, state, color, color2);
        }

        public override void DrawText(Graphics g, string text, Font font, Color foreColor, ContentAlignment textAlign, Rectangle rect, double alphaHover, bool enabled, ExButton.State state)
        {
            base.DrawText(g, text, font, foreColor, textAlign, rect, alphaHover, enabled, state);

            var sringFormat = GetStringFormat(textAlign);
            var r = new Rectangle(rect.X, rect.Y, rect.Width, rect.Height);
            var color = TextColorDisabled;

            if (enabled)
            {
                if (foreColor.IsEmpty)
                {
                    // Unlike the Metro renderer, an empty foreColor gives a text color that moves
                    // with hover, from textColorStart toward textColorEnd.
                    color = InterpolateColor(textColorStart, textColorEnd, alphaHover);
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

        public override void DrawBackground(Graphics g, Rectangle rect, ExButton.State state, double alphaHover, int cornerRadius)
        {
            var color1From = backColorFrom1;
            var color1To = backColorTo1;
            var color2From = backColorFrom2;
            var color2To = backColorTo2;

            // Pressed ignores alphaHover and uses the four fixed pressed colors.
            if (state == ExButton.State.Pressed)
            {
                color1From = backColorFrom1Pressed;
                color1To = backColorTo1Pressed;
                color2From = backColorFrom2Pressed;
                color2To = backColorTo2Pressed;
            }
            else
            {
                // In every non-pressed state, including Normal, each of the four colors is blended
                // toward its hover counterpart by alphaHover.
                color1From = InterpolateColor(color1From, backColorFrom1Hover, alphaHover);
                color1To = InterpolateColor(color1To, backColorTo1Hover, alphaHover);
                color2From = InterpolateColor(color2From, backColorFrom2Hover, alphaHover);
                color2To = InterpolateColor(color2To, backColorTo2Hover, alphaHover);
            }

            // FillPart gets the first color pair with true and the second with false; the second
            // call runs later and paints over any overlap.
            FillPart(g, color1From, color1To, rect, true, cornerRadius);
            FillPart(g, color2From, color2To, rect, false, cornerRadius);
        }
    }
}

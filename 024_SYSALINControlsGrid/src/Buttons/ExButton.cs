/*
 * A control whose look comes from a ButtonRendererBase. Mouse events move it between the four
 * State values, and OnPaint hands the renderer the client area, that state and the property values
 * in a fixed order: background, border, the optional split area, then text. Every appearance
 * setter and each real state change calls Invalidate, so all drawing happens in OnPaint. Setting
 * Renderer or RenderType binds the renderer through Initialize to this button and the current
 * render type.
 */
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using SYSALIN.Controls.Common;

namespace SYSALIN.Controls.Grid.Buttons
{
    /// <summary>
    /// A button painted by a <see cref="ButtonRendererBase"/> in its current state
    /// </summary>
    public class ExButton : Control
    {
        /// <summary>
        /// The states a button is painted in
        /// </summary>
        public enum State
        {
            Normal,
            Hover,
            HoverSplit,
            Pressed
        }

        /// <summary>
        /// Width in pixels of the split area at the right edge; SplitRectangle and the text
        /// rectangle in OnPaint both use it, so changing it moves both together.
        /// </summary>
        private const int SplitWidth = 18;
        private State currentState = State.Normal;
        private ButtonRendererBase renderer;
        private EnRenderType renderType = EnRenderType.Default;
        private bool splitButton;
        private int cornerRadius = 3;
        private ContentAlignment textAlign = ContentAlignment.MiddleCenter;

        /// <summary>
        /// Constructor
        /// </summary>
        public ExButton()
        {
            // With UserPaint and AllPaintingInWmPaint all drawing happens in OnPaint, double
            // buffered; ResizeRedraw repaints on resize, which the split area needs because it is
            // placed from Width.
            this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            this.SetStyle(ControlStyles.OptimizedDoubleBuffer, true);
            this.SetStyle(ControlStyles.ResizeRedraw, true);
            this.SetStyle(ControlStyles.UserPaint, true);
            this.Size = new Size(100, 28);
            // Setting Renderer here runs Initialize with the default render type, so a new button
            // paints without further setup.
            this.Renderer = new OfficeButtonRenderer();
        }

        /// <summary>
        /// The renderer that paints the button
        /// </summary>
        public ButtonRendererBase Renderer
        {
            get { return renderer; }
            set
            {
                renderer = value;
                // A null renderer is allowed; OnPaint then returns without drawing.
                if (renderer != null)
                {
                    renderer.Initialize(this, renderType);
                }
                this.Invalidate();
            }
        }

        /// <summary>
        /// The colour set of the renderer
        /// </summary>
        public EnRenderType RenderType
        {
            get { return renderType; }
            set
            {
                renderType = value;
                // Reassigning the same renderer runs Initialize again with the new render type and
                // invalidates.
                this.Renderer = renderer;
            }
        }

        /// <summary>
        /// Whether the button has a split (drop-down) area at its right
        /// </summary>
        public bool SplitButton
        {
            get { return splitButton; }
            set
            {
                splitButton = value;
                this.Invalidate();
            }
        }

        /// <summary>
        /// The corner radius
        /// </summary>
        public int CornerRadius
        {
            get { return cornerRadius; }
            set
            {
                cornerRadius = value;
                this.Invalidate();
            }
        }

        /// <summary>
        /// The alignment of the text
        /// </summary>
        public ContentAlignment TextAlign
        {
            get { return textAlign; }
            set
            {
                textAlign = value;
                this.Invalidate();
            }
        }

        /// <summary>
        /// The state the button is painted in
        /// </summary>
        public State CurrentState
        {
            get { return currentState; }
            private set
            {
                // Only a real change repaints, so mouse moves within one area cause no extra
                // painting.
                if (currentState != value)
                {
                    currentState = value;
                    this.Invalidate();
                }
            }
        }

        /// <summary>
        /// The split area
        /// </summary>
        private Rectangle SplitRectangle
        {
            // For a 100 by 28 button this spans x 82 to 100 over the full height.
            get { return new Rectangle(this.Width - SplitWidth, 0, SplitWidth, this.Height); }
        }

        private State HoverStateAt(Point location)
        {
            // HoverSplit only when the button has a split area and the point lies in it; any other
            // point counts as Hover.
            return splitButton && SplitRectangle.Contains(location) ? State.HoverSplit : State.Hover;
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            // While pressed, moving the mouse keeps the Pressed state until the button is
            // released.
            if (CurrentState != State.Pressed)
            {
                CurrentState = HoverStateAt(e.Location);
            }
        }

        protected override void OnMouseLeave(System.EventArgs e)
        {
            base.OnMouseLeave(e);
            // Leaving resets the state to Normal, even from Pressed.
            CurrentState = State.Normal;
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            // Only the left button presses; right or middle clicks leave the state as it is.
            if (e.Button == MouseButtons.Left)
            {
                CurrentState = State.Pressed;
            }
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            // Released inside the control, the state goes to the hover state of that point;
            // released outside, to Normal.
            CurrentState = this.ClientRectangle.Contains(e.Location) ? HoverStateAt(e.Location) : State.Normal;
        }

        /// <summary>
        /// Paints the button through its renderer
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (renderer == null)
            {
                return;
            }

            var g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            // alphaHover is 1 in every state but Normal, so renderers never get a partial blend
            // from this control.
            var alphaHover = CurrentState == State.Normal ? 0d : 1d;
            var rect = this.ClientRectangle;

            renderer.DrawBackground(g, rect, CurrentState, alphaHover, cornerRadius);
            renderer.DrawBorder(g, rect, CurrentState, alphaHover, cornerRadius);

            var textRect = rect;
            if (splitButton)
            {
                // The text rectangle loses the split width, so text aligns within the area left of
                // the split; with Width 100 the text spans 82 pixels.
                textRect.Width -= SplitWidth;
                renderer.DrawSplitArea(g, SplitRectangle, alphaHover, CurrentState);
            }

            // The default ForeColor is passed as Color.Empty, which lets the renderer tell an
            // unset colour from one set on the button.
            var foreColor = this.ForeColor == DefaultForeColor ? Color.Empty : this.ForeColor;
            renderer.DrawText(g, this.Text, this.Font, foreColor, textAlign, textRect, alphaHover, this.Enabled, CurrentState);
        }
    }
}

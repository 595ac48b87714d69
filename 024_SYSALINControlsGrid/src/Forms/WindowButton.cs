/*
 * Holds one window button's state, a rectangle plus hovered, pressed and enabled flags, each read
 * and written directly through a property with no checks or change events.
 */
using System.Drawing;

namespace SYSALIN.Controls.Grid.Forms
{
    public class WindowButton
    {
        private bool pressed;
        private bool hovered;
        private bool enabled;
        /// <summary>
        /// Starts as Rectangle.Empty, so the button has zero size until Bounds is assigned.
        /// </summary>
        private Rectangle bounds = Rectangle.Empty;

        /// <summary>
        /// A new button is enabled but neither hovered nor pressed.
        /// </summary>
        public WindowButton()
        {
            this.hovered = false;
            this.enabled = true;
            this.pressed = false;
        }

        public Rectangle Bounds
        {
            set
            {
                this.bounds = value;
            }
            get
            {
                return this.bounds;
            }
        }

        public bool Hovered
        {
            set
            {
                this.hovered = value;
            }
            get
            {
                return this.hovered;
            }
        }

        public bool Pressed
        {
            set
            {
                this.pressed = value;
            }
            get
            {
                return this.pressed;
            }
        }

        /// <summary>
        /// Setting this false leaves Pressed and Hovered as they are.
        /// </summary>
        public bool Enabled
        {
            set
            {
                this.enabled = value;
            }
            get
            {
                return this.enabled;
            }
        }
    }
}

/*
 * A control that draws FixedImage and paints Image over it, rotated by Angle. A mouse-up toggles
 * between State1 and State2. Outside design mode, setting State stores the target in newState,
 * raises StateChanged at once and restarts a timer. The tick handler then moves Angle between
 * StartAngle and StartAngle + AngleRange and commits state only when it reaches an end. In design
 * mode the state and angle change immediately. Every change to an angle or image invalidates the
 * control, and OnPaint redraws it from the current values.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.ComponentModel;
using SYSALIN.Controls.Grid.Events;
using SYSALIN.Controls.Grid.Slider;
using SYSALIN.Controls.Grid.Util;
using SYSALIN.Controls.Grid.Properties;

namespace SYSALIN.Controls.Grid.Buttons
{
    /// <summary>
    /// A button with a rotating image
    /// </summary>
    public class RotatingImageButton : Control
    {
        #region local attributes

        private IContainer components = null;
        /// <summary>
        /// Current rotation passed to GraphicUtil.RotateImage; writing it through Angle invalidates
        /// the control.
        /// </summary>
        private int angle = 0;
        private int startAngle = 0;
        /// <summary>
        /// The committed state; during an animation it keeps the old value and newState holds the
        /// target.
        /// </summary>
        private SwitchState state = SwitchState.State1;
        private Timer timerRotate = new Timer();
        private int angleRange = 180;
        private Image image = Resources.MetroArrow_White_Left;
        private Image fixedImage = Resources.MetroArrow_White_Fixed;
        /// <summary>
        /// Cache read through RotatedImage, which falls back to Image when it is null; the Image
        /// setter clears it.
        /// </summary>
        private Image rotatedImage = null;
        private SwitchState newState;

        #endregion

        #region constructor

        /// <summary>
        /// Constructor
        /// </summary>
        public RotatingImageButton()
        {
            InitializeComponent();
            // User painting with double buffering and a transparent background lets the
            // overlapping images draw without flicker over the parent.
            this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            this.SetStyle(ControlStyles.OptimizedDoubleBuffer, true);
            this.SetStyle(ControlStyles.ResizeRedraw, true);
            this.SetStyle(ControlStyles.Selectable, true);
            this.SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            this.SetStyle(ControlStyles.UserPaint, true);
            this.BackColor = Color.Transparent;

            LicenseCheck.Check();

            timerRotate.Tick += new System.EventHandler(this.TimeRotate_Tick);
            // Default animation step of 15 ms; AnimationDelay reads and writes this interval.
            timerRotate.Interval = 15;
            timerRotate.Enabled = false;

            // newState starts equal to state, so a tick before any change commits the same value.
            newState = this.State;
        }
        #endregion

        #region internal functions

        /// <summary>
        /// Initializes the components
        /// </summary>
        private void InitializeComponent()
        {
            this.SuspendLayout();
            // 
            // RotatingImageButton
            // 
            this.Name = "RotatingImageButton";
            this.Size = new System.Drawing.Size(42, 42);
            this.ResumeLayout(false);
        }

        /// <summary>
        /// Rotates the image
        /// </summary>
        /// <param name="sender"></param>
        /// Sender
        /// <param name="e"></param>
        /// Args
        private void TimeRotate_Tick(object sender, EventArgs e)
        {
            // Each tick that does not reach the end moves the angle by 20 in total. With
            // StartAngle 0 and AngleRange 180 in State1, the angle goes 0, 20, …, 180 over nine
            // ticks, and the tenth tick computes 190, clamps it to 180, stops the timer and
            // commits.
            int nextAngle = 0;
            if (State == SwitchState.State1)
            {
                nextAngle = this.Angle + 10;
                if (nextAngle >= this.StartAngle + this.AngleRange)
                {
                    nextAngle = this.StartAngle + this.AngleRange;
                    timerRotate.Stop();
                    // Assigning the field rather than State avoids raising StateChanged again and
                    // restarting the timer.
                    state = newState;
                }
                else
                    nextAngle += 10;
            }
            else
            {
                // From State2 the same two steps of 10 per tick run downward until the angle
                // reaches StartAngle.
                nextAngle = this.Angle - 10;
                if (nextAngle <= this.StartAngle)
                {
                    nextAngle = this.StartAngle;
                    timerRotate.Stop();
                    state = newState;
                }
                else
                    nextAngle -= 10;
            }
            Angle = nextAngle;
        }

        /// <summary>
        /// Sets the new angle
        /// </summary>
        private void SetNewAngle()
        {
            // Snaps the angle to the end of the range that matches the committed state, with no
            // animation.
            if (this.State == SwitchState.State2)
            {
                this.Angle = this.StartAngle + this.AngleRange;
            }
            else
            {
                this.Angle = this.StartAngle;
            }
        }

        /// <summary>
        /// The rotated image
        /// </summary>
        internal Image RotatedImage
        {
            get
            {
                // Built on first read; here the cached image is simply Image itself.
                if (this.rotatedImage == null)
                {
                    this.rotatedImage = this.Image;
                }
                return rotatedImage;
            }
        }

        #endregion

        #region events

        /// <summary>
        /// This event is raised when the state changes
        /// </summary>
        public event EventHandler<SwitchEventArgs> StateChanged;

        /// <summary>
        /// Raises the StateChanged event
        /// </summary>
        /// <param name="sender">Sender</param>
        /// <param name="state">
        /// The new state
        /// </param>
        public virtual void OnStateChanged(object sender, SwitchState state)
        {
            // The event always reports this control as the sender; the sender argument is not
            // used.
            if (StateChanged != null)
            {
                StateChanged(this, new SwitchEventArgs(state));
            }
        }

        #endregion

        #region external properties

        /// <summary>
        /// The delay in ms for the rotation animation
        /// </summary>
        public int AnimationDelay
        {
            get { return this.timerRotate.Interval; }
            set { this.timerRotate.Interval = value; }
        }

        /// <summary>
        /// The current state of the switch
        /// </summary>
        public SwitchState State
        {
            get
            {
                return this.state;
            }
            set
            {
                if (state != value)
                {
                    // In the designer the new state is committed and the angle snapped at once,
                    // without starting the timer.
                    if (this.DesignMode)
                    {
                        state = value;
                        this.SetNewAngle();
                    }
                    else
                    {
                        // StateChanged fires before the animation runs, while State still returns
                        // the old value; stopping and then starting the timer restarts its
                        // interval.
                        this.newState = value;
                        OnStateChanged(this, this.newState);
                        timerRotate.Stop();
                        timerRotate.Start();
                    }
                }
            }
        }

        /// <summary>
        /// The current angle of the rotating image
        /// </summary>
        internal int Angle
        {
            get
            {
                return this.angle;
            }
            set
            {
                if (angle != value)
                {
                    angle = value;
                    this.Invalidate();
                }
            }
        }

        /// <summary>
        /// The start angle of the image in the first state
        /// </summary>
        public int StartAngle
        {
            get
            {
                return this.startAngle;
            }
            set
            {
                if (startAngle != value)
                {
                    startAngle = value;
                    // Re-snaps Angle so it stays at the start or end of the range for the current
                    // state; a change to AngleRange only repaints.
                    this.SetNewAngle();
                    this.Invalidate();
                }
            }
        }

        /// <summary>
        /// The angle range until the image will be rotated completely into the second state
        /// </summary>
        public int AngleRange
        {
            get
            {
                return this.angleRange;
            }
            set
            {
                if (angleRange != value)
                {
                    angleRange = value;
                    this.Invalidate();
                }
            }
        }

        /// <summary>
        /// The rotating image
        /// </summary>
        [DefaultValue(null)]
        [Description("The rotating image")]
        public Image Image
        {
            get
            {
                return this.image;
            }
            set
            {
                if (this.image != value)
                {
                    this.image = value;
                    // Clearing the cache makes RotatedImage pick up the new Image on the next
                    // paint.
                    this.rotatedImage = null;
                    this.Invalidate();
                }
            }
        }

        /// <summary>
        /// The fixed image
        /// </summary>
        [DefaultValue(null)]
        [Description("The fixed image")]
        public Image FixedImage
        {
            get
            {
                return this.fixedImage;
            }
            set
            {
                if (fixedImage != value)
                {
                    fixedImage = value;
                    this.Invalidate();
                }
            }
        }
        #endregion

        #region external functions

        /// <summary>
        /// Toggles the current state
        /// </summary>
        public void ToggleState()
        {
            if (this.State == SwitchState.State1)
            {
                this.State = SwitchState.State2;
            }
            else
            {
                this.State = SwitchState.State1;
            }
        }

        #endregion

        #region overridden functions
        /// <summary>
        /// Toggles the state
        /// </summary>
        /// <param name="e">Arguments</param>
        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            // Any mouse button's release toggles the state and so starts a rotation.
            this.ToggleState();
        }

        /// <summary>
        /// Repaints the button
        /// </summary>
        /// <param name="e">Paint arguments</param>
        protected override void OnPaint(PaintEventArgs e)
        {
            Graphics g = e.Graphics;
            // RotateImage returns a new image, which is disposed after drawing. FixedImage is
            // drawn first so the rotated image lies on top, and both are drawn at the origin at
            // the size of their source images.
            var image = GraphicUtil.RotateImage(this.RotatedImage, this.Angle);
            g.DrawImage(this.FixedImage, 0, 0, this.FixedImage.Width, this.FixedImage.Height);
            g.DrawImage(image, 0, 0, this.RotatedImage.Width, this.RotatedImage.Height);
            image.Dispose();
        }
        #endregion
    }
}

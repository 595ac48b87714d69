using System;
using SYSALIN.Controls.Grid.Slider;

namespace SYSALIN.Controls.Grid.Events
{
    /// <summary>
    /// Arguments of a switch state change
    /// </summary>
    public class SwitchEventArgs : EventArgs
    {
        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="state">The new state</param>
        public SwitchEventArgs(SwitchState state)
        {
            this.State = state;
        }

        /// <summary>
        /// The new state
        /// </summary>
        public SwitchState State { get; }
    }
}

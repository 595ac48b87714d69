namespace SYSALIN.Controls.Grid.Slider
{
    /// <summary>
    /// The two states of a switch
    /// </summary>
    public enum SwitchState
    {
        State1,
        State2
    }
}

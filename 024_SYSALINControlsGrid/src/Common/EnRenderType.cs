namespace SYSALIN.Controls.Common
{
    /// <summary>
    /// The colour set a renderer paints with
    /// </summary>
    public enum EnRenderType
    {
        Default,
        Office2010,
        Office2010Light
    }
}

using DevExpress.XtraCharts.Web;
using Xunit;

public class WebChartControlStylesTests {
    // A chart's styles hold one loading panel and one loading div style, and name the chart's parts with the
    // dxchartsui prefix and the postfix the chart's skin set.
    [Fact]
    public void StylesGiveLoadingStylesAndChartClassNames() {
        var chart = new WebChartControl { CssPostfix = "Aqua" };
        var styles = new WebChartControlStyles(chart);

        Assert.NotNull(styles.LoadingPanel);
        Assert.Same(styles.LoadingPanel, styles.LoadingPanel);
        Assert.NotNull(styles.LoadingDiv);
        Assert.Same(styles.LoadingDiv, styles.LoadingDiv);
        Assert.Equal("dxchartsuiLoadingPanel_Aqua", styles.GetCssClassName("LoadingPanel"));
        styles.CssPostfix = "Glass";
        Assert.Equal("dxchartsuiLoadingDiv_Glass", styles.GetCssClassName("LoadingDiv"));
    }
}

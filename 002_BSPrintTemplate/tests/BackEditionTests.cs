using System.Drawing;
using BSPrintTemplate;
using Xunit;

public class BackEditionTests
{
    [Fact]
    public void HandlerReadsNewValueAndSameValueRaisesNothing()
    {
        var sheet = new BackEdition();
        var seen = Size.Empty;
        int raised = 0;
        sheet.BSChange += () => { raised++; seen = sheet.Size; };
        sheet.Size = new Size(200, 350);
        sheet.Size = new Size(200, 350);
        Assert.Equal(1, raised);
        Assert.Equal(new Size(200, 350), seen);
    }
}

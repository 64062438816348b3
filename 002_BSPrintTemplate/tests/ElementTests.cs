/*
 * Tests when the image and barcode elements raise BSChange. Handlers run before the new value is
 * stored, so they read the old value. Image and BackgroundImageLayout raise on every set, while
 * other settings raise only when the value differs. Null and empty text count as the same value.
 */
using System.Drawing;
using System.Windows.Forms;
using BSPrintTemplate;
using Xunit;
using ZXing;

public class ImageElementTests
{
    [Fact]
    public void HandlerReadsOldValue()
    {
        var img = new bsImg();
        var seen = new Point(-1, -1);
        img.BSChange += () => seen = img.Position;
        img.Position = new Point(10, 20);
        // The handler ran before storing, so it saw the starting Point.Empty.
        Assert.Equal(Point.Empty, seen);
        Assert.Equal(new Point(10, 20), img.Position);
    }

    [Fact]
    public void ImageAndLayoutRaiseOnEverySetOtherSettingsOnlyOnChange()
    {
        var img = new bsImg();
        int raised = 0;
        img.BSChange += () => raised++;
        img.Image = null;
        img.Image = null;
        img.BackgroundImageLayout = ImageLayout.Center;
        img.BackgroundImageLayout = ImageLayout.Center;
        // Two Image sets plus two layout sets give 4, even though each pair repeats a value.
        Assert.Equal(4, raised);
        img.ImgSize = new Size(50, 50);
        // Both values equal what the element already holds, so the count stays at 4.
        img.Radian = 0;
        Assert.Equal(4, raised);
        img.ImgSize = new Size(60, 60);
        Assert.Equal(5, raised);
    }

    [Fact]
    public void NullAndEmptyAreOneColumn()
    {
        var img = new bsImg();
        int raised = 0;
        img.BSChange += () => raised++;
        img.ColumnTxt = null;
        img.ColumnTxt = "";
        Assert.Equal(0, raised);
        img.ColumnTxt = "name";
        Assert.Equal(1, raised);
    }
}

public class BarcodeElementTests
{
    [Fact]
    public void HandlerReadsOldFormat()
    {
        var code = new bsbarcode();
        var seen = BarcodeFormat.All_1D;
        int raised = 0;
        code.BSChange += () => { raised++; seen = code.QRcodeType; };
        code.QRcodeType = BarcodeFormat.QR_CODE;
        code.QRcodeType = BarcodeFormat.QR_CODE;
        Assert.Equal(1, raised);
        // The single raise read CODE_128, the starting format.
        Assert.Equal(BarcodeFormat.CODE_128, seen);
        Assert.Equal(BarcodeFormat.QR_CODE, code.QRcodeType);
    }

    [Fact]
    public void TxtAndColumnTxtTreatNullAsEmpty()
    {
        var code = new bsbarcode();
        int raised = 0;
        code.BSChange += () => raised++;
        code.Txt = "";
        Assert.Equal(1, raised);
        // After "" raised once, null counts as that same empty text and raises nothing.
        code.Txt = null;
        code.ColumnTxt = null;
        code.ColumnTxt = "";
        Assert.Equal(1, raised);
    }
}

using System;
using System.Drawing;
using System.Windows.Forms;
using BSPrintTemplate;
using ZXing;

// Makes a sheet, an image element and a barcode element, handles each one's BSChange and prints
// every change with the value that the handler reads: the sheet raises after storing, the
// elements before, so their handlers read the old value.
static class Program
{
    static void Main()
    {
        var sheet = new BackEdition();
        sheet.BSChange += () => Console.WriteLine($"sheet changed, reads Size {sheet.Size}, Radian {sheet.Radian}");
        sheet.Size = new Size(200, 350);
        sheet.Size = new Size(200, 350); // the value it already has: nothing is printed
        sheet.Radian = 8;

        var image = new bsImg();
        image.BSChange += () => Console.WriteLine($"image changed, ColumnTxt reads '{image.ColumnTxt}', layout {image.BackgroundImageLayout}");
        image.ColumnTxt = "photo";
        image.ColumnTxt = "photo"; // unchanged: nothing is printed
        image.BackgroundImageLayout = ImageLayout.Zoom;

        var barcode = new bsbarcode();
        barcode.BSChange += () => Console.WriteLine($"barcode changed, Txt reads '{barcode.Txt}', QRcodeType {barcode.QRcodeType}");
        barcode.Txt = "978020137962";
        barcode.QRcodeType = BarcodeFormat.QR_CODE;
        Console.WriteLine($"barcode QRcodeType is now {barcode.QRcodeType}");
    }
}

using System;
using System.ComponentModel;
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

    /// <summary>
    /// A designer leaves out a value equal to the declared default and resets to it, so each
    /// shown default has to be the value a new object starts with. Colours compare by ARGB, as
    /// Mono's converter names them.
    /// </summary>
    [Theory]
    [InlineData(typeof(BackEdition))]
    [InlineData(typeof(bsImg))]
    [InlineData(typeof(bsbarcode))]
    public void DeclaredDefaultsAreTheStartingValues(Type type)
    {
        var fresh = Activator.CreateInstance(type);
        foreach (PropertyDescriptor property in TypeDescriptor.GetProperties(fresh))
            if (property.IsBrowsable && property.Attributes[typeof(DefaultValueAttribute)] is DefaultValueAttribute declared)
                Assert.True(Equals(Plain(declared.Value), Plain(property.GetValue(fresh))), property.Name);
    }

    private static object Plain(object value) => value is Color color ? color.ToArgb() : value;
}

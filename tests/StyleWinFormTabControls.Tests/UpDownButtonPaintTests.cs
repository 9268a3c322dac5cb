/*
 * Checks that a handler drawing from the event args paints only their clip rectangle on a bitmap.
 */
using System.Drawing;
using StyleWinForm.TabControls;
using Xunit;

public class UpDownButtonPaintTests
{
    [Fact]
    public void SubscriberPaintsTheButtonsFromTheEventsPaintDetails()
    {
        using (var bitmap = new Bitmap(40, 20))
        using (var graphics = Graphics.FromImage(bitmap))
        {
            UpDownButtonPaintEventHandler paint = (sender, e) => e.Graphics.FillRectangle(Brushes.Red, e.ClipRectangle);
            paint(this, new UpDownButtonPaintEventArgs(graphics, new Rectangle(20, 0, 20, 20)));

            Assert.Equal(Color.Red.ToArgb(), bitmap.GetPixel(30, 10).ToArgb());
            // Pixel (10,10) lies left of the clip's x 20, so it keeps the new bitmap's zero alpha.
            Assert.Equal(0, bitmap.GetPixel(10, 10).A);
        }
    }
}

using System.Drawing;
using System.Windows.Forms;

namespace StyleWinForm.TabControls
{
    /// <summary>
    /// The paint details a subscriber draws the scroll arrow buttons from: the Graphics and the clip rectangle.
    /// </summary>
    public class UpDownButtonPaintEventArgs : PaintEventArgs
    {
        public UpDownButtonPaintEventArgs(Graphics graphics, Rectangle clipRect)
            : base(graphics, clipRect)
        {
        }
    }
}

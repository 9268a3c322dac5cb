/*
 * Defines a delegate type for handlers that take a sender and UpDownButtonPaintEventArgs.
 */
using System.Windows;
using System.Windows.Forms;

namespace StyleWinForm.TabControls
{
    public delegate void UpDownButtonPaintEventHandler(object sender, UpDownButtonPaintEventArgs e);
}

/*
 * Starts the Windows Forms message loop, which runs until FormMain closes.
 */
using System.Windows.Forms;

namespace SmartDeviceProject3
{
    static class Program
    {
        static void Main()
        {
            Application.Run(new FormMain());
        }
    }
}

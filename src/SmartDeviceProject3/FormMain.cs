/*
 * Plays a named sound through the Win32 wrapper when one of the five designer-wired buttons is
 * clicked. Each handler passes its own fixed sound name.
 */
using System;
using System.Windows.Forms;

namespace SmartDeviceProject3
{
    public partial class FormMain : Form
    {
        public FormMain()
        {
            InitializeComponent();
        }

        private void Normal_Click(object sender, EventArgs e)
        {
            // Flag value 0 asks for synchronous playback, so this handler and the UI thread wait
            // until the sound finishes.
            Win32.sndPlaySound("normal", 0);
        }

        private void BtnHighPitch_Click(object sender, EventArgs e)
        {
            Win32.sndPlaySound("high_pitch", 0);
        }

        private void Deep_Click(object sender, EventArgs e)
        {
            Win32.sndPlaySound("deep", 0);
        }

        private void Wet_Click(object sender, EventArgs e)
        {
            Win32.sndPlaySound("wet", 0);
        }

        private void Cheesy_Click(object sender, EventArgs e)
        {
            Win32.sndPlaySound("cheesy", 0);
        }

    }
}

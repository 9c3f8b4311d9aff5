/*
 * Opens and closes the CD drive tray by sending MCI command strings through mciSendString in
 * winmm.dll, and reports the result in the status label. The form buttons and the tray menu items
 * send the same two commands, so the drive can be worked while the form is hidden. The Exit button
 * asks whether to hide the form to a tray icon or end the program. Double-clicking the icon or
 * choosing the open item shows the form again.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace Disc_Ejector_Lite
{
    public partial class Form1 : Form
    {
        // Declare necessary API functions
        [DllImport("winmm.dll", EntryPoint = "mciSendStringA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int mciSendString([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpstrCommand, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpstrReturnString, int uReturnLength, int hwndCallback);
        /// <summary>
        /// InitializeComponent creates the controls and attaches every click handler below, so it
        /// must run before any of them can fire.
        /// </summary>
        public Form1()
        {

            // This call is required by the designer.
            InitializeComponent();
        }

        /// <summary>
        /// mciSendString returns 0 on success; any nonzero error code is shown as "Eject failed".
        /// </summary>
        private void Button1_Click(object sender, EventArgs e)
        {
            string SendStr = "set cdaudio door open";
            // RetStr must be a variable because it is passed by ref; with a length of 0, no reply
            // text is asked for.
            string RetStr = "0";

            // Send the mci string
            if (mciSendString(ref SendStr, ref RetStr, 0, 0) == 0)
                Label2.Text = "Ejected";
            else
                Label2.Text = "Eject failed";
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            string SendStr = "set cdaudio door closed";
            string RetStr = "0";

            // Send the mci string
            if (mciSendString(ref SendStr, ref RetStr, 0, 0) == 0)
                Label2.Text = "Closed";
            else
                Label2.Text = "Close failed";
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            // A YesNo box gives only Yes or No, so the default branch handles No and ends the
            // program.
            switch (MessageBox.Show("Minimize to System Tray?", "Disc Ejector Lite", MessageBoxButtons.YesNo, MessageBoxIcon.Information))
            {
                case DialogResult.Yes:
                    {

                        // Minimize to System Tray
                        this.Hide();
                        // Without the visible tray icon, the hidden form could not be brought
                        // back.
                        NotifyIcon1.Visible = true;
                        break;
                    }

                default:
                    {
                        // Quit Application
                        ProjectData.EndApp();
                        break;
                    }
            }
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            Disc_Ejector_Lite.My.MyProject.Forms.about.Show();
            // The form stays half transparent until something sets Opacity again.
            Opacity = 0.5;
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            this.Hide();
        }

        // Double click to show
        private void NotifyIcon1_MouseDoubleClick(object sender, MouseEventArgs e)
        {
            // The tray icon stays visible after the form is shown.
            this.Show();
        }

        /// <summary>
        /// Sends the same command as Button1_Click and updates the label even while the form is
        /// hidden.
        /// </summary>
        private void EjectToolStripMenuItem_Click(object sender, EventArgs e)
        {
            string SendStr = "set cdaudio door open";
            string RetStr = "0";

            // Send the mci string
            if (mciSendString(ref SendStr, ref RetStr, 0, 0) == 0)
                Label2.Text = "Ejected";
            else
                Label2.Text = "Eject failed";
        }

        private void CloseToolStripMenuItem_Click(object sender, EventArgs e)
        {
            string SendStr = "set cdaudio door closed";
            string RetStr = "0";

            // Send the mci string
            if (mciSendString(ref SendStr, ref RetStr, 0, 0) == 0)
                Label2.Text = "Closed";
            else
                Label2.Text = "Close failed";
        }

        private void AboutToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Disc_Ejector_Lite.My.MyProject.Forms.about.Show();
            Opacity = 0.5;
        }

        private void ExitToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Ends the program at once, without the tray prompt that the Exit button shows.
            ProjectData.EndApp();
        }

        private void ShowToolStripMenuItem_Click(object sender, EventArgs e)
        {
            this.Show();
        }
    }
}

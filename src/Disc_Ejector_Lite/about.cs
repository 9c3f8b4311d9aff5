using System;
using System.Windows.Forms;

namespace Disc_Ejector_Lite
{
    public partial class about : Form
    {
        public about()
        {

            // This call is required by the designer.
            InitializeComponent();
            Label2.Text = "Version " + typeof(about).Assembly.GetName().Version.ToString();
            FormClosed += about_FormClosed;
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            Close();
        }

        // Closing About brings the main window back to full opacity
        private void about_FormClosed(object sender, FormClosedEventArgs e)
        {
            Disc_Ejector_Lite.My.MyProject.Forms.Form1.Opacity = 1;
        }
    }
}

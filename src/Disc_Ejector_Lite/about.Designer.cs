using System;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Disc_Ejector_Lite
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class about : Form
    {

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label1 = new Label();
            Label2 = new Label();
            Button1 = new Button();
            Button1.Click += new EventHandler(Button1_Click);
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new Point(12, 9);
            Label1.Name = "Label1";
            Label1.Size = new Size(91, 13);
            Label1.TabIndex = 0;
            Label1.Text = "Disc Ejector Lite";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new Point(12, 31);
            Label2.Name = "Label2";
            Label2.Size = new Size(42, 13);
            Label2.TabIndex = 1;
            Label2.Text = "Version";
            // 
            // Button1
            // 
            Button1.Location = new Point(197, 46);
            Button1.Name = "Button1";
            Button1.Size = new Size(75, 23);
            Button1.TabIndex = 2;
            Button1.Text = "OK";
            Button1.UseVisualStyleBackColor = true;
            // 
            // about
            // 
            this.AcceptButton = Button1;
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(284, 81);
            this.Controls.Add(Button1);
            this.Controls.Add(Label2);
            this.Controls.Add(Label1);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "about";
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "About Disc Ejector Lite";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        internal virtual Label Label1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Label Label2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Button Button1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}

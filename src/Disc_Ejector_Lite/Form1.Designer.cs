using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Disc_Ejector_Lite
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : Form
    {

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            ComponentResourceManager resources = new ComponentResourceManager(typeof(Form1));
            Button1 = new Button();
            Button1.Click += new EventHandler(Button1_Click);
            Button2 = new Button();
            Button2.Click += new EventHandler(Button2_Click);
            Panel1 = new Panel();
            Label2 = new Label();
            Label1 = new Label();
            Button3 = new Button();
            Button3.Click += new EventHandler(Button3_Click);
            Button4 = new Button();
            Button4.Click += new EventHandler(Button4_Click);
            NotifyIcon1 = new NotifyIcon(components);
            NotifyIcon1.MouseDoubleClick += new MouseEventHandler(NotifyIcon1_MouseDoubleClick);
            ContextMenuStrip1 = new ContextMenuStrip(components);
            EjectToolStripMenuItem = new ToolStripMenuItem();
            EjectToolStripMenuItem.Click += new EventHandler(EjectToolStripMenuItem_Click);
            CloseToolStripMenuItem = new ToolStripMenuItem();
            CloseToolStripMenuItem.Click += new EventHandler(CloseToolStripMenuItem_Click);
            ToolStripSeparator1 = new ToolStripSeparator();
            AboutToolStripMenuItem = new ToolStripMenuItem();
            AboutToolStripMenuItem.Click += new EventHandler(AboutToolStripMenuItem_Click);
            ExitToolStripMenuItem = new ToolStripMenuItem();
            ExitToolStripMenuItem.Click += new EventHandler(ExitToolStripMenuItem_Click);
            ShowToolStripMenuItem = new ToolStripMenuItem();
            ShowToolStripMenuItem.Click += new EventHandler(ShowToolStripMenuItem_Click);
            ToolStripSeparator2 = new ToolStripSeparator();
            Panel1.SuspendLayout();
            ContextMenuStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // Button1
            // 
            Button1.Location = new Point(12, 46);
            Button1.Name = "Button1";
            Button1.Size = new Size(75, 23);
            Button1.TabIndex = 0;
            Button1.Text = "Eject";
            Button1.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            Button2.Location = new Point(93, 46);
            Button2.Name = "Button2";
            Button2.Size = new Size(75, 23);
            Button2.TabIndex = 1;
            Button2.Text = "Close";
            Button2.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            Panel1.BackColor = Color.White;
            Panel1.Controls.Add(Label2);
            Panel1.Controls.Add(Label1);
            Panel1.Location = new Point(0, 0);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(453, 40);
            Panel1.TabIndex = 2;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new Point(58, 9);
            Label2.Name = "Label2";
            Label2.Size = new Size(24, 13);
            Label2.TabIndex = 1;
            Label2.Text = "Idle";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new Point(12, 9);
            Label1.Name = "Label1";
            Label1.Size = new Size(40, 13);
            Label1.TabIndex = 0;
            Label1.Text = "Status:";
            // 
            // Button3
            // 
            Button3.Location = new Point(366, 46);
            Button3.Name = "Button3";
            Button3.Size = new Size(75, 23);
            Button3.TabIndex = 3;
            Button3.Text = "Exit";
            Button3.UseVisualStyleBackColor = true;
            // 
            // Button4
            // 
            Button4.Location = new Point(285, 46);
            Button4.Name = "Button4";
            Button4.Size = new Size(75, 23);
            Button4.TabIndex = 4;
            Button4.Text = "About";
            Button4.UseVisualStyleBackColor = true;
            // 
            // NotifyIcon1
            // 
            NotifyIcon1.ContextMenuStrip = ContextMenuStrip1;
            NotifyIcon1.Icon = (Icon)resources.GetObject("NotifyIcon1.Icon");
            NotifyIcon1.Text = "Disc Ejector Lite";
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { ShowToolStripMenuItem, ToolStripSeparator2, EjectToolStripMenuItem, CloseToolStripMenuItem, ToolStripSeparator1, AboutToolStripMenuItem, ExitToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new Size(197, 148);
            // 
            // EjectToolStripMenuItem
            // 
            EjectToolStripMenuItem.Name = "EjectToolStripMenuItem";
            EjectToolStripMenuItem.Size = new Size(196, 22);
            EjectToolStripMenuItem.Text = "Eject";
            // 
            // CloseToolStripMenuItem
            // 
            CloseToolStripMenuItem.Name = "CloseToolStripMenuItem";
            CloseToolStripMenuItem.Size = new Size(196, 22);
            CloseToolStripMenuItem.Text = "Close";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(193, 6);
            // 
            // AboutToolStripMenuItem
            // 
            AboutToolStripMenuItem.Name = "AboutToolStripMenuItem";
            AboutToolStripMenuItem.Size = new Size(196, 22);
            AboutToolStripMenuItem.Text = "About";
            // 
            // ExitToolStripMenuItem
            // 
            ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
            ExitToolStripMenuItem.Size = new Size(196, 22);
            ExitToolStripMenuItem.Text = "Exit";
            // 
            // ShowToolStripMenuItem
            // 
            ShowToolStripMenuItem.Font = new Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, 0);
            ShowToolStripMenuItem.Name = "ShowToolStripMenuItem";
            ShowToolStripMenuItem.Size = new Size(196, 22);
            ShowToolStripMenuItem.Text = "Open Disc Ejector Lite";
            // 
            // ToolStripSeparator2
            // 
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new Size(193, 6);
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(453, 81);
            this.Controls.Add(Button3);
            this.Controls.Add(Button4);
            this.Controls.Add(Panel1);
            this.Controls.Add(Button2);
            this.Controls.Add(Button1);
            this.Icon = (Icon)resources.GetObject("$this.Icon");
            this.MaximizeBox = false;
            this.Name = "Form1";
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "Disc Ejector Lite";
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ContextMenuStrip1.ResumeLayout(false);
            this.ResumeLayout(false);
        }
        internal virtual Button Button1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Button Button2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Panel Panel1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Button Button3 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Label Label2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Label Label1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual Button Button4 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual NotifyIcon NotifyIcon1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ContextMenuStrip ContextMenuStrip1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripMenuItem EjectToolStripMenuItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripMenuItem CloseToolStripMenuItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripSeparator ToolStripSeparator1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripMenuItem AboutToolStripMenuItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripMenuItem ExitToolStripMenuItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripMenuItem ShowToolStripMenuItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripSeparator ToolStripSeparator2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}

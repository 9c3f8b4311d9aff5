/*
 * Runs the message loop on this thread's default Form1 until it closes.
 */
using System;
using System.Windows.Forms;

namespace Disc_Ejector_Lite
{
    internal static class Program
    {
        [STAThread]
        private static void Main()
        {
            Application.Run(My.MyProject.Forms.Form1);
        }
    }
}

/*
 * Drives the main window through its buttons and tray menu with PerformClick and checks what
 * results: About dims the window, Exit hides it to the tray, and eject or close writes a status to
 * Label2. Every test uses this thread's default Form1 instance.
 */
using System;
using System.Windows.Forms;
using Disc_Ejector_Lite;
using Xunit;

public class Form1Tests
{
    /// <summary>
    /// Shows the default instance so the visibility and opacity checks start from a window that is
    /// on screen.
    /// </summary>
    private static Form1 ShownForm1()
    {
        var form = Disc_Ejector_Lite.My.MyProject.Forms.Form1;
        form.Show();
        return form;
    }

    [Fact]
    public void AboutFromButtonAndTrayDimsMainWindowUntilClosedAndOpensAgain()
    {
        var form = ShownForm1();
        foreach (var open in new Action[] { form.Button4.PerformClick, form.AboutToolStripMenuItem.PerformClick })
        {
            open();
            // Read after each open, because the default instance is replaced whenever the previous
            // one has been disposed.
            var about = Disc_Ejector_Lite.My.MyProject.Forms.about;
            Assert.True(about.Visible);
            Assert.Equal(0.5, form.Opacity);
            about.Button1.PerformClick();
            Assert.False(about.Visible);
            Assert.Equal(1, form.Opacity);
        }
    }

    [Fact]
    public void ExitAnsweredYesHidesToTrayAndOpenShowsAgain()
    {
        var form = ShownForm1();
        // The Exit confirmation is modal and blocks PerformClick, so this Windows Forms timer
        // ticks inside that dialog's message loop and answers Yes by setting its DialogResult.
        using (var answer = new Timer { Interval = 100 })
        {
            answer.Tick += (sender, e) =>
            {
                foreach (Form open in Application.OpenForms)
                    if (open.Modal)
                    {
                        open.DialogResult = DialogResult.Yes;
                        break;
                    }
            };
            answer.Start();
            form.Button3.PerformClick();
        }
        Assert.False(form.Visible);
        Assert.True(form.NotifyIcon1.Visible);
        form.ShowToolStripMenuItem.PerformClick();
        Assert.True(form.Visible);
    }

    [Fact]
    public void EjectAndCloseFromButtonsAndTrayShowTheStatus()
    {
        var form = ShownForm1();
        form.Button1.PerformClick();
        Assert.Equal("Ejected", form.Label2.Text);
        form.Button2.PerformClick();
        Assert.Equal("Closed", form.Label2.Text);
        form.EjectToolStripMenuItem.PerformClick();
        Assert.Equal("Ejected", form.Label2.Text);
        form.CloseToolStripMenuItem.PerformClick();
        Assert.Equal("Closed", form.Label2.Text);

        // With this variable set, each eject and close command is expected to fail and show a
        // status ending in " failed".
        Environment.SetEnvironmentVariable("WINMM_NO_CDAUDIO", "1");
        try
        {
            foreach (var send in new Action[] { form.Button1.PerformClick, form.Button2.PerformClick, form.EjectToolStripMenuItem.PerformClick, form.CloseToolStripMenuItem.PerformClick })
            {
                send();
                Assert.EndsWith(" failed", form.Label2.Text);
            }
        }
        finally
        {
            // Cleared in finally, even when an assertion fails, so later tests get working
            // commands.
            Environment.SetEnvironmentVariable("WINMM_NO_CDAUDIO", null);
        }
    }
}

/*
 * Tests drive the landing game through its own UI. The first test runs the real entry path:
 * MyProject.Application builds the form, and a WinForms timer reads it and then closes it. The
 * others show a ScreenForm directly, click its buttons and pump messages until MotionTimer stops.
 */
using System;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;
using プロジェクト例_着陸_;
using プロジェクト例_着陸_.My;
using プロジェクト例_着陸_.My.Resources;

public class ScreenFormTests
{
    [Fact]
    public void Start_opens_ScreenForm_with_its_title_and_pictures()
    {
        string title = null;
        bool pictures = false;
        // Ticks run inside the message loop that Run starts. Closing the main form lets Run
        // return, because shutdown follows the main form.
        var closer = new Timer { Interval = 100 };
        closer.Tick += (s, e) =>
        {
            // Stopping first keeps this handler to a single run.
            closer.Stop();
            var main = Application.OpenForms.OfType<ScreenForm>().Single();
            title = main.Text;
            pictures = main.BackgroundImage != null && main.ShipPicBox.Image != null;
            main.Close();
        };
        closer.Start();
        MyProject.Application.Run(new string[0]);
        Assert.Equal("着陸", title);
        Assert.True(pictures);
    }

    [Fact]
    public void Free_fall_ends_in_failure_and_スタート_starts_a_new_descent()
    {
        using (var form = new ScreenForm())
        {
            form.Show();
            form.StartButton.PerformClick();
            Assert.Equal(0, form.ShipPicBox.Top);
            WaitForTouchdown(form);
            Assert.Equal("失敗", form.StatusLabel.Text);
            Assert.Equal(Colour(Resources.爆発), Colour(form.ShipPicBox.Image));
            Assert.Equal(form.ClientSize.Height, form.ShipPicBox.Bottom);

            form.StartButton.PerformClick();
            Assert.Equal("スコア", form.StatusLabel.Text);
            Assert.Equal(Colour(Resources.着陸船), Colour(form.ShipPicBox.Image));
            Assert.Equal(0, form.ShipPicBox.Top);
            Assert.True(form.MotionTimer.Enabled);
        }
    }

    [Fact]
    public void Firing_the_engine_lands_the_ship_slowly_and_shows_the_score()
    {
        using (var form = new ScreenForm())
        {
            form.Show();
            int ticks = 0, lastTop = 0;
            bool engineOn = false;
            // Like a player watching the ship: fire while it moves a pixel or more a tick.
            form.MotionTimer.Tick += (s, e) =>
            {
                ticks++;
                // The engine fires when the ship dropped one pixel or more since the last tick.
                // For example, Top going from 40 to 41 fires it, and 41 staying 41 releases it.
                bool fire = form.ShipPicBox.Top - lastTop >= 1;
                lastTop = form.ShipPicBox.Top;
                // Presses happen only when the state changes, so every mouse down is matched by
                // one up.
                if (fire != engineOn)
                    Press(form.EngineButton, fire ? "OnMouseDown" : "OnMouseUp");
                engineOn = fire;
            };
            form.StartButton.PerformClick();
            WaitForTouchdown(form);
            Assert.Equal(ticks.ToString(), form.StatusLabel.Text);
            Assert.Equal(Colour(Resources.着陸船), Colour(form.ShipPicBox.Image));
        }
    }

    static void WaitForTouchdown(ScreenForm form)
    {
        var clock = Stopwatch.StartNew();
        // DoEvents lets MotionTimer ticks run on this thread. The 60 s limit ends a descent that
        // never lands, and the assert below then fails.
        while (form.MotionTimer.Enabled && clock.Elapsed < TimeSpan.FromSeconds(60))
            Application.DoEvents();
        Assert.False(form.MotionTimer.Enabled);
    }

    static void Press(Button button, string handler)
    {
        // OnMouseDown and OnMouseUp are protected, so reflection calls them to simulate holding
        // the button.
        typeof(Control).GetMethod(handler, BindingFlags.Instance | BindingFlags.NonPublic)
            .Invoke(button, new object[] { new MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0) });
    }

    static Color Colour(Image image)
    {
        // Images are compared by their top-left pixel, not by reference.
        return ((Bitmap)image).GetPixel(0, 0);
    }
}

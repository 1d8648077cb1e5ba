/*
 * Drives the marquee control without a form by calling its private timer handlers through
 * reflection and reading its private fields, so each test checks scroll, wrap, blink and grid
 * state after a known number of ticks. Field and Tick are the only link to those members, so a
 * renamed private member makes them throw instead of failing an assertion.
 */
using System;
using System.Drawing;
using System.Reflection;
using VELDATIX.VELDATIXControls;
using Xunit;

public class MarqueeTests
{
    /// <summary>
    /// Reads the named private instance field; GetField returns null for an unknown name, so the
    /// GetValue call that follows then throws.
    /// </summary>
    static object Field(object o, string name) =>
        o.GetType().GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(o);

    /// <summary>
    /// Calls the named private handler the way a timer would, with a null sender and empty event
    /// arguments.
    /// </summary>
    static void Tick(AwesomeMarqueeControl m, string handler) =>
        m.GetType().GetMethod(handler, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(m, new object[] { null, EventArgs.Empty });

    [Fact]
    public void Left_and_right_rotate_one_character_per_tick()
    {
        var m = new AwesomeMarqueeControl { Text = "AB" };
        Tick(m, "OnTimer_Tick");
        // One left tick on "AB" is expected to move the leading A to the end, giving "B  A".
        Assert.Equal("B  A", Field(m, "m_scrollText"));
        m.MarqueeStyle = ScrollStyles.Right;
        Tick(m, "OnTimer_Tick");
        Tick(m, "OnTimer_Tick");
        // After the switch to Right, two ticks are expected to leave "  AB".
        Assert.Equal("  AB", Field(m, "m_scrollText"));
        m.Speed = 0;   // the slowest speed, not a division by zero
        // The slowest speed is expected to map to a 10000 ms timer interval.
        Assert.Equal(10000, ((System.Windows.Forms.Timer)Field(m, "m_timer")).Interval);
    }

    [Fact]
    public void Up_wraps_to_the_bottom_and_down_wraps_above_the_top()
    {
        var m = new AwesomeMarqueeControl { Height = 40, MarqueeStyle = ScrollStyles.Up };
        for (int i = 0; i < 7; i++) Tick(m, "OnTimer_Tick");   // 0 → -30, then wraps
        // After seven up ticks on a 40-pixel control, the offset is expected at 35.
        Assert.Equal(35, Field(m, "m_dynamicHeight"));
        m.MarqueeStyle = ScrollStyles.Down;
        Tick(m, "OnTimer_Tick");
        // The first down tick is expected to give the control height, 40, and the next one -25.
        Assert.Equal(40, Field(m, "m_dynamicHeight"));
        Tick(m, "OnTimer_Tick");
        Assert.Equal(-25, Field(m, "m_dynamicHeight"));
    }

    [Fact]
    public void Blink_alternates_reduced_and_full_opacity_and_bad_opacity_means_100()
    {
        var m = new AwesomeMarqueeControl { StartColor = Color.Red, TextOpasity = 30 };
        Tick(m, "OnTimer_TickBlink");
        // With opacity 30 on red, blink ticks are expected to alternate alpha 73 and full 255.
        Assert.Equal(73, ((Color)Field(m, "m_startCurrentColor")).A);
        Tick(m, "OnTimer_TickBlink");
        Assert.Equal(255, ((Color)Field(m, "m_startCurrentColor")).A);
        m.BlinkSpeed = 0;
        Assert.Equal(10000, ((System.Windows.Forms.Timer)Field(m, "m_timerBlink")).Interval);
        m.TextOpasity = 150;
        // An out-of-range opacity of 150 is read back as 100.
        Assert.Equal(100f, m.TextOpasity);
        m.TextOpasity = 0;
        Assert.Equal(0, ((Color)Field(m, "m_startCurrentColor")).A);
    }

    [Fact]
    public void Grid_is_drawn_in_its_colour_and_width_is_kept_within_0_to_10()
    {
        var m = new AwesomeMarqueeControl { Size = new Size(40, 20), BackColor = Color.White, DrawGrid = true, GridColor = Color.Red, GridIntensity = 10, GridWidth = 11 };
        // A width of 11 is expected to be cut to 10.
        Assert.Equal(10, m.GridWidth);
        m.GridWidth = 1;
        using (var bmp = new Bitmap(40, 20))
        {
            m.DrawToBitmap(bmp, new Rectangle(0, 0, 40, 20));
            // With width 1, a pixel at x=10 is expected in the grid colour and one at x=5 is not.
            Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(10, 5).ToArgb());
            Assert.NotEqual(Color.Red.ToArgb(), bmp.GetPixel(5, 5).ToArgb());
        }
    }
}

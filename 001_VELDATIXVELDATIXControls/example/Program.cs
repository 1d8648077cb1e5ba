// Example: four marquees, one per scroll direction, with blink, gradient and grid.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using VELDATIX.VELDATIXControls;

static class Program
{
    [STAThread]
    static void Main()
    {
        // Each marquee is 60 pixels high and y advances by 66, so the controls stack with a
        // 6-pixel gap.
        var form = new Form { Text = "AwesomeMarqueeControl", ClientSize = new Size(420, 280) };
        int y = 10;
        // One marquee is created for each ScrollStyles value, and its text carries that value's
        // name.
        foreach (ScrollStyles style in Enum.GetValues(typeof(ScrollStyles)))
        {
            // Only the Down marquee draws a grid.
            var m = new AwesomeMarqueeControl
            {
                Text = "Welcome " + style, Font = new Font(FontFamily.GenericSansSerif, 16), Bounds = new Rectangle(10, y, 400, 60),
                BackColor = Color.Black, StartColor = Color.Yellow, EndColor = Color.Red, GradientMode = LinearGradientMode.Horizontal,
                MarqueeStyle = style, Speed = 20, DrawGrid = style == ScrollStyles.Down, GridColor = Color.DimGray, Antialias = true,
            };
            // The Right marquee also blinks at reduced opacity.
            if (style == ScrollStyles.Right) { m.TextOpasity = 30; m.BlinkType = Blink.Always; }
            form.Controls.Add(m);
            y += 66;
        }
        // Run blocks until the form is closed.
        Application.Run(form);
    }
}

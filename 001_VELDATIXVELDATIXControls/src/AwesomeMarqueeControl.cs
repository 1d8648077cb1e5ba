/*
 * A Windows Forms control that paints its Text with a linear gradient brush and animates it with
 * two timers. The move timer rotates a cached copy of the text one character per tick for Left and
 * Right, or shifts a vertical offset for Up and Down, then invalidates so OnPaint redraws. The
 * blink timer swaps the painted colors between opacity-derived alpha and full alpha. OnPaint
 * rebuilds the cached string when it is null, centers it, fills it with the gradient and then
 * draws an optional grid on top. Changing Text or MarqueeStyle clears the cache, so the next paint
 * or tick starts again from the unrotated text.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace VELDATIX.VELDATIXControls {
	public enum ScrollStyles { Left=0, Right, Up, Down}
	public enum Blink { Always=0, None }
	public enum GradientRectangleArea { ClientArea = 0, TextArea}

	public class AwesomeMarqueeControl : System.Windows.Forms.Control {
				
		/// <summary>
		/// m_dynamicHeight is the y offset for Up and Down. _step is both the pixels moved per
		/// vertical tick and the extra width added to the measured text. _bottom is the lowest
		/// offset Up reaches before wrapping, and the offset Down restarts from.
		/// </summary>
		private int m_dynamicHeight = 0, _step=5, _bottom=-30, _gridWidth=1, _gridIntensity=5;

		/// <summary>
		/// Holds the rotated text; null means it must be rebuilt from Text plus two spaces.
		/// </summary>
		private string m_scrollText = null;
		
		private int m_speed = 100;
		private int m_speedBlink = 10;
		private float m_opasity=100;
		private bool _antialias=false;
		private bool _drawGrid=false;
		private bool _isblinking = false;

		private	System.Windows.Forms.Timer m_timer = null;
		private System.Windows.Forms.Timer m_timerBlink = null;
		private Color m_startColor = Color.Black, m_endColor = Color.Black;
		/// <summary>
		/// The painted colors are kept apart from StartColor and EndColor, so blinking can change
		/// alpha without losing the chosen base colors.
		/// </summary>
		private Color m_startCurrentColor = Color.Black, m_endCurrentColor = Color.Black,m_gridColor=Color.Black;
		private ScrollStyles m_marqueeStyle = ScrollStyles.Left;
		private Blink m_blink = Blink.None;
		private LinearGradientMode m_gradientMode = LinearGradientMode.Vertical;
		private GradientRectangleArea _area = GradientRectangleArea.TextArea;

		private System.ComponentModel.Container components = null;

		public AwesomeMarqueeControl() {
			
			// This call is required by the Windows.Forms Designer.
			InitializeComponent();

			// The move timer runs from construction. The blink timer stays off until BlinkType is
			// set to Always.
			InitTimer();
			InitTimerBlink();
			InitStyles();
		}		
		
		private void InitTimer() {
			
			m_timer = new System.Windows.Forms.Timer();
			// Interval is 10000/speed milliseconds, so speed 100 gives 100 ms per tick; the Speed
			// setter keeps the speed at 1 or more.
			m_timer.Interval = 10000/m_speed;
			m_timer.Enabled = true;
			m_timer.Tick += new EventHandler(OnTimer_Tick);						
		} 

		private void InitTimerBlink() {
			m_timerBlink = new System.Windows.Forms.Timer();
			// With the default blink speed of 10, this gives 1000 ms per blink phase.
			m_timerBlink.Interval=10000/m_speedBlink;
			m_timerBlink.Enabled=false;
			m_timerBlink.Tick += new EventHandler(OnTimer_TickBlink);
		}

		private void InitColor() {

			// Alpha is 255-(101-opacity)*2.55, so opacity 100 gives 252 and 0 gives about -2;
			// values below 0 are raised to 0, since FromArgb throws for them.
			m_startCurrentColor = Color.FromArgb(Math.Max(0, (int)(255-(101-TextOpasity)*2.55f)), m_startColor);
			m_endCurrentColor = Color.FromArgb(Math.Max(0, (int)(255-(101-TextOpasity)*2.55f)), m_endColor); 
		}

		private void InitStyles() {

			// Double buffering, together with painting only in WM_PAINT, keeps the frequent
			// Invalidate calls from the timers from flickering.
			this.SetStyle(ControlStyles.DoubleBuffer, true);
			this.SetStyle(ControlStyles.ResizeRedraw, true);
			this.SetStyle(ControlStyles.UserPaint, true);
			this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);
		}

		private Rectangle CreateRect(Graphics g, string str, Font font) {
			
			int width, height, x, y;

			// Width is the measured text width plus _step, and the box is centered. For example, a
			// 200-pixel control with text measuring 95 gives width 100 and x 50. Text wider than
			// the control gets a negative x.
			width = (int)g.MeasureString(str ,font ).Width+_step;
			height = (int)g.MeasureString(str ,font ).Height;
			x = (Width/2) - (width/2);
			y = (Height/2) - (height/2);

			return new Rectangle(x, y, width, height);
		}

		private void DrawingGrid(Graphics gr){

			// Intensity is the spacing between grid lines in pixels. A value of 0 would leave i
			// unchanged in the loops, so it is excluded here. For example, spacing 5 on a 20x10
			// control draws vertical lines at 0, 5, 10 and 15 and horizontal lines at 0 and 5.
			if(DrawGrid && _gridIntensity>0)
			{
					using (Pen gridPen = new Pen(m_gridColor , _gridWidth ) )
					{

						for ( int i=0; i<Width;  i+=_gridIntensity ) 
						{
							gr.DrawLine(gridPen , i , 0 , i , Height );
						}
				
						for ( int i=0; i<Height;  i+=_gridIntensity ) 
						{
							gr.DrawLine(gridPen , 0 , i , Width , i );
						}
					}
			}

		}
		
		protected override void Dispose( bool disposing ) {
			if( disposing ) {
				if(components != null)
					components.Dispose();
			}
			base.Dispose( disposing );
		}

		private void InitializeComponent() {
			components = new System.ComponentModel.Container();
		}

		//Properties region
		#region Properties

		[Category("Advanced"),
		Description("Defines if to use antialiasing")] 
		public bool Antialias {
			get {
				return _antialias;
			}
			set {
				_antialias=value;
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Defines how to build gradient rectangle")] 
		public GradientRectangleArea GradientRectangleArea {
			get {
				return _area;
			}
			set {
				_area=value;
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Defines speed of moving text")]
		public int Speed {
			get {
				return m_speed;
			}
			set {
				// Values below 1 become 1, the slowest speed, since the interval divides by it.
				if(value<1)
					m_speed=1;
				else
					m_speed = value;
				// Speed 100 gives 100 ms per tick, and speed 1 gives 10000 ms.
				m_timer.Interval = 10000/m_speed;
			}
		}

		[Category("Advanced"),
		Description("Defines speed of blinking text")]
		public int BlinkSpeed {
			get {
				return m_speedBlink;
			}
			set {
				// The same floor of 1 as Speed.
				if(value<1)
					m_speedBlink=1;
				else
					m_speedBlink=value;
				m_timerBlink.Interval=10000/m_speedBlink;
			}
		}	

		[Category("Advanced"),
		Description("Defines gradient mode of filling text")]
		public LinearGradientMode GradientMode {
			get {
				return m_gradientMode;
			}
			set {
				m_gradientMode = value;
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Defines start color of text gradient")]
		public Color StartColor {
			get {
				return m_startColor;
			}
			set {
				m_startColor = value;
				InitColor();
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Defines end color of text gradient")]
		public Color EndColor {
			get {
				return m_endColor;
			}
			set {
				m_endColor = value;
				InitColor();
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Defines style of moving text")]
		public ScrollStyles MarqueeStyle {
			get {
				return m_marqueeStyle;
			}
			set {
				m_marqueeStyle = value;
				// Clearing the cache restores the unrotated text; m_dynamicHeight is left as it
				// was.
				m_scrollText = null;
			}
		}

		[Category("Advanced"),
		Description("Blink text")]
		public Blink BlinkType {
			get {
				return m_blink;
			}
			set {
				m_blink=value;
				if(m_blink==Blink.Always) m_timerBlink.Enabled=true;
				// None stops blinking and paints fully opaque colors, ignoring TextOpasity until a
				// color or opacity setter calls InitColor again.
				if(m_blink==Blink.None)  
				{  
					m_timerBlink.Enabled=false;
					m_startCurrentColor = Color.FromArgb(255, m_startColor);
					m_endCurrentColor = Color.FromArgb(255, m_endColor);
				}
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Text opasity")]
		public float TextOpasity {
			get {
				return m_opasity;
			}
			set {
				// Out-of-range values reset to 100 instead of clamping, so both 150 and -5 become
				// 100.
				if(value>=0 && value<=100) 
					m_opasity=value;
				else m_opasity=100;
				InitColor();
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Grid width")]
		public int GridWidth {
			get {
				return _gridWidth;
			}
			set {
				// Clamps the pen width into 0 through 10.
				if(value<0)				
					_gridWidth=0;
				
				if(value>=0 && value<=10 )
					_gridWidth=value;

				if(value>10)				
					_gridWidth=10;

				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Grid intensity")]
		public int GridIntensity {
			get {
				return _gridIntensity;
			}
			set {
				if(value<0)
					_gridIntensity=0;
				else 
					_gridIntensity=value;

				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Grid color")]
		public Color GridColor {
			get {
				return m_gridColor;
			}
			set {
				m_gridColor=value;
				this.Invalidate();
			}
		}

		[Category("Advanced"),
		Description("Draw grid ")]
		public bool DrawGrid {
			get {
				return _drawGrid;
			}
			set {
				_drawGrid=value;
				this.Invalidate();
			}
		}

		#endregion

		//Methods region
		#region Methods 

		public void StartStop() {
			// Toggling only pauses or resumes the animation; the rotated text and offset keep
			// their state.
			m_timer.Enabled = !m_timer.Enabled;
		}

		public void StartStopBlink() {
			m_timerBlink.Enabled=!m_timerBlink.Enabled;
		}

		#endregion

		//Events region
		#region Events 

		protected override void OnTextChanged(EventArgs e) {
			m_scrollText = null;
			base.OnTextChanged(e);
		}
		
		protected override void OnPaint(PaintEventArgs pe) {
			
			Rectangle rect;
			Rectangle gradientRect;
			
			if(m_scrollText == null) {
				// The two trailing spaces separate the end of the text from its start as the
				// string rotates.
				m_scrollText = this.Text + "  ";
			}
			rect = CreateRect(pe.Graphics, m_scrollText, this.Font);
			
			//Create gradient rectangle
			gradientRect=ClientRectangle;
			// ClientArea stretches the gradient over the whole control. TextArea fits it to the
			// centered text box, so the full color range falls across the text.
			if(_area==GradientRectangleArea.TextArea)
				gradientRect=rect;

			using (Brush drawingBrush = new  LinearGradientBrush( gradientRect, m_startCurrentColor, m_endCurrentColor, m_gradientMode ))
			{
				//Antialias
				if(_antialias)
					pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias;
				else 
					pe.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault;


				// Up and Down draw from x 0 at the moving offset. Left and Right draw in the
				// centered box and animate by rotating the characters.
				if(MarqueeStyle==ScrollStyles.Up || MarqueeStyle==ScrollStyles.Down) //Not draw as center
					pe.Graphics.DrawString(m_scrollText, this.Font , drawingBrush, 0,m_dynamicHeight);
				else
				{
					pe.Graphics.DrawString(m_scrollText , this.Font , drawingBrush , rect);

				}
			}

			// The grid is drawn after the text, so it lies over it.
			DrawingGrid(pe.Graphics);
			
			base.OnPaint (pe);
		}
		
		private void OnTimer_Tick(object sender, EventArgs e) {
			
			if(m_scrollText == null)
				m_scrollText = this.Text + "  ";

			// The string always has at least the two appended spaces, so both Substring calls have
			// a character to move.
			switch(this.MarqueeStyle) {
				case ScrollStyles.Left:
					// Left moves the first character to the end, so "ab  " becomes "b  a".
					m_scrollText = m_scrollText.Substring(1, m_scrollText.Length - 1 ) + m_scrollText.Substring(0 , 1);
					break;
				case ScrollStyles.Right:
					// Right moves the last character to the front, so "ab  " becomes " ab ".
					m_scrollText = m_scrollText.Substring(m_scrollText.Length - 1 , 1) + m_scrollText.Substring(0 , m_scrollText.Length - 1);
					break;
				case ScrollStyles.Up:
					// Up subtracts 5 each tick. Once the offset is at or below -30, it jumps to
					// Height before subtracting, so with Height 50 an offset of -30 becomes 45.
					if(m_dynamicHeight<=_bottom) m_dynamicHeight=Height;
					m_dynamicHeight-=_step;
					break;
				case ScrollStyles.Down:
					// Down adds 5 each tick. Once the offset reaches Height, it restarts from -30,
					// so the next value is -25.
					if(m_dynamicHeight>=Height) m_dynamicHeight=_bottom;
					m_dynamicHeight+=_step;
					break;
			}
			
			this.Invalidate();
		}

		private void OnTimer_TickBlink(object sender, System.EventArgs e) {
			// The phases alternate between opacity-derived alpha and alpha 255. At opacity 100
			// that is 252 against 255, so the blink is only visible at lower opacities.
			_isblinking = !_isblinking;

			if(_isblinking)
			{
				InitColor();
			}
			else 
			{
				m_startCurrentColor = Color.FromArgb(255, m_startColor);
				m_endCurrentColor = Color.FromArgb(255, m_endColor);
			}
			Invalidate();
		}

		#endregion

	}
}

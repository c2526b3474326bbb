using System.Drawing;
using System.Windows.Forms;

namespace Diary
{
	/// <summary>
	/// A button that shows CenterColor as a filled swatch in its middle.
	/// </summary>
	public class ColorButton : Button
	{
		private Color centerColor;

		public Color CenterColor
		{
			get { return centerColor; }
			set
			{
				centerColor = value;
				Invalidate();
			}
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			Rectangle swatch = new Rectangle(6, 5, Width - 13, Height - 11);
			e.Graphics.FillRectangle(new SolidBrush(centerColor), swatch);
			e.Graphics.DrawRectangle(Pens.Black, swatch);
		}
	}
}

using System;
using System.Drawing;
using System.Windows.Forms;

namespace Diary
{
	/// <summary>
	/// Small modal palette that opens at a screen point, under the colour button that opened it.
	/// Clicking a cell sets Color and closes with OK. Esc or Cancel closes with Cancel and leaves
	/// Color unchanged.
	/// </summary>
	public class ColorPaletteDialog : Form
	{
		private Color color;
		private Button cancelButton = new Button();
		private static Color[] colors = {
			Color.Black, Color.DimGray, Color.Gray, Color.Silver, Color.LightGray, Color.White, Color.Maroon, Color.Brown,
			Color.DarkRed, Color.Red, Color.OrangeRed, Color.DarkOrange, Color.Orange, Color.Gold, Color.Yellow, Color.Khaki,
			Color.DarkGreen, Color.Green, Color.ForestGreen, Color.LimeGreen, Color.Lime, Color.YellowGreen, Color.Olive, Color.Teal,
			Color.Navy, Color.DarkBlue, Color.Blue, Color.RoyalBlue, Color.DodgerBlue, Color.DeepSkyBlue, Color.Cyan, Color.Turquoise,
			Color.Indigo, Color.Purple, Color.DarkViolet, Color.Magenta, Color.Violet, Color.HotPink, Color.Pink, Color.SaddleBrown };

		public ColorPaletteDialog(int x, int y)
		{
			Text = "Colors";
			StartPosition = FormStartPosition.Manual;
			Location = new Point(x, y);
			ClientSize = new Size(164, 134);
			MinimizeBox = false;
			MaximizeBox = false;
			FormBorderStyle = FormBorderStyle.FixedToolWindow;
			ShowInTaskbar = false;
			TopMost = true;

			// Eight columns of five rows, 20 px apart.
			for (int i=0; i<colors.Length; i++)
			{
				Button cell = new Button();
				cell.Location = new Point(4 + (i%8)*20, 4 + (i/8)*20);
				cell.Size = new Size(18, 18);
				cell.FlatStyle = FlatStyle.Flat;
				cell.BackColor = colors[i];
				cell.Click += new EventHandler(cell_Click);
				Controls.Add(cell);
			}

			cancelButton.Size = new Size(156, 24);
			cancelButton.Text = "Cancel";
			cancelButton.Location = new Point(4, 106);
			cancelButton.FlatStyle = FlatStyle.Popup;
			cancelButton.DialogResult = DialogResult.Cancel;
			CancelButton = cancelButton;
			Controls.Add(cancelButton);
		}

		public Color Color
		{
			get { return color; }
		}

		private void cell_Click(Object sender, EventArgs e)
		{
			color = ((Button) sender).BackColor;
			DialogResult = DialogResult.OK;
		}
	}
}

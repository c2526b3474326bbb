/*
 * Modal settings dialog for the ten insert text snippets and the font, style and colour used to
 * insert them. The constructor copies the caller's values into public fields, builds two group
 * boxes, fills the font and size lists and derives the initial Font. Each font, size or style
 * change rebuilds the Font from the current selections and invalidates the form, whose Paint
 * handler draws a centred sample onto the preview panel. On OK the text boxes are copied back into
 * the array, and the caller then reads the public fields.
 */
using System;
using System.Resources;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Text;

namespace Diary
{
	public class InsertOptionsDialog : Form
	{
		private Timer timer = new Timer();
		private ColorButton colorButton = new ColorButton();
		private Button okButton = new Button();
		private Button cancelButton = new Button();
		private GroupBox groupBox1 = new GroupBox();
		private GroupBox groupBox2 = new GroupBox();
		/// <summary>
		/// These public fields hold the dialog's result; they start as the constructor arguments
		/// and change as the user edits font, style or colour.
		/// </summary>
		public string insertFontName;
		public int insertFontSize;
		public Font font;
		private FontStyle fontStyle;
		public bool bold;
		public bool italic;
		public bool underline;
		public Color textColor;
		public Color bgColor;
		public string par1;
		public string par2;
		public string par3;
		public bool autoSave;
		public int saveInterval;
		public bool encrypted;
		public string password;
		private TextBox[] textBox = new TextBox[10];
		private Label[] nuLabel = new Label[10];
		private ComboBox fontDropDown = new ComboBox();
		private ComboBox fontSizeDropDown = new ComboBox();
		private CheckBox checkBox1 = new CheckBox();
		private CheckBox checkBox2 = new CheckBox();
		private CheckBox checkBox3 = new CheckBox();
		private Label label1 = new Label();
		private Label label3 = new Label();
		private Label label4 = new Label();
		private Label label5 = new Label();
		private Panel fontPanel = new Panel();
		/// <summary>
		/// The constructor replaces this with the caller's own array, so the text written on OK
		/// lands directly in the caller's array.
		/// </summary>
		public string[] insertText = new string[10];

		/// <summary>
		/// insertText must hold at least ten entries, since the layout loop reads indexes 0 to 9.
		/// </summary>
		public InsertOptionsDialog(string[] insertText, bool bold, bool italic, bool underline, string insertFontName, int insertFontSize, Color textColor, Color bgColor)
		{
			this.insertText = insertText;
			this.insertFontName = insertFontName;
			this.insertFontSize = insertFontSize;
			this.textColor = textColor;
			this.bgColor = bgColor;
			this.bold = bold;
			this.italic = italic;
			this.underline = underline;

			timer.Interval = 1000;
			timer.Tick += new EventHandler(Ticker);
			timer.Start();

			Text = "Insert Settings";
			Size = new Size(610,398);
			MinimizeBox = false;
			MaximizeBox = false;
			FormBorderStyle = FormBorderStyle.FixedDialog;
			ShowInTaskbar = false;
			CenterToScreen();
			Paint += new PaintEventHandler(OnPaint);

			groupBox1.Location = new Point(10,10);
			groupBox1.Size = new Size(580,135);
			groupBox1.Text = "Insert Text Font";
			Controls.Add(groupBox1);

			groupBox2.Location = new Point(10,155);
			groupBox2.Size = new Size(580,160);
			groupBox2.Text = "Insert Text";
			Controls.Add(groupBox2);

			checkBox1.Location = new Point(485,85); checkBox2.Location = new Point(510,85); checkBox3.Location = new Point(535,85);
			checkBox1.Size = checkBox2.Size = checkBox3.Size = new Size(24,22);
			checkBox1.Appearance = checkBox2.Appearance = checkBox3.Appearance = Appearance.Button;
			checkBox1.TextAlign = checkBox2.TextAlign = ContentAlignment.MiddleCenter;
			ResourceManager rm = new ResourceManager("res", this.GetType().Assembly);
			checkBox1.Image = (Image)rm.GetObject("bold");
			checkBox2.Image = (Image)rm.GetObject("italic");
			checkBox3.Image = (Image)rm.GetObject("underline");
			ToolTip toolTip = new ToolTip();
			toolTip.SetToolTip (checkBox1, "Bold");
			toolTip.SetToolTip (checkBox2, "Italic");
			toolTip.SetToolTip (checkBox3, "Underline");
			checkBox1.Click += new EventHandler(FontProperties_Clicked);
			checkBox2.Click += new EventHandler(FontProperties_Clicked);
			checkBox3.Click += new EventHandler(FontProperties_Clicked);
			groupBox1.Controls.Add(checkBox1);
			groupBox1.Controls.Add(checkBox2);
			groupBox1.Controls.Add(checkBox3);

			// Lays out ten numbered text boxes in two columns of five: entries 0 to 4 at x=20 and
			// entries 5 to 9 at x=300, with y restarting at 30 for the second column and advancing
			// 22 pixels per row. For example, i=6 gives x=300 and y=52.
			int x=0, y=30;
			for (int i=0;i<10;i++)
			{
				if (i<5)
					x=20;
				else
					x=300;
				if (i==5)
					y=30;

				nuLabel[i] = new Label();
				// Only the label "10" has two digits, and it is moved 4 pixels left.
				nuLabel[i].Location = new Point((i==9)?x-4:x,y+3);
				nuLabel[i].AutoSize = true;
				nuLabel[i].Text = "" + (i+1);
				groupBox2.Controls.Add(nuLabel[i]);

				textBox[i] = new TextBox();
				textBox[i].Location = new Point(x+20,y);
				textBox[i].Width = 240;
				textBox[i].Text = insertText[i];
				groupBox2.Controls.Add (textBox[i]);
				y+=22;
			}

			label1.Location = new Point(340,68); label1.Text = "Insert Text Color"; groupBox1.Controls.Add(label1);
			label1.AutoSize = label3.AutoSize = label4.AutoSize = label5.AutoSize = true;
			Controls.Add (label3); Controls.Add (label4); Controls.Add (label5);
			
			fontPanel.Size = new Size (300,80);
			fontPanel.Text = "Insert Font";
			fontPanel.Location = new Point(20,30);
			fontPanel.BorderStyle = BorderStyle.Fixed3D;
			groupBox1.Controls.Add (fontPanel);
			fontPanel.TabStop = false;

			colorButton.Size = new Size(100,22);
			colorButton.Location = new Point(340,85);
			colorButton.FlatStyle = FlatStyle.Popup;
			colorButton.Click +=new EventHandler(colorButton_Click);
			groupBox1.Controls.Add (colorButton);

			fontDropDown.Width = 170;
			fontDropDown.Location = new Point (340,35);
			fontDropDown.SelectedIndexChanged += new EventHandler(fontDropDown_SelectionChanged);
			groupBox1.Controls.Add (fontDropDown);
			fontSizeDropDown.Width = 40;
			fontSizeDropDown.Location = new Point(520,35);
			fontSizeDropDown.SelectedIndexChanged += new EventHandler(fontSizeDropDown_SelectionChanged);
			groupBox1.Controls.Add (fontSizeDropDown);

			cancelButton.Size = new Size(100,32);
			cancelButton.Text = "Cancel";
			cancelButton.Image = (Image)rm.GetObject("cancel");
			cancelButton.ImageAlign = ContentAlignment.MiddleLeft;
			cancelButton.Location = new Point(340,330);
			cancelButton.FlatStyle = FlatStyle.Popup;
			cancelButton.DialogResult = DialogResult.Cancel;
			CancelButton = cancelButton;
			Controls.Add(cancelButton);

			okButton.Size = new Size(100,32);
			okButton.Text = "OK";
			okButton.Image = (Image)rm.GetObject("ok");
			okButton.ImageAlign = ContentAlignment.MiddleLeft;
			okButton.Location = new Point(480,330);
			okButton.FlatStyle = FlatStyle.Popup;			
			okButton.Click +=new EventHandler(okButton_Click);
			okButton.DialogResult = DialogResult.OK;
			AcceptButton = okButton;
			Controls.Add(okButton);

			// Setting SelectedIndex in FillFontDropDown fires the selection handlers, which may
			// already build a font. This runs before fontStyle is computed below, so such a font
			// has the regular style until the constructor replaces it.
			FillFontDropDown();

			FontStyle fs1, fs2, fs3;
			fs1 = fs2 = fs3 = FontStyle.Regular;
			if(bold)
			{
				fs1=FontStyle.Bold;
				checkBox1.Checked = true;
			}
			if(italic)
			{
				fs2=FontStyle.Italic;
				checkBox2.Checked = true;
			}
			if(underline)
			{
				fs3=FontStyle.Underline;
				checkBox3.Checked =true;
			}
			fontStyle = fs1|fs2|fs3;

			// If the named font cannot be created, the exception is swallowed and font keeps
			// whatever the selection handlers produced, possibly null.
			try
			{
				font = new Font(insertFontName,insertFontSize,fontStyle);
			}
			catch {}

			colorButton.CenterColor = textColor;
			
			fontDropDown.TabIndex = 0;
			fontSizeDropDown.TabIndex = 1;
			colorButton.TabIndex = 2;

			checkBox1.TabIndex = 3;
			checkBox2.TabIndex = 4;
			checkBox3.TabIndex = 5;
			for(int i=0; i<10; i++)
				textBox[i].TabIndex = 6 + i;
			okButton.TabIndex = 17;
			cancelButton.TabIndex = 18;

			Invalidate();
		}

		/// <summary>
		/// Lists only installed families that support the regular style, then 24 sizes: 8 to 12 in
		/// steps of 1, 14 to 28 in steps of 2 and 32 to 72 in steps of 4.
		/// </summary>
		private void FillFontDropDown()
		{
			InstalledFontCollection fonts = new InstalledFontCollection();
			for (int i=0; i<fonts.Families.Length; i++)
				if (fonts.Families[i].IsStyleAvailable(FontStyle.Regular))
					fontDropDown.Items.Add(fonts.Families[i].Name);

			for(int i=8;i<=12;i++)
				fontSizeDropDown.Items.Add("" + i);
			for(int i=14;i<=28;i+=2)
				fontSizeDropDown.Items.Add("" + i);
			for(int i=32;i<=72;i+=4)
				fontSizeDropDown.Items.Add("" + i);

			// FindString matches the first item that starts with the given text and returns -1
			// when none does, which leaves the list without a selection.
			fontDropDown.SelectedIndex = fontDropDown.FindString (insertFontName);
			fontSizeDropDown.SelectedIndex = fontSizeDropDown.FindString (Convert.ToString(insertFontSize));
		}

		private void fontDropDown_SelectionChanged(Object sender, EventArgs e)

		{
			// SelectedItem is null while either list has no selection, and Convert.ToByte rejects
			// values above 255. Both throw into the empty catch before the new Font is made, so
			// font stays unchanged.
			try
			{
				insertFontName = fontDropDown.SelectedItem.ToString();
				insertFontSize = Convert.ToByte(fontSizeDropDown.SelectedItem.ToString());
				Font oldFont = font;
				font = new Font(insertFontName,insertFontSize,fontStyle);
				if (oldFont!=null) oldFont.Dispose();
				Invalidate();
			}
			catch {}
		}

		private void fontSizeDropDown_SelectionChanged(Object sender, EventArgs e)

		{
			// This is the same rebuild as in the font list handler, so a change to either list
			// uses both current selections.
			try
			{
				insertFontName = fontDropDown.SelectedItem.ToString();
				insertFontSize = Convert.ToByte(fontSizeDropDown.SelectedItem.ToString());
				Font oldFont = font;
				font = new Font(insertFontName,insertFontSize,fontStyle);
				if (oldFont!=null) oldFont.Dispose();
				Invalidate();
			}
			catch {}
		}

		private void DrawFont()
		{
			// Draws straight onto the panel through CreateGraphics, not in a panel Paint event, so
			// the preview is redrawn only when the form paints.
			Graphics g = fontPanel.CreateGraphics();
			g.Clear (bgColor);

			// The sample text is the panel's Text, which a Panel does not display itself. It is
			// centred by subtracting half the measured size from the panel's midpoint; for
			// example, a 120×20 string in the 300×80 panel is drawn at (90,30).
			SizeF size = g.MeasureString (fontPanel.Text, font);
			Point middle = new Point (fontPanel.Width/2, fontPanel.Height/2);
			
			SolidBrush sbrush = new SolidBrush (textColor);
			
			try
			{
				g.DrawString (fontPanel.Text, font, sbrush, (int)(middle.X-size.Width/2), (int)(middle.Y-size.Height/2));
			}
			catch {}
			sbrush.Dispose();
			g.Dispose();
		}

		private void okButton_Click(Object sender, EventArgs e)
		{
			// Runs before the dialog closes with OK, and Cancel skips it, so the caller's array
			// keeps its old text. The font, style and colour fields, by contrast, change as soon
			// as the user edits them, whichever button closes the dialog.
			for(int i=0; i<10; i++)
				insertText[i] = textBox[i].Text;
		}

		/// <summary>
		/// Reads all three toggle buttons on every click, so bold, italic, underline and fontStyle
		/// always mirror the current check states, then rebuilds the preview font the same way the
		/// list handlers do.
		/// </summary>
		private void FontProperties_Clicked(Object sender, EventArgs e)
		{
			FontStyle fs1, fs2, fs3;
			fs1 = fs2 = fs3 = FontStyle.Regular;
			if(checkBox1.Checked)
			{
				fs1 = FontStyle.Bold;
				bold = true;
			}
			else	bold = false;
			if(checkBox2.Checked)
			{
				fs2 = FontStyle.Italic;
				italic = true;
			}
			else	italic = false;
			if(checkBox3.Checked)
			{
				fs3 = FontStyle.Underline;
				underline = true;
			}
			else	underline = false;
			fontStyle = fs1|fs2|fs3;

			try
			{
				insertFontName = fontDropDown.SelectedItem.ToString();
				insertFontSize = Convert.ToByte(fontSizeDropDown.SelectedItem.ToString());
				Font oldFont = font;
				font = new Font(insertFontName,insertFontSize,fontStyle);
				if (oldFont!=null) oldFont.Dispose();
				Invalidate();
			}
			catch {}
		}

		private void colorButton_Click(Object sender, EventArgs e)
		{
			ColorButton cb = (ColorButton)sender;
			// Takes the bottom-left corner of the colour button and converts it from its parent's
			// coordinates to screen coordinates for the palette dialog.
			Point p = new Point(cb.Left, cb.Top+cb.Height);
			p = cb.Parent.PointToScreen(p);

			ColorPaletteDialog cpd = new ColorPaletteDialog(p.X,p.Y);
			cpd.ShowDialog();
			// Only an OK result changes textColor and the button's swatch; the form is repainted
			// either way.
			if (cpd.DialogResult==DialogResult.OK)
				colorButton.CenterColor = textColor = cpd.Color;
			Invalidate();
			cpd.Dispose();
		}

		private void OnPaint(object sender, PaintEventArgs e)
		{
			DrawFont();
		}

		private void Ticker(Object sender, EventArgs e)
		{
			
		}

		/// <summary>
		/// The timer is a field and not a child control, so it is disposed here explicitly.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing)
				timer.Dispose();
			base.Dispose(disposing);
		}
	}
}

/*
 * Edits display, statistics and saving settings in a modal dialog and hands the chosen values back
 * through public fields. The constructor copies the current settings into those fields, builds the
 * controls and loads the values into them; the caller reads the fields after ShowDialog returns.
 * Font name, font size, text color and background color are written to the fields as soon as the
 * user changes them. They are shown in a preview panel that is repainted through Invalidate and
 * OnPaint. The parameter names, autosave, encryption flag and save interval are copied in only by
 * okButton_Click, and ticking the encryption box asks for a new password through
 * NewPasswordDialog.
 */
using System;
using System.IO;
using System.Drawing;
using System.Drawing.Text;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Diary
{
	public class SettingsDialog : Form
	{
		public string standardFontName;
		public int standardFontSize;
		/// <summary>
		/// Font used to draw the preview; the drop-down handlers replace it and dispose the old one
		/// whenever the name or size changes.
		/// </summary>
		Font font;
		public Color textColor;
		public Color bgColor;
		public string par1, par2, par3;
		public bool autoSave;
		/// <summary>
		/// Index into saveDropDown, from 0 for every minute through 3 for only on shutdown.
		/// </summary>
		public int saveInterval;
		public bool encrypted;
		public string password;

		ColorButton colorButton = new ColorButton();
		ColorButton bgColorButton = new ColorButton();
		Button okButton = new Button();
		Button cancelButton = new Button();
		GroupBox groupBox1 = new GroupBox();
		GroupBox groupBox2 = new GroupBox();
		GroupBox groupBox3 = new GroupBox();
		TextBox textBox1 = new TextBox();
		TextBox textBox2 = new TextBox();
		TextBox textBox3 = new TextBox();
		TextBox textBox4 = new TextBox();
		ComboBox fontDropDown = new ComboBox();
		ComboBox fontSizeDropDown = new ComboBox();
		ComboBox saveDropDown = new ComboBox();
		CheckBox checkBox1 = new CheckBox();
		CheckBox checkBox2 = new CheckBox();
		Label label1 = new Label();
		Label label2 = new Label();
		Label label3 = new Label();
		Label label4 = new Label();
		Label label5 = new Label();
		Panel fontPanel = new Panel();

		public SettingsDialog(bool encrypted, string password, string standardFontName, int standardFontSize, 
			Color textColor, Color bgColor, string par1, string par2, string par3, bool autoSave, int saveInterval)
		{
			this.encrypted = encrypted;
			this.password = password;
			this.standardFontName = standardFontName;
			this.standardFontSize = standardFontSize;
			this.textColor = textColor;
			this.bgColor = bgColor;
			this.par1 = par1;
			this.par2 = par2;
			this.par3 = par3;
			this.autoSave = autoSave;
			this.saveInterval = saveInterval;

			this.Text = "Settings";
			this.Size = new Size(610, 360);
			this.MinimizeBox = false;
			this.MaximizeBox = false;
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.ShowInTaskbar = false;
			this.CenterToScreen();
			this.Paint += new PaintEventHandler(OnPaint);

			// groupbox
			groupBox1.Location = new Point(10, 10);
			groupBox1.Size = new Size(580, 135);
			groupBox1.Text = "Text Editor";
			Controls.Add(groupBox1);

			groupBox2.Location = new Point(10, 155);
			groupBox2.Size = new Size(400, 120);
			groupBox2.Text = "Statistics";
			Controls.Add(groupBox2);

			groupBox3.Location = new Point(420, 155);
			groupBox3.Size = new Size(170, 120);
			groupBox3.Text = "Save";
			Controls.Add(groupBox3);

			// checkboxes
			checkBox1.Location = new Point(20, 65);
			checkBox1.Size = new Size(120, 20);
			checkBox1.Text = "On Calendar Click";
			groupBox3.Controls.Add(checkBox1);

			checkBox2.Location = new Point(20, 85);
			checkBox2.Size = new Size(120, 20);
			checkBox2.Text = "Encrypt File";
			checkBox2.Click += new EventHandler(EncryptionCB_Clicked);
			groupBox3.Controls.Add(checkBox2);

			// dropdowns
			saveDropDown.Width 		= 120;
            saveDropDown.Location	= new Point(20, 30);
            saveDropDown.Items.Add("Every Minute");
            saveDropDown.Items.Add("Every 5 Minutes");
            saveDropDown.Items.Add("Every 10 Minutes");
            // The order of these items defines the meaning of saveInterval, so existing indexes
            // must stay where they are.
            saveDropDown.Items.Add("Only on Shutdown");
			groupBox3.Controls.Add(saveDropDown);

			// textboxes
			textBox1.TabStop 	= false;
			textBox1.Location 	= new Point(20, 30);
			textBox1.Size 		= new Size(200, 80);
			textBox1.Multiline 	= true;
            textBox1.BorderStyle= BorderStyle.None;
            textBox1.ReadOnly	= true;
			textBox1.Text 		= "Only numerical parameters can be calculated statistically and displayed in the diagram. Allowed values are floating point numbers in the range of about -70,000 to 70,000.";
			groupBox2.Controls.Add(textBox1);

			textBox2.Location 	= new Point(270, 30);
			textBox3.Location 	= new Point(270, 55);
			textBox4.Location 	= new Point(270, 80);
			
			textBox2.Width = textBox3.Width = textBox4.Width = 105;
			textBox2.BackColor	= Color.Red;
			textBox3.BackColor	= Color.Green;
			textBox4.BackColor	= Color.Blue;
			textBox2.ForeColor 	= textBox3.ForeColor = textBox4.ForeColor = Color.White;
			
			groupBox2.Controls.Add(textBox2);
			groupBox2.Controls.Add(textBox3);
			groupBox2.Controls.Add(textBox4);

			// labels
			label1.Location = new Point(340, 68);
			label1.Text = "Text";

			label2.Location = new Point(430, 68);
			label2.Text = "Background";

			label1.AutoSize = label2.AutoSize = label3.AutoSize = label4.AutoSize 
				= label5.AutoSize = true;
			groupBox1.Controls.Add(label1);
			groupBox1.Controls.Add(label2);
			Controls.Add(label3);
			Controls.Add(label4);
			Controls.Add(label5);

			// panels
			fontPanel.Size = new Size(300, 80);
			fontPanel.Text = "Standard Font";
			fontPanel.Location = new Point(20, 30);
			fontPanel.BorderStyle = BorderStyle.Fixed3D;
			groupBox1.Controls.Add(fontPanel);
			fontPanel.TabStop = false;

			// buttons
			colorButton.Size = new Size(80, 22);
			colorButton.Location = new Point(340, 85);
			colorButton.FlatStyle = FlatStyle.Popup;
			colorButton.Click += new EventHandler(colorButton_Click);
			groupBox1.Controls.Add(colorButton);

			bgColorButton.Size = new Size(80, 22);
			bgColorButton.Location = new Point(430, 85);
			bgColorButton.FlatStyle = FlatStyle.Popup;
			bgColorButton.Click += new EventHandler(colorButton_Click);
			groupBox1.Controls.Add(bgColorButton);
				
			fontDropDown.Width 		= 170;
			fontDropDown.Location	= new Point(340, 35);
			fontDropDown.SelectedIndexChanged += new EventHandler(fontDropDown_SelectionChanged);
			groupBox1.Controls.Add(fontDropDown);

			fontSizeDropDown.Width 		= 40;
			fontSizeDropDown.Location	= new Point(520, 35);
			fontSizeDropDown.SelectedIndexChanged += new EventHandler(fontSizeDropDown_SelectionChanged);
			groupBox1.Controls.Add(fontSizeDropDown);

			System.Resources.ResourceManager resourceManager = new System.Resources.ResourceManager(
				"res", this.GetType().Assembly);
			cancelButton.Size 		= new Size(100, 32);
			cancelButton.Text 		= "Cancel";
			cancelButton.Image		= (Image) resourceManager.GetObject("cancel");
			cancelButton.ImageAlign	= ContentAlignment.MiddleLeft;
			cancelButton.Location 	= new Point(340, 290);
			cancelButton.FlatStyle 	= FlatStyle.Popup;
			cancelButton.DialogResult = DialogResult.Cancel;
			this.CancelButton = cancelButton;
			this.Controls.Add(cancelButton);
			okButton.Size 		= new Size(100, 32);
			okButton.Text 		= "OK";
			okButton.Image		= (Image) resourceManager.GetObject("ok");
			okButton.ImageAlign	= ContentAlignment.MiddleLeft;
			okButton.Location 	= new Point(480, 290);
			okButton.FlatStyle 	= FlatStyle.Popup;
			okButton.Click 		+= new EventHandler(okButton_Click);
			okButton.DialogResult = DialogResult.OK;
			this.AcceptButton = okButton;
			this.Controls.Add(okButton);

			// Selecting the stored font and size here raises both SelectionChanged handlers. The
			// first handler can find no size selected yet, and its exception is swallowed by its
			// own empty catch.
			FillFontDropDown();
			try
			{
				// Builds the preview font straight from the incoming name and size; if that fails,
				// the empty catch leaves font as the drop-down handlers set it, possibly null.
				this.font = new Font(this.standardFontName, this.standardFontSize);
			}
			catch
			{
			}

			colorButton.CenterColor = textColor;
			bgColorButton.CenterColor = bgColor;
			this.textBox2.Text = par1;
			this.textBox3.Text = par2;
			this.textBox4.Text = par3;
			this.checkBox1.Checked = autoSave;
			this.checkBox2.Checked = encrypted;
			// SelectedIndex accepts only -1 through 3 for this four-item list, so any other
			// saveInterval throws from the constructor.
			this.saveDropDown.SelectedIndex = saveInterval;

			// TabIndex
			this.fontDropDown.TabIndex = 0;
			this.fontSizeDropDown.TabIndex = 1;
			this.colorButton.TabIndex = 2;
			this.bgColorButton.TabIndex = 3;
			this.textBox2.TabIndex = 4;
			this.textBox3.TabIndex = 5;
			this.textBox4.TabIndex = 6;
			this.saveDropDown.TabIndex = 7;
			this.checkBox1.TabIndex = 8;
			this.checkBox2.TabIndex = 9;
			this.okButton.TabIndex = 10;
			this.cancelButton.TabIndex = 11;
			// Requests a repaint so that OnPaint draws the preview with the loaded font and
			// colors.
			this.Invalidate();
		}
		
		private void FillFontDropDown()
		{
			// Only families with a regular style are listed, because the preview font is created
			// with the default regular style.
			InstalledFontCollection installedFonts = new InstalledFontCollection();
			int i;
			for(i=0; i<installedFonts.Families.Length; i++)
				if(installedFonts.Families[i].IsStyleAvailable(FontStyle.Regular))
					fontDropDown.Items.Add(installedFonts.Families[i].Name);
				
			// The size list runs from 8 to 12 in steps of 1, from 14 to 28 in steps of 2 and from
			// 32 to 72 in steps of 4, 24 entries in all.
			for(i=8; i<=12; i++) fontSizeDropDown.Items.Add("" + i);
			for(i=14; i<=28; i+=2) fontSizeDropDown.Items.Add("" + i);
			for(i=32; i<=72; i+=4) fontSizeDropDown.Items.Add("" + i);
			
			// FindString does a case-insensitive prefix match and returns -1 when nothing matches,
			// which clears the selection. For size 16 it finds "16" at index 6, while size 13
			// matches nothing.
			fontDropDown.SelectedIndex = fontDropDown.FindString(standardFontName);
			fontSizeDropDown.SelectedIndex = fontSizeDropDown.FindString(Convert.ToString(standardFontSize));		
		}


		private void fontDropDown_SelectionChanged(Object sender, EventArgs e)
		{
			try
			{
				standardFontName 	= fontDropDown.SelectedItem.ToString();
				// Every listed size is at most 72, so Convert.ToByte fits. A null SelectedItem or
				// a failing Font constructor lands in the empty catch and leaves the previous font
				// in place.
				standardFontSize 	= Convert.ToByte(fontSizeDropDown.SelectedItem.ToString());
				// The old font is disposed only after the new one exists, so a failed construction
				// never leaves font pointing at a disposed object.
				Font oldFont = font;
				font = new Font(standardFontName, standardFontSize);
				if (oldFont!=null) oldFont.Dispose();
				Invalidate();	
			}
			catch
			{
			}
		}
	
		private void fontSizeDropDown_SelectionChanged(Object sender, EventArgs e)
		{
			try
			{
				// Takes the same steps as fontDropDown_SelectionChanged, so either drop-down
				// rebuilds the preview from the current pair of selections.
				standardFontName 	= fontDropDown.SelectedItem.ToString();
				standardFontSize 	= Convert.ToByte(fontSizeDropDown.SelectedItem.ToString());
				Font oldFont = font;
				font = new Font(standardFontName, standardFontSize);
				if (oldFont!=null) oldFont.Dispose();
				Invalidate();	
			}
			catch
			{
			}
		}
		
		private void DrawFont()
		{
			// Called from the form's Paint handler, it draws straight onto the panel's surface
			// rather than in the panel's own Paint event.
			Graphics g = fontPanel.CreateGraphics();
			g.Clear(bgColor);
			SizeF realSize = g.MeasureString(fontPanel.Text, font);
			// Centers the text: with the panel at 300 by 80 the center is (150, 40), so text
			// measuring 120 by 20 starts at (90, 30).
			Point pos = new Point(fontPanel.Width/2, fontPanel.Height/2);
			SolidBrush text_brush = new SolidBrush(textColor);
			try
			{
				g.DrawString(fontPanel.Text, font, text_brush, (int)(pos.X-realSize.Width/2), (int)(pos.Y-realSize.Height/2));
			}
			catch {}
			// The brush and the graphics object are created on every call, so both are released
			// here each time.
			text_brush.Dispose();
			g.Dispose();
		}
		

		private void okButton_Click(Object sender, EventArgs e)
		{
			// The statistics parameters, save settings and encryption flag are copied from the
			// controls only here, so Cancel leaves them as they were passed in.
			this.par1 = this.textBox2.Text;
			this.par2 = this.textBox3.Text;
			this.par3 = this.textBox4.Text;
			this.autoSave = this.checkBox1.Checked;
			this.encrypted = this.checkBox2.Checked;
			this.saveInterval = this.saveDropDown.SelectedIndex;
		}

		private void EncryptionCB_Clicked(Object sender, EventArgs e)
		{
			// Click fires after the check state has already toggled, so Checked being true means
			// the box was just ticked.
			if(checkBox2.Checked==true)
			{
				NewPasswordDialog dlg = new NewPasswordDialog();
				dlg.ShowDialog();
				if(dlg.DialogResult==DialogResult.OK)
				{
					this.password = dlg.password;
				}
				else
				{
					// Cancelling the password dialog unticks the box, so a tick made here does not
					// stand without a new password; unticking the box later leaves the password
					// field as it is.
					checkBox2.Checked=false;
				}
				dlg.Dispose();
			}
		}

		private void colorButton_Click(Object sender, EventArgs e)
		{
			// Both color buttons share this handler, and sender tells which color to change.
			ColorButton button = (ColorButton) sender;

			// Places the palette just below the button's left edge, converting the point from the
			// group box's coordinates to screen coordinates.
			Point pos = new Point(button.Left, button.Top + button.Height);
			pos = button.Parent.PointToScreen(pos);

			ColorPaletteDialog dlg = new ColorPaletteDialog(pos.X, pos.Y);
			dlg.ShowDialog();
			if(sender==colorButton && dlg.DialogResult == DialogResult.OK)
			{
				colorButton.CenterColor = textColor = dlg.Color;
			}
			if(sender==bgColorButton && dlg.DialogResult == DialogResult.OK)
			{
				bgColorButton.CenterColor = bgColor = dlg.Color;
			}
			// Repaints so that the preview uses the newly chosen color.
			Invalidate();
			dlg.Dispose();
		}

		private void OnPaint(Object sender, PaintEventArgs e)
		{
			DrawFont();			
		}
	}
}

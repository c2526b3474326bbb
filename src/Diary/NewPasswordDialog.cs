/*
 * Asks the user to choose a new password by typing it twice, and hands it back in the public
 * password field. Each change in either box runs TextBox_Changed. That handler sets the OK
 * button's DialogResult to OK only while both entries are at least four characters long and
 * identical. Otherwise OK leaves the dialog open, and okButton_Click says why and clears both
 * boxes. The caller can read password once ShowDialog returns OK, because it is assigned only on
 * the valid path.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Diary
{
	public class NewPasswordDialog : Form
	{
		/// <summary>
		/// Stays null until okButton_Click accepts a matching pair of entries.
		/// </summary>
		public string password;
		Button okButton = new Button();
		Button cancelButton = new Button();
		TextBox textBox1 = new TextBox();
		TextBox textBox2 = new TextBox();
		Label label1 = new Label();
		Label label2 = new Label();

		public NewPasswordDialog()
		{
			this.Text = "New Password";
			this.Size = new Size(352, 133);
			this.MinimizeBox = false;
			this.MaximizeBox = false;
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.ShowInTaskbar = false;
			this.CenterToScreen();

			// edit controls
			textBox1.Location = new Point(10, 30);
			// Both boxes share one handler, so the OK button's state is worked out again whenever
			// either entry changes.
			textBox1.TextChanged += new EventHandler(TextBox_Changed);
			textBox2.Location = new Point(120, 30);
			textBox2.TextChanged += new EventHandler(TextBox_Changed);
			textBox1.Width = textBox2.Width = 100;
			textBox1.PasswordChar = textBox2.PasswordChar = '*';
			this.Controls.Add(textBox1);
			this.Controls.Add(textBox2);

			label1.Location = new Point(10, 10);
			label1.Text = "Enter Password";
			label2.Location = new Point(120, 10);
			label2.Text = "Repeat Password";
			label1.AutoSize = label2.AutoSize = true;
			this.Controls.Add(label1);
			this.Controls.Add(label2);

            // buttons
			System.Resources.ResourceManager resourceManager = new System.Resources.ResourceManager(
				"res", this.GetType().Assembly);
			cancelButton.Size 		= new Size(100, 32);
			cancelButton.Text 		= "Cancel";
			cancelButton.Image		= (Image) resourceManager.GetObject("cancel");
			cancelButton.ImageAlign	= ContentAlignment.MiddleLeft;
			cancelButton.Location 	= new Point(235, 20);
			cancelButton.FlatStyle 	= FlatStyle.Popup;
			cancelButton.DialogResult = DialogResult.Cancel;
			this.CancelButton = cancelButton;
			this.Controls.Add(cancelButton);
			okButton.Size 		= new Size(100, 32);
			okButton.Text 		= "OK";
			okButton.Image		= (Image) resourceManager.GetObject("ok");
			okButton.ImageAlign	= ContentAlignment.MiddleLeft;
			okButton.Location 	= new Point(235, 60);
			okButton.FlatStyle 	= FlatStyle.Popup;
			okButton.Click 		+= new EventHandler(okButton_Click);
			this.AcceptButton = okButton;
			this.Controls.Add(okButton);
		}

		void TextBox_Changed(Object sender, EventArgs e)
		{
			// For example, "abc"/"abc" fails the length test and "abcd"/"abce" fails the match, so
			// both give None, while "abcd"/"abcd" gives OK.
			if(this.textBox1.Text.Length<4 || this.textBox2.Text.Length<4 || this.textBox1.Text!=this.textBox2.Text)
			{
				// With DialogResult.None, clicking OK or pressing Enter runs okButton_Click but
				// does not close the form.
				this.okButton.DialogResult = DialogResult.None;
			}
			else
			{
				this.okButton.DialogResult = DialogResult.OK;
			}
		}

		private void okButton_Click(Object sender, EventArgs e)
		{
			if(this.textBox1.Text.Length<4)
			{
				MessageBox.Show("Please enter at least 4 characters!", 
					"Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				// Clearing the boxes fires TextBox_Changed again, which keeps the button at None
				// until a valid pair is typed.
				this.textBox1.Clear();
				this.textBox2.Clear();
				this.textBox1.Focus();
				return;
			}
			
			if(this.textBox1.Text!=this.textBox2.Text)
			{
				MessageBox.Show("Two different passwords entered!", 
					"Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				this.textBox1.Clear();
				this.textBox2.Clear();
				this.textBox1.Focus();
				return;
			}
			this.password = this.textBox1.Text;
		}
	}
}

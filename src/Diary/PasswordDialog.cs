/*
 * Prompts for the password of an encrypted file and names the file in its message. The OK button
 * always carries DialogResult.OK, so OK or Enter closes the dialog without checking the entry.
 * Before it closes, okButton_Click copies the typed text into the public password field, while
 * Cancel or Escape leaves password null. A key icon loaded from the "res" resources is painted
 * beside the text box each time the form repaints.
 */
using System;
using System.IO;
using System.Drawing;
using System.Windows.Forms;

namespace Diary
{
	public class PasswordDialog : Form
	{
		Icon icon;
		public string password;

		Button okButton = new Button();
		Button cancelButton = new Button();
		TextBox textBox1 = new TextBox();
		Label label1 = new Label();
		Label label2 = new Label();

		public PasswordDialog(string fileName)
		{
			// FileInfo is used only for its Name, so the label shows the file name without its
			// directory.
			FileInfo file = new FileInfo(fileName);

			this.Text = "Password required";
			this.Size = new Size(332, 113);
			this.MinimizeBox = false;
			this.MaximizeBox = false;
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.ShowInTaskbar = false;
			this.CenterToScreen();

			// edit controls
			textBox1.Location = new Point(12, 55);
			textBox1.Width = 100;
			textBox1.PasswordChar = '*';
			this.Controls.Add(textBox1);

			label1.Location = new Point(10, 10);
            label2.Location = new Point(10, 35);
			label1.Text = "The file \""+file.Name+"\" is encrypted\nklkj:";
			label2.Text = "Enter password:";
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
			cancelButton.Location 	= new Point(215, 50);
			cancelButton.FlatStyle 	= FlatStyle.Popup;
			cancelButton.DialogResult = DialogResult.Cancel;
			this.CancelButton = cancelButton;
			this.Controls.Add(cancelButton);
			okButton.Size 		= new Size(100, 32);
			okButton.Text 		= "OK";
			okButton.Image		= (Image) resourceManager.GetObject("ok");
			okButton.ImageAlign	= ContentAlignment.MiddleLeft;
			okButton.Location 	= new Point(215, 10);
			okButton.FlatStyle 	= FlatStyle.Popup;
			okButton.Click 		+= new EventHandler(okButton_Click);
			this.AcceptButton = okButton;
			okButton.DialogResult = DialogResult.OK;
			this.Controls.Add(okButton);

			// The icon is drawn by the form's Paint handler rather than held by a control, so it
			// is redrawn whenever the form repaints.
			this.Paint += new PaintEventHandler(OnPaint);
			icon = (Icon) resourceManager.GetObject("key");

			// TabIndex
			this.textBox1.TabIndex = 0;
			this.okButton.TabIndex = 1;
			this.cancelButton.TabIndex = 2;
		}
		
		private void OnPaint(Object sender, PaintEventArgs e)
		{
			e.Graphics.DrawIcon(icon, 120, 50);	
		}

		private void okButton_Click(Object sender, EventArgs e)
		{
			this.password = this.textBox1.Text;
		}
	}
}

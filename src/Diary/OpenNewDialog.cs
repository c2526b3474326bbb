/*
 * Modal chooser between opening an existing diary and creating a new one, with an optional Cancel
 * button. The choice is reported through result: 1 for Open and 2 for New, and it stays 0 if
 * neither is clicked.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Resources;

namespace Diary
{
	public class OpenNewDialog : Form
	{
		public int result;
		private Button openButton = new Button();
		private Button newButton = new Button();
		private Button closeButton = new Button();
		private bool showCancel;
		public string password;

		public OpenNewDialog()
		{
			Text = "Please choose an option";
			Size = new Size(367,113);
			MinimizeBox = false;
			MaximizeBox = false;
			ControlBox = false;
			FormBorderStyle = FormBorderStyle.FixedDialog;
			ShowInTaskbar = false;
			TopMost = true;
			CenterToScreen();

			openButton.Size = new Size(100,28);
			openButton.Text = "Open Diary";
			openButton.Location = new Point(20,30);
			openButton.FlatStyle = FlatStyle.Popup;
			openButton.Click += new EventHandler(openButton_Click);
			AcceptButton = openButton;
			Controls.Add(openButton);

			newButton.Size = new Size(100,28);
			newButton.Text = "New Diary";
			newButton.Location = new Point(130,30);
			newButton.FlatStyle = FlatStyle.Popup;
			newButton.Click += new EventHandler(newButton_Click);
			// This second assignment replaces the first, so Enter activates New Diary.
			AcceptButton = newButton;
			Controls.Add(newButton);

			closeButton.Size = new Size(100,28);
			closeButton.Text = "Cancel";
			closeButton.Location = new Point(240,30);
			closeButton.FlatStyle = FlatStyle.Popup;
			CancelButton = closeButton;
			Controls.Add(closeButton);
		}

		/// <summary>
		/// Write-only switch for the Cancel button. When false, the window is narrowed to 257
		/// pixels so only Open and New remain; when true, the button is shown and given a Cancel
		/// result that closes the dialog.
		/// </summary>
		public bool ShowCancel
		{
			set
			{
				showCancel = value;
				if (showCancel)
				{
					Size = new Size(367,113);
					closeButton.DialogResult = DialogResult.Cancel;
					closeButton.Visible = true;
				}
				else
				{
					Size = new Size(257,113);
					closeButton.Visible = false;
				}
				Invalidate();
			}
		}

		private void openButton_Click(Object sender, EventArgs e)
		{
			result = 1;
			Close();
		}

		private void newButton_Click(Object sender, EventArgs e)
		{
			result = 2;
			Close();
		}
	}
}

using System.Windows.Forms;
using System.Drawing;
using System.Resources;
using System.Diagnostics;

namespace Diary
{
	public class AboutDialog : Form
	{
		private Button button = new Button();
		private Label label1 = new Label();		//label1 is the version string
		private Label label2 = new Label();		//label2 is the copyright string
		private Label label3 = new Label();
		private Label label4 = new Label();

		/// <summary>
		/// reg only selects which of the two window titles is shown; nothing else in the dialog
		/// depends on it.
		/// </summary>
		public AboutDialog(bool reg)
		{
			if (reg)
				Text = "Info about SuperDiary (Registered)";
			else
				Text = "Info about SuperDiary (Unregistered)";
			Size = new Size(300,213);
			MinimizeBox = false;
			MaximizeBox = false;
			FormBorderStyle = FormBorderStyle.FixedToolWindow;
			ShowInTaskbar = false;
			TopMost = true;
			CenterToScreen();

			label1.Location = new Point(259,5); label1.Text = "v1.07";									Controls.Add(label1);
			label2.Location = new Point(8,140); label2.Text = "© 2003 by Max Example";			Controls.Add(label2);
			
			LinkLabel llabel1 = new LinkLabel();
			string link = "www.superdiary.example";
			llabel1.LinkBehavior = LinkBehavior.HoverUnderline;
			llabel1.Text = link;
			llabel1.LinkColor = Color.White;
			// The single link spans the whole label text, so a click anywhere on it raises
			// LinkClicked.
			llabel1.Links.Add(0, llabel1.Text.Length, link);
			llabel1.LinkClicked += new LinkLabelLinkClickedEventHandler(LinkClicked);
			llabel1.Location = new Point(28,155);
			llabel1.TabIndex = 1;

			label1.AutoSize = label2.AutoSize = label3.AutoSize = label4.AutoSize =	llabel1.AutoSize = true;

			label1.ForeColor = label2.ForeColor = Color.White;
			label3.ForeColor = label4.ForeColor = Color.Black;

			Controls.Add(llabel1);

			button.ForeColor = Color.White;
			button.TabIndex = 0;
			button.Text = "OK";
			// Transparent backgrounds let the background image show behind the labels, the link
			// and the button.
			label1.BackColor = label2.BackColor = label3.BackColor = label4.BackColor =  llabel1.BackColor = button.BackColor = Color.Transparent;
			
			ResourceManager rm = new ResourceManager("res", this.GetType().Assembly);
			BackgroundImage = (Image)rm.GetObject("background");
			
			button.Image = (Image)rm.GetObject("ok");
			button.Size = new Size(100,32);
			button.Location = new Point(175,140);
			button.FlatStyle = FlatStyle.Popup;
			button.ImageAlign = ContentAlignment.MiddleLeft;
			Controls.Add(button);
			// With DialogResult set, clicking OK closes the dialog when it is shown modally, and
			// AcceptButton makes Enter do the same.
			button.DialogResult = DialogResult.OK;
			AcceptButton = button;
		}

		private void LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			Process.Start ("IExplore.exe","http://www.superdiary.example/");
		}
	}
}

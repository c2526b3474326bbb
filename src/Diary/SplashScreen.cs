/*
 * Borderless splash window that fades in, stays, then fades out and closes itself, all driven by
 * one 25 ms timer. Each tick advances a counter that sets the opacity and, for unregistered
 * copies, the nag text and the width of a red progress bar.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Resources;
using System.Diagnostics;

namespace Diary
{
	public class SplashScreen : Form
	{
		private Label label1 = new Label();			//label1 is the version string
		private Label label2 = new Label();			//label2 is the copyright string
		private Label label3 = new Label();
		private Timer opaTimer = new Timer();
		private double opa = 0.0;
		private bool fadeIn = true;
		private int showTime;
		private int ticker = 0;
		private bool registered;

		public SplashScreen(bool registered)
		{
			this.registered = registered;
			// Display time in milliseconds. OpaTicker divides it by the timer interval, giving 120
			// ticks for registered copies and 280 for unregistered ones.
			if (registered)
				showTime = 3000;
			else
				showTime = 7000;

			Size = new Size(300,213);
			MinimizeBox = false;
			MaximizeBox = false;
			FormBorderStyle = FormBorderStyle.None;
			ShowInTaskbar = false;
			TopMost = true;
			Opacity = opa;
			this.CenterToScreen();
			
			label1.Location = new Point(263,5); label1.Text = "v1.07";									Controls.Add(label1);
			label2.Location = new Point(8,190); label2.Text = "© 2003 by Max Example";			Controls.Add(label2);
			
			label3.Font = new Font("System", 10, FontStyle.Bold);	label3.Location = new Point(5,125); label3.Size = new Size(290,20); label3.TextAlign = ContentAlignment.MiddleCenter;	Controls.Add(label3);
			
			LinkLabel llabel1 = new LinkLabel();
			string link = "www.superdiary.example";
			llabel1.LinkBehavior = LinkBehavior.HoverUnderline;
			llabel1.Text = link;
			llabel1.LinkColor = Color.White;
			llabel1.Links.Add(0, llabel1.Text.Length, link);
			llabel1.LinkClicked += new LinkLabelLinkClickedEventHandler(LinkClicked);
			llabel1.Location = new Point(185,190);


			label1.AutoSize = label2.AutoSize = llabel1.AutoSize = true;

			label1.ForeColor = label2.ForeColor = Color.White;

			Controls.Add(llabel1);

			

			label1.BackColor = label2.BackColor = label3.BackColor = llabel1.BackColor =  Color.Transparent;
			
			ResourceManager rm = new ResourceManager("res", this.GetType().Assembly);
			BackgroundImage = (Image)rm.GetObject("background");
			

			opaTimer.Interval = 25;
			opaTimer.Tick += new EventHandler(OpaTicker);
			opaTimer.Start();
			Paint += new PaintEventHandler(OnPaint);

			// Double-buffered user painting limits flicker from the repaints requested on every
			// tick.
			SetStyle(ControlStyles.UserPaint, true);
			SetStyle(ControlStyles.AllPaintingInWmPaint, true);
			SetStyle(ControlStyles.DoubleBuffer, true);

		}

		private void LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			Process.Start ("IExplore.exe","http://www.superdiary.example/");
		}
		
		/// <summary>
		/// Fade-in adds 0.025 per tick and reaches full opacity after about 40 ticks (one second).
		/// Once the tick count passes showTime/25, each tick subtracts 0.025, and the timer is
		/// disposed and the form closed as soon as opacity drops below zero.
		/// </summary>
		private void OpaTicker(Object sender, EventArgs e)
		{
			ticker++;

			if (fadeIn==true)
			{
				if (opa<1.0)
				{
					opa+=0.025;
				}
				else
				{
					fadeIn=false;
				}
			}
			else if (ticker>showTime/opaTimer.Interval)
			{
				opa-=0.025;
				if (opa<0.0)
				{
					opaTimer.Dispose();
					Close();
				}
			}
			Opacity=opa;

			if (!registered)
			{
				// ticker/40 counts seconds at 25 ms per tick: ticks up to 119 show the first
				// message, ticks 120 to 199 the second, and later ticks the third.
				if(ticker/40<3)
				{
					label3.ForeColor = Color.Orange;
					string s = "This is an unregistered trial version.";
					label3.Text = s;
				}
				else if (ticker/40<5)
				{
					label3.ForeColor = Color.Gold;
					string s = "The trial version remains fully functional.";
					label3.Text = s;
				}
				else
				{
					label3.ForeColor = Color.Yellow;
					string s = "Please register if you use it frequently.";
					label3.Text = s;
				}

				// Only unregistered copies invalidate, since only they draw the progress bar.
				Invalidate();
			}
		}

		private void OnPaint(object sender, PaintEventArgs e)
		{
			Graphics g = e.Graphics;

			// The bar grows one pixel per tick up to its 270-pixel frame, which it fills shortly
			// before the 280-tick hold of an unregistered copy ends.
			int w = ticker;
			if (w > 270)
				w = 270;
			if (!registered)
			{
				Rectangle rect = new Rectangle(13,150,270,10);
				Rectangle rect2 = new Rectangle(13,150,w,10);
				g.DrawRectangle (new Pen(Color.Red), rect);
				g.FillRectangle (new SolidBrush(Color.Red), rect2);
			}
		}
	}
}

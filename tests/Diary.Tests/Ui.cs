using System;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Diary.Tests
{
	/// <summary>
	/// Drives the program's modal forms from a timer on their own message loop, so that no test
	/// waits for a user.
	/// </summary>
	static class Ui
	{
		static Exception failure;

		static Ui()
		{
			// An exception on the message loop is kept for the test instead of opening a dialog.
			Application.ThreadException += delegate(object sender, System.Threading.ThreadExceptionEventArgs e) { failure = e.Exception; };
		}

		/// <summary>
		/// Once a form of type T is open, runs act on it. A form that act leaves open is closed
		/// with Abort.
		/// </summary>
		public static void When<T>(Action<T> act) where T : Form
		{
			Timer timer = new Timer();
			timer.Interval = 50;
			int ticks = 0;
			timer.Tick += delegate
			{
				T form = null;
				foreach (Form open in Application.OpenForms)
					if (open is T && open.Visible)
						form = (T) open;
				if (form == null && ++ticks < 200)
					return;
				timer.Stop();
				if (form == null)
				{
					failure = new Exception(typeof(T).Name + " did not open");
					return;
				}
				try
				{
					act(form);
				}
				catch (Exception e)
				{
					failure = e;
				}
				if (form.Visible && form.DialogResult == DialogResult.None)
					form.DialogResult = DialogResult.Abort;
			};
			timer.Start();
		}

		public static DialogResult ShowModal<T>(T form, Action<T> act) where T : Form
		{
			failure = null;
			When(act);
			DialogResult result = form.ShowDialog();
			Rethrow();
			return result;
		}

		public static void Rethrow()
		{
			Exception e = failure;
			failure = null;
			if (e != null)
				throw new Exception("on the message loop", e);
		}

		/// <summary>
		/// Raises a control's Click as a mouse click does, with a CheckBox's AutoCheck and a
		/// Button's DialogResult.
		/// </summary>
		public static void Click(Control control)
		{
			typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance)
				.Invoke(control, new object[] { EventArgs.Empty });
		}

		public static T Field<T>(object owner, string name)
		{
			return (T) owner.GetType().GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(owner);
		}
	}
}

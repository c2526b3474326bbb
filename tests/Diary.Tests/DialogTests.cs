/*
 * Each dialog of the diary is opened modally and driven through Ui, which uses a timer to find the
 * open form, run the test's actions on it and close it with Abort if they leave it open. Results
 * are read from the dialog's fields after ShowDialog returns, and private controls are reached by
 * their field names. Where a click opens a further modal dialog, a Ui.When for that dialog is
 * scheduled before the click, because the click does not return until the nested dialog has
 * closed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Xunit;

namespace Diary.Tests
{
	public class DialogTests
	{
		/// <summary>
		/// The running system's default font, so the font name handed to the settings and insert
		/// dialogs names a font that is available.
		/// </summary>
		static string FontName = Control.DefaultFont.Name;

		/// <summary>
		/// The palette sets each cell's BackColor from its colour table, so the cell is found by
		/// that colour; null comes back when no control has it.
		/// </summary>
		static Button Cell(ColorPaletteDialog palette, Color color)
		{
			foreach (Control control in palette.Controls)
				if (control.BackColor == color)
					return (Button) control;
			return null;
		}

		[Fact]
		public void AboutDialogOpensWithItsImagesAndClosesWithOk()
		{
			AboutDialog dlg = new AboutDialog(false);
			Assert.NotNull(dlg.BackgroundImage);
			Assert.NotNull(((Button) dlg.AcceptButton).Image);
			// Ui.Click on the AcceptButton applies the button's DialogResult, which ends
			// ShowDialog with OK.
			Assert.Equal(DialogResult.OK, Ui.ShowModal(dlg, d => Ui.Click((Button) d.AcceptButton)));
		}

		[Fact]
		public void SplashScreenShowsItsBackgroundAndClosesByItself()
		{
			SplashScreen splash = new SplashScreen(false);
			Assert.NotNull(splash.BackgroundImage);
			// The splash runs as a main form on its own message loop, and the 20 s timer closes it
			// only if it has not closed by itself, marking the run as timed out.
			bool timedOut = false;
			Timer limit = new Timer();
			limit.Interval = 20000;
			limit.Tick += delegate { timedOut = true; splash.Close(); };
			limit.Start();
			Application.Run(splash);
			limit.Stop();
			Ui.Rethrow();
			Assert.False(timedOut);
		}

		[Fact]
		public void PasswordDialogGivesTheEnteredPasswordOnOk()
		{
			PasswordDialog dlg = new PasswordDialog("/tmp/diary.xml");
			DialogResult result = Ui.ShowModal(dlg, d =>
			{
				Ui.Field<TextBox>(d, "textBox1").Text = "secret";
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.Equal(DialogResult.OK, result);
			Assert.Equal("secret", dlg.password);
			Assert.Equal('*', Ui.Field<TextBox>(dlg, "textBox1").PasswordChar);
		}

		[Fact]
		public void NewPasswordDialogSetsTheRepeatedPassword()
		{
			NewPasswordDialog dlg = new NewPasswordDialog();
			DialogResult result = Ui.ShowModal(dlg, d =>
			{
				Ui.Field<TextBox>(d, "textBox1").Text = "abcd";
				Ui.Field<TextBox>(d, "textBox2").Text = "abcd";
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.Equal(DialogResult.OK, result);
			Assert.Equal("abcd", dlg.password);
			Assert.Equal('*', Ui.Field<TextBox>(dlg, "textBox1").PasswordChar);
			Assert.Equal('*', Ui.Field<TextBox>(dlg, "textBox2").PasswordChar);
		}

		[Fact]
		public void NewPasswordDialogKeepsOkClosedForShortOrDifferentEntries()
		{
			NewPasswordDialog dlg = new NewPasswordDialog();
			TextBox first = Ui.Field<TextBox>(dlg, "textBox1");
			TextBox second = Ui.Field<TextBox>(dlg, "textBox2");
			Button ok = Ui.Field<Button>(dlg, "okButton");
			// Three matching letters, and four letters that differ, both leave OK's DialogResult
			// at None, so OK would not close the dialog; four matching letters are accepted in the
			// test above.
			first.Text = second.Text = "abc";
			Assert.Equal(DialogResult.None, ok.DialogResult);
			first.Text = "abcd";
			second.Text = "abce";
			Assert.Equal(DialogResult.None, ok.DialogResult);
		}

		[Fact]
		public void OpenNewDialogReportsOpenAndNew()
		{
			OpenNewDialog open = new OpenNewDialog();
			// ShowCancel false is the startup case in MainForm.OpenOrNew, which reads result 1 as
			// Open and 2 as New.
			open.ShowCancel = false;
			Ui.ShowModal(open, d => Ui.Click(Ui.Field<Button>(d, "openButton")));
			Assert.Equal(1, open.result);
			OpenNewDialog create = new OpenNewDialog();
			create.ShowCancel = false;
			Ui.ShowModal(create, d => Ui.Click(Ui.Field<Button>(d, "newButton")));
			Assert.Equal(2, create.result);
		}

		[Fact]
		public void OpenNewDialogOffersCancelOnlyWithShowCancel()
		{
			bool shown = true;
			OpenNewDialog without = new OpenNewDialog();
			without.ShowCancel = false;
			// This act only reads the button, so Ui.When closes the dialog with Abort afterwards.
			Ui.ShowModal(without, d => shown = Ui.Field<Button>(d, "closeButton").Visible);
			Assert.False(shown);

			OpenNewDialog with = new OpenNewDialog();
			with.ShowCancel = true;
			DialogResult result = Ui.ShowModal(with, d =>
			{
				shown = Ui.Field<Button>(d, "closeButton").Visible;
				// Esc clicks the form's CancelButton.
				Ui.Click((Button) d.CancelButton);
			});
			Assert.True(shown);
			Assert.Equal(DialogResult.Cancel, result);
			// Result 0 is what MainForm.OpenOrNew takes as Cancel, which keeps the current diary.
			Assert.Equal(0, with.result);
		}

		[Fact]
		public void SettingsDialogOkTakesParametersSaveOptionsAndEncryptionBack()
		{
			SettingsDialog dlg = new SettingsDialog(false, null, FontName, 10, Color.Black, Color.White, "", "", "", false, 3);
			DialogResult result = Ui.ShowModal(dlg, d =>
			{
				Ui.Field<TextBox>(d, "textBox2").Text = "Weight";
				Ui.Field<TextBox>(d, "textBox3").Text = "Pulse";
				Ui.Field<TextBox>(d, "textBox4").Text = "Sleep";
				Ui.Field<ComboBox>(d, "saveDropDown").SelectedIndex = 1;
				Ui.Field<CheckBox>(d, "checkBox1").Checked = true;
				// Ticking checkBox2 opens a NewPasswordDialog modally, so its handler is scheduled
				// first; the click returns only after that dialog has closed.
				Ui.When<NewPasswordDialog>(p =>
				{
					Ui.Field<TextBox>(p, "textBox1").Text = "secret";
					Ui.Field<TextBox>(p, "textBox2").Text = "secret";
					Ui.Click((Button) p.AcceptButton);
				});
				Ui.Click(Ui.Field<CheckBox>(d, "checkBox2"));
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.Equal(DialogResult.OK, result);
			Assert.Equal(new string[] { "Weight", "Pulse", "Sleep" }, new string[] { dlg.par1, dlg.par2, dlg.par3 });
			Assert.Equal(1, dlg.saveInterval);
			Assert.True(dlg.autoSave);
			Assert.True(dlg.encrypted);
			Assert.Equal("secret", dlg.password);
		}

		[Fact]
		public void SettingsDialogUnticksEncryptionWhenThePasswordIsCancelled()
		{
			SettingsDialog dlg = new SettingsDialog(false, null, FontName, 10, Color.Black, Color.White, "", "", "", false, 3);
			Ui.ShowModal(dlg, d =>
			{
				Ui.When<NewPasswordDialog>(p => Ui.Click(Ui.Field<Button>(p, "cancelButton")));
				Ui.Click(Ui.Field<CheckBox>(d, "checkBox2"));
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.False(dlg.encrypted);
			Assert.Null(dlg.password);
		}

		[Fact]
		public void SettingsDialogShowsThePickedColourOnItsButton()
		{
			SettingsDialog dlg = new SettingsDialog(false, null, FontName, 10, Color.Black, Color.White, "", "", "", false, 3);
			Ui.ShowModal(dlg, d =>
			{
				// The colour button opens the palette modally, and the yellow cell's click closes
				// it with OK. The settings dialog is then left open and closed with Abort, yet the
				// picked colour is already in bgColor and on the button.
				Ui.When<ColorPaletteDialog>(p => Ui.Click(Cell(p, Color.Yellow)));
				Ui.Click(Ui.Field<ColorButton>(d, "bgColorButton"));
			});
			Assert.Equal(Color.Yellow, dlg.bgColor);
			Assert.Equal(Color.Yellow, Ui.Field<ColorButton>(dlg, "bgColorButton").CenterColor);
			Assert.Equal(Color.Black, dlg.textColor);
		}

		[Fact]
		public void ColorPaletteOpensAtThePointAndCancelPicksNothing()
		{
			ColorPaletteDialog palette = new ColorPaletteDialog(120, 80);
			Point location = Point.Empty;
			DialogResult result = Ui.ShowModal(palette, p =>
			{
				location = p.Location;
				Ui.Click((Button) p.CancelButton);
			});
			Assert.Equal(new Point(120, 80), location);
			Assert.Equal(DialogResult.Cancel, result);
			// Cancel never reaches the cell handler, so Color keeps its default, Color.Empty.
			Assert.Equal(Color.Empty, palette.Color);
		}

		[Fact]
		public void InsertOptionsDialogWritesTheTextsOnlyOnOk()
		{
			string[] texts = { "one", "", "", "", "", "", "", "", "", "" };
			// The dialog is handed the caller's own array, so its contents show whether anything
			// was written back.
			InsertOptionsDialog cancelled = new InsertOptionsDialog(texts, false, false, false, FontName, 10, Color.Black, Color.White);
			Ui.ShowModal(cancelled, d =>
			{
				Ui.Field<TextBox[]>(d, "textBox")[0].Text = "changed";
				Ui.Click(Ui.Field<Button>(d, "cancelButton"));
			});
			Assert.Equal("one", texts[0]);

			InsertOptionsDialog dlg = new InsertOptionsDialog(texts, false, false, false, FontName, 10, Color.Black, Color.White);
			Ui.ShowModal(dlg, d =>
			{
				Ui.Field<TextBox[]>(d, "textBox")[0].Text = "first";
				Ui.Field<TextBox[]>(d, "textBox")[9].Text = "tenth";
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.Equal("first", texts[0]);
			Assert.Equal("tenth", texts[9]);
		}

		[Fact]
		public void InsertOptionsDialogStyleTogglesSetTheFontStyle()
		{
			string[] texts = { "", "", "", "", "", "", "", "", "", "" };
			InsertOptionsDialog dlg = new InsertOptionsDialog(texts, true, false, false, FontName, 10, Color.Black, Color.White);
			Assert.Equal(FontStyle.Bold, dlg.font.Style);
			// Ui.Click calls OnClick directly, so the toggles work without showing the dialog or
			// running a message loop.
			Ui.Click(Ui.Field<CheckBox>(dlg, "checkBox1"));
			Ui.Click(Ui.Field<CheckBox>(dlg, "checkBox3"));
			Assert.False(dlg.bold);
			Assert.True(dlg.underline);
			Assert.Equal(FontStyle.Underline, dlg.font.Style);
		}
	}
}

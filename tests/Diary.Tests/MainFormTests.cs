/*
 * MainForm instances are built but never shown, so the Open/New prompt tied to Shown never runs;
 * the tests drive the diary through SetDiary, OpenDiary, Save and the menu items. Each test gets
 * its own temporary file, made when the class is built and deleted in Dispose, as xUnit makes a
 * new instance for each test. Menu dialogs are answered by a Ui.When scheduled before
 * PerformClick, and Ui.Rethrow afterwards surfaces failures raised while the dialog was handled.
 */
using System;
using System.Collections;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using Xunit;

namespace Diary.Tests
{
	public class MainFormTests : IDisposable
	{
		string file = Path.GetTempFileName();

		public void Dispose()
		{
			File.Delete(file);
		}

		/// <summary>
		/// Menus are indexed in build order: 0 File, 1 Options, 2 Insert, 3 Help; under Options,
		/// Settings is 0 and Insert Settings is 1.
		/// </summary>
		static MenuItem Item(MainForm form, int menu, int item)
		{
			return form.Menu.MenuItems[menu].MenuItems[item];
		}

		static string Today(MainForm form)
		{
			return form.calendar.SelectionStart.ToString("yyyy-MM-dd");
		}

		[Fact]
		public void ASavedDiaryOpensAgainWithItsEntriesAndPictures()
		{
			MainForm form = new MainForm();
			ArrayList entries = new ArrayList();
			entries.Add(new Entry(Today(form), @"{\rtf1 old}", "p1.jpg", "p2.jpg", "p3.jpg"));
			entries.Add(new Entry("2020-01-02", @"{\rtf1 other}", null, null, null));
			ArrayList pictures = new ArrayList();
			pictures.Add("p1.jpg");
			form.SetDiary(file, new Data(entries, pictures), null);
			// SetDiary shows the selected day, which is the entry just made, so its RTF reads back
			// as the plain text old.
			Assert.Equal("old", form.editor.Text);
			form.editor.Text = "today";
			// StoreDay replaces only the text of today's entry; its three pictures, the other
			// entry and the picture list must come through the save unchanged.
			form.Save();

			MainForm other = new MainForm();
			Assert.True(other.OpenDiary(file));
			Assert.Equal("today", other.editor.Text);
			Data data = MainForm.ReadDiary(file, null);
			Entry shown = (Entry) data.Entries[0];
			Assert.Equal(new string[] { Today(form), "p1.jpg", "p2.jpg", "p3.jpg" },
				new string[] { shown.Date, shown.P1, shown.P2, shown.P3 });
			Assert.Equal(@"{\rtf1 other}", ((Entry) data.Entries[1]).Text);
			Assert.Equal(new object[] { "p1.jpg" }, data.Pictures.ToArray());
		}

		[Fact]
		public void AnEncryptedDiaryOpensWithItsPasswordAndStaysEncrypted()
		{
			MainForm form = new MainForm();
			form.SetDiary(file, new Data(new ArrayList(), new ArrayList()), "secret");
			form.editor.Text = "hidden";
			form.Save();
			// The file is a salt followed by ciphertext, so reading it as XML, or decrypting it
			// with another password, is expected to fail.
			Assert.ThrowsAny<Exception>(() => MainForm.ReadDiary(file, null));
			Assert.ThrowsAny<Exception>(() => MainForm.ReadDiary(file, "wrong"));

			MainForm other = new MainForm();
			// OpenDiary first reads without a password; that read fails, and with no password
			// tried yet it opens PasswordDialog without the wrong-password message.
			Ui.When<PasswordDialog>(d =>
			{
				Ui.Field<TextBox>(d, "textBox1").Text = "secret";
				Ui.Click((Button) d.AcceptButton);
			});
			Assert.True(other.OpenDiary(file));
			Ui.Rethrow();
			Assert.Equal("hidden", other.editor.Text);
			// SetDiary kept the password from the read, so this save must write an encrypted file
			// again.
			other.Save();
			Assert.ThrowsAny<Exception>(() => MainForm.ReadDiary(file, null));
			Assert.Single(MainForm.ReadDiary(file, "secret").Entries);
		}

		[Fact]
		public void SettingsSetTheEditorAndTheSaveTimer()
		{
			MainForm form = new MainForm();
			Ui.When<SettingsDialog>(d =>
			{
				ComboBox sizes = Ui.Field<ComboBox>(d, "fontSizeDropDown");
				sizes.SelectedIndex = sizes.FindStringExact("14");
				d.textColor = Color.Navy;
				d.bgColor = Color.Linen;
				Ui.Field<ComboBox>(d, "saveDropDown").SelectedIndex = 1;
				Ui.Click((Button) d.AcceptButton);
			});
			Item(form, 1, 0).PerformClick();
			Ui.Rethrow();
			Assert.Equal(14, form.editor.Font.Size);
			Assert.Equal(Color.Navy, form.editor.ForeColor);
			Assert.Equal(Color.Linen, form.editor.BackColor);
			Assert.True(form.saveTimer.Enabled);
			Assert.Equal(5 * 60000, form.saveTimer.Interval);

			Ui.When<SettingsDialog>(d =>
			{
				Ui.Field<ComboBox>(d, "saveDropDown").SelectedIndex = 3;
				Ui.Click((Button) d.AcceptButton);
			});
			Item(form, 1, 0).PerformClick();
			Ui.Rethrow();
			Assert.False(form.saveTimer.Enabled);
		}

		[Fact]
		public void OnCalendarClickSavesOnAChangeOfDay()
		{
			MainForm form = new MainForm();
			Ui.When<SettingsDialog>(d =>
			{
				Ui.Field<CheckBox>(d, "checkBox1").Checked = true;
				Ui.Click((Button) d.AcceptButton);
			});
			Item(form, 1, 0).PerformClick();
			Ui.Rethrow();
			form.SetDiary(file, new Data(new ArrayList(), new ArrayList()), null);
			string today = Today(form);
			form.editor.Text = "written today";
			// Changing the day stores today's text as a new entry, clears the editor for the empty
			// next day and, with autosave on, writes the file.
			form.calendar.SetDate(form.calendar.SelectionStart.AddDays(1));

			Assert.Equal("", form.editor.Text);
			Data data = MainForm.ReadDiary(file, null);
			Assert.Equal(today, ((Entry) data.Entries[0]).Date);
		}

		[Fact]
		public void InsertPutsTheSnippetAtTheCaretInTheInsertFontAndColour()
		{
			MainForm form = new MainForm();
			Ui.When<InsertOptionsDialog>(d =>
			{
				Ui.Field<TextBox[]>(d, "textBox")[2].Text = "Hello";
				Ui.Click(Ui.Field<CheckBox>(d, "checkBox1"));
				ComboBox sizes = Ui.Field<ComboBox>(d, "fontSizeDropDown");
				sizes.SelectedIndex = sizes.FindStringExact("14");
				// The dialog is handed MainForm's own snippet array, so OK writes Hello into its
				// third slot; checkBox1 turns bold on and blue is set straight on the dialog's
				// field.
				d.textColor = Color.Blue;
				Ui.Click((Button) d.AcceptButton);
			});
			Item(form, 1, 1).PerformClick();
			Ui.Rethrow();
			form.editor.Text = "ab";
			form.editor.Select(1, 0);
			Item(form, 2, 2).PerformClick();

			Assert.Equal("aHellob", form.editor.Text);
			form.editor.Select(1, 5);
			// ARGB values are compared because Color equality also compares names, and the
			// editor's selection colour need not be the named Blue.
			Assert.Equal(Color.Blue.ToArgb(), form.editor.SelectionColor.ToArgb());
			Assert.True(form.editor.SelectionFont.Bold);
			Assert.Equal(14, form.editor.SelectionFont.Size);
		}
	}
}

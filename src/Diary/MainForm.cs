using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Security.Cryptography;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace Diary
{
	/// <summary>
	/// The main window: a calendar and an editor for the chosen day's entry. It joins the dialogs
	/// and keeps the diary in a Data object, saved as XML and encrypted when the settings say so.
	/// </summary>
	public class MainForm : Form
	{
		internal MonthCalendar calendar = new MonthCalendar();
		internal RichTextBox editor = new RichTextBox();
		internal Timer saveTimer = new Timer();
		private MainMenu mainMenu = new MainMenu();
		private Data data;
		private string fileName;
		private DateTime shownDay;
		private string par1 = "", par2 = "", par3 = "";
		private bool autoSave = false;
		private int saveInterval = 3;
		private bool encrypted = false;
		private string password;
		private string[] insertText = { "", "", "", "", "", "", "", "", "", "" };
		private bool bold, italic, underline;
		private string insertFontName;
		private int insertFontSize;
		private Color insertColor = Color.Black;

		[STAThread]
		static void Main()
		{
			// The program has no registration, so the splash screen runs as unregistered.
			Application.Run(new SplashScreen(false));
			Application.Run(new MainForm());
		}

		public MainForm()
		{
			Text = "Diary";
			Size = new Size(660, 420);
			Menu = mainMenu;
			CenterToScreen();

			MenuItem fileMenu = mainMenu.MenuItems.Add("&File");
			fileMenu.MenuItems.Add("&Open/New Diary...", new EventHandler(openNewItem_Click));
			fileMenu.MenuItems.Add("E&xit", new EventHandler(exitItem_Click));
			MenuItem optionsMenu = mainMenu.MenuItems.Add("&Options");
			optionsMenu.MenuItems.Add("&Settings...", new EventHandler(settingsItem_Click));
			optionsMenu.MenuItems.Add("&Insert Settings...", new EventHandler(insertSettingsItem_Click));
			MenuItem insertMenu = mainMenu.MenuItems.Add("&Insert");
			for (int i=0; i<10; i++)
				insertMenu.MenuItems.Add("Text " + (i+1), new EventHandler(insertItem_Click));
			MenuItem helpMenu = mainMenu.MenuItems.Add("&Help");
			helpMenu.MenuItems.Add("&About...", new EventHandler(aboutItem_Click));

			calendar.Location = new Point(5, 5);
			calendar.MaxSelectionCount = 1;
			// Mono's calendar leaves out its days with the default 8.25 pt font, and draws them at 8 pt.
			calendar.Font = new Font(calendar.Font.Name, 8);
			calendar.DateChanged += new DateRangeEventHandler(calendar_DateChanged);
			Controls.Add(calendar);

			editor.Location = new Point(calendar.Right + 5, 5);
			editor.Size = new Size(ClientSize.Width - calendar.Right - 10, ClientSize.Height - 10);
			editor.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
			editor.ForeColor = Color.Black;
			editor.BackColor = Color.White;
			Controls.Add(editor);

			insertFontName = editor.Font.Name;
			insertFontSize = (int) editor.Font.Size;
			shownDay = calendar.SelectionStart.Date;

			saveTimer.Tick += new EventHandler(saveTimer_Tick);
			Shown += new EventHandler(MainForm_Shown);
			Closing += new CancelEventHandler(MainForm_Closing);
		}

		private void MainForm_Shown(Object sender, EventArgs e)
		{
			OpenOrNew(false);
		}

		private void MainForm_Closing(Object sender, CancelEventArgs e)
		{
			Save();
		}

		private void openNewItem_Click(Object sender, EventArgs e)
		{
			OpenOrNew(true);
		}

		private void exitItem_Click(Object sender, EventArgs e)
		{
			Close();
		}

		/// <summary>
		/// Asks Open or New until a diary is opened or made. A cancelled file dialog brings the
		/// chooser back. With showCancel true the chooser has Cancel, which keeps the current diary.
		/// </summary>
		private void OpenOrNew(bool showCancel)
		{
			while (true)
			{
				OpenNewDialog dlg = new OpenNewDialog();
				dlg.ShowCancel = showCancel;
				dlg.ShowDialog();
				int result = dlg.result;
				dlg.Dispose();
				if (result == 0)
				{
					if (showCancel)
						return;
					continue;
				}

				FileDialog fileDialog;
				if (result == 1)
					fileDialog = new OpenFileDialog();
				else
					fileDialog = new SaveFileDialog();
				fileDialog.Filter = "Diary files (*.xml)|*.xml|All files (*.*)|*.*";
				if (fileDialog.ShowDialog() != DialogResult.OK)
					continue;

				Save();
				if (result == 2)
				{
					SetDiary(fileDialog.FileName, new Data(new ArrayList(), new ArrayList()), null);
					return;
				}
				if (OpenDiary(fileDialog.FileName))
					return;
			}
		}

		/// <summary>
		/// Opens a plain diary, or asks for the password of an encrypted one until it reads.
		/// Returns false when the password dialog is cancelled.
		/// </summary>
		internal bool OpenDiary(string fileName)
		{
			Data read = null;
			string pw = null;
			while (read == null)
			{
				try
				{
					read = ReadDiary(fileName, pw);
				}
				catch (Exception)
				{
					if (pw != null)
						MessageBox.Show("Wrong password!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					PasswordDialog dlg = new PasswordDialog(fileName);
					DialogResult answer = dlg.ShowDialog();
					pw = dlg.password;
					dlg.Dispose();
					if (answer != DialogResult.OK)
						return false;
				}
			}
			SetDiary(fileName, read, pw);
			return true;
		}

		/// <summary>
		/// Reads a diary file, decrypting it first when a password is given. Throws when the file
		/// does not read as a diary.
		/// </summary>
		internal static Data ReadDiary(string fileName, string password)
		{
			byte[] bytes = File.ReadAllBytes(fileName);
			if (password != null)
				bytes = Crypt(bytes, password, false);
			return (Data) new XmlSerializer(typeof(Data)).Deserialize(new MemoryStream(bytes));
		}

		/// <summary>
		/// An encrypted file is a 16-byte random salt and the Rijndael-encrypted XML. Key and IV
		/// are derived from the password and that salt.
		/// </summary>
		private static byte[] Crypt(byte[] bytes, string password, bool encrypt)
		{
			byte[] salt = new byte[16];
			if (encrypt)
				new RNGCryptoServiceProvider().GetBytes(salt);
			else
				Array.Copy(bytes, salt, 16);
			Rfc2898DeriveBytes keyBytes = new Rfc2898DeriveBytes(password, salt);
			Rijndael rijndael = Rijndael.Create();
			rijndael.Key = keyBytes.GetBytes(32);
			rijndael.IV = keyBytes.GetBytes(16);
			if (!encrypt)
				return rijndael.CreateDecryptor().TransformFinalBlock(bytes, 16, bytes.Length - 16);
			byte[] crypted = rijndael.CreateEncryptor().TransformFinalBlock(bytes, 0, bytes.Length);
			byte[] result = new byte[16 + crypted.Length];
			salt.CopyTo(result, 0);
			crypted.CopyTo(result, 16);
			return result;
		}

		/// <summary>
		/// Makes the diary current. It stays encrypted with the password it was read with.
		/// </summary>
		internal void SetDiary(string fileName, Data data, string password)
		{
			this.fileName = fileName;
			this.data = data;
			this.password = password;
			encrypted = password != null;
			Text = "Diary - " + Path.GetFileName(fileName);
			ShowDay(calendar.SelectionStart.Date);
		}

		/// <summary>
		/// Writes the shown day back into the diary and saves it, encrypted when the settings say so.
		/// </summary>
		internal void Save()
		{
			if (data == null)
				return;
			StoreDay();
			MemoryStream stream = new MemoryStream();
			new XmlSerializer(typeof(Data)).Serialize(stream, data);
			byte[] bytes = stream.ToArray();
			if (encrypted)
				bytes = Crypt(bytes, password, true);
			File.WriteAllBytes(fileName, bytes);
		}

		private static string DayText(DateTime day)
		{
			return day.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
		}

		private int FindEntry(string date)
		{
			for (int i=0; i<data.Entries.Count; i++)
				if (((Entry) data.Entries[i]).Date == date)
					return i;
			return -1;
		}

		/// <summary>
		/// Replaces the shown day's entry with the editor's text, keeping its pictures. A day
		/// without an entry gets one only when something was written.
		/// </summary>
		private void StoreDay()
		{
			int i = FindEntry(DayText(shownDay));
			if (i >= 0)
			{
				Entry entry = (Entry) data.Entries[i];
				entry.Text = editor.Rtf;
				data.Entries[i] = entry;
			}
			else if (editor.TextLength > 0)
				data.Entries.Add(new Entry(DayText(shownDay), editor.Rtf, null, null, null));
		}

		private void ShowDay(DateTime day)
		{
			shownDay = day;
			int i = FindEntry(DayText(day));
			if (i >= 0)
			{
				editor.Rtf = ((Entry) data.Entries[i]).Text;
				// Mono's Rtf ends every text with a paragraph mark, which reads back as one more
				// line: without this the entry would grow by a line each time it is shown.
				if (editor.Text.EndsWith("\n"))
				{
					editor.Select(editor.TextLength - 1, 1);
					editor.SelectedText = "";
				}
			}
			else
				editor.Clear();
		}

		private void calendar_DateChanged(Object sender, DateRangeEventArgs e)
		{
			if (data == null || e.Start.Date == shownDay)
				return;
			StoreDay();
			ShowDay(e.Start.Date);
			if (autoSave)
				Save();
		}

		private void saveTimer_Tick(Object sender, EventArgs e)
		{
			Save();
		}

		/// <summary>
		/// On OK takes back all the settings. saveInterval 0 to 2 saves every 1, 5 or 10 minutes,
		/// 3 only on shutdown.
		/// </summary>
		private void settingsItem_Click(Object sender, EventArgs e)
		{
			SettingsDialog dlg = new SettingsDialog(encrypted, password, editor.Font.Name, (int) editor.Font.Size,
				editor.ForeColor, editor.BackColor, par1, par2, par3, autoSave, saveInterval);
			if (dlg.ShowDialog() == DialogResult.OK)
			{
				editor.Font = new Font(dlg.standardFontName, dlg.standardFontSize);
				editor.ForeColor = dlg.textColor;
				editor.BackColor = dlg.bgColor;
				par1 = dlg.par1;
				par2 = dlg.par2;
				par3 = dlg.par3;
				autoSave = dlg.autoSave;
				encrypted = dlg.encrypted;
				password = dlg.password;
				saveInterval = dlg.saveInterval;
				saveTimer.Enabled = saveInterval < 3;
				if (saveInterval < 3)
					saveTimer.Interval = new int[] { 1, 5, 10 }[saveInterval] * 60000;
			}
			dlg.Dispose();
		}

		/// <summary>
		/// The snippets need no taking back: the dialog's OK writes them into insertText.
		/// </summary>
		private void insertSettingsItem_Click(Object sender, EventArgs e)
		{
			InsertOptionsDialog dlg = new InsertOptionsDialog(insertText, bold, italic, underline,
				insertFontName, insertFontSize, insertColor, editor.BackColor);
			if (dlg.ShowDialog() == DialogResult.OK)
			{
				bold = dlg.bold;
				italic = dlg.italic;
				underline = dlg.underline;
				insertFontName = dlg.insertFontName;
				insertFontSize = dlg.insertFontSize;
				insertColor = dlg.textColor;
			}
			dlg.Dispose();
		}

		/// <summary>
		/// Puts the menu item's snippet at the caret, then selects it to set its font and colour,
		/// since Mono ignores a font set on an empty selection.
		/// </summary>
		private void insertItem_Click(Object sender, EventArgs e)
		{
			string text = insertText[((MenuItem) sender).Index];
			FontStyle style = FontStyle.Regular;
			if (bold)
				style |= FontStyle.Bold;
			if (italic)
				style |= FontStyle.Italic;
			if (underline)
				style |= FontStyle.Underline;
			int start = editor.SelectionStart;
			editor.SelectedText = text;
			editor.Select(start, text.Length);
			editor.SelectionFont = new Font(insertFontName, insertFontSize, style);
			editor.SelectionColor = insertColor;
			editor.Select(start + text.Length, 0);
		}

		private void aboutItem_Click(Object sender, EventArgs e)
		{
			AboutDialog dlg = new AboutDialog(false);
			dlg.ShowDialog();
			dlg.Dispose();
		}
	}
}

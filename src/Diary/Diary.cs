/*
 * Defines the diary's data: a Data container with two untyped ArrayLists for entries and pictures,
 * and an Entry struct of five strings. XmlIncludeAttribute lets XmlSerializer handle Entry values
 * held in those lists.
 */
namespace Diary
{
	using System.Collections;
	using System.Windows;
	using System.Windows.Forms;
	using System.Xml.Serialization;
	
	//--------------------------------------------------------------------------------
	/// <summary>
	/// Holds the diary entries and pictures.
	/// </summary>
	[XmlIncludeAttribute(typeof(Entry))]
	public class Data
	{
		/// <summary>
		/// Stays null after the parameterless constructor until Entries is set or a list is passed
		/// in.
		/// </summary>
		private ArrayList entries;
		
		private ArrayList pictures;
		
		//--------------------------------------------------------------------------------
		public Data()
		{
		}
		
		//--------------------------------------------------------------------------------
		public Data(ArrayList entries, ArrayList pictures)
		{
			// Keeps the caller's list references as given, so later changes to those lists show up
			// here.
			this.entries = entries;
			this.pictures = pictures;
		}
		
		//--------------------------------------------------------------------------------
		public ArrayList Entries
		{
			get { return entries; }
			set { entries = value; }
		}
		
		//--------------------------------------------------------------------------------
		public ArrayList Pictures
		{
			get { return pictures; }
			set { pictures = value; }
		}
	}
	
	//--------------------------------------------------------------------------------
	public struct Entry
	{
		/// <summary>
		/// Entry is a value type, so it is boxed when stored in the ArrayList; changing a copy read
		/// back out does not alter the stored item.
		/// </summary>
		public string Date;
		
		public string Text;
		
		public string P1;
		
		public string P2;
		
		public string P3;
		
		//--------------------------------------------------------------------------------
		public Entry(string date, string text, string p1, string p2, string p3)
		{
			this.Date = date;
			this.Text = text;
			this.P1 = p1;
			this.P2 = p2;
			this.P3 = p3;
		}
	}
}

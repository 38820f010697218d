/*
 * Checks the rows that show a format and its data. It also builds the whole window over a
 * temporary folder with the test plug-in, and checks that a language edit saved with the button
 * reaches the next window.
 */
using System.IO;
using System.Linq;
using System.Windows.Forms;

using Formats;
using PELBEDOR.SubtitlesMaker.FormatsBase;
using Xunit;

namespace DortaVia.Tests
{
	public class MainWindowTests
	{
		/// <summary>
		/// Gives the text of every column, where the first sub-item is the row's own text.
		/// </summary>
		private static string[] Columns(ListViewItem row)
		{
			return row.SubItems.Cast<ListViewItem.ListViewSubItem>().Select(subItem => subItem.Text).ToArray();
		}

		private static InterfaceLanguage Language(MainDortaVia window)
		{
			// The window has only one PropertyGrid, and its SelectedObject is the window's
			// InterfaceLanguage.
			return (InterfaceLanguage)window.Controls.OfType<PropertyGrid>().Single().SelectedObject;
		}

		[Fact]
		public void FormatRowsShowTheFormatAndItsData()
		{
			// Yes and No are how HasData and HasFrameRate are shown, which are true and false for
			// TestFormat.
			string[] columns = { "Test format", "tst", "Yes", "No" };
			SubtitleFormatListViewItem row = new SubtitleFormatListViewItem(new Formatwrapper(typeof(TestFormat)));
			Assert.Equal(columns, Columns(row));
			// Setting SubtitleFormat again must replace the columns, not add to them, so the same
			// four come back.
			row.SubtitleFormat = new Formatwrapper(typeof(TestFormat));
			Assert.Equal(columns, Columns(row));
			Assert.Equal(new[] { "Title", "Value" }, Columns(new SubtitleFormatDataListViewItem(new SubtitleData("Title") { Value = "Value" })));
		}

		[Fact]
		public void TheWindowListsThePluginsAndKeepsASavedText()
		{
			MainDortaVia.ApplicationStartupDirectory = TestFormat.NewFolder(false);
			// The plug-in folder is moved in as Formats under the startup folder, the path the
			// constructor scans.
			Directory.Move(TestFormat.NewFolder(true), Path.Combine(MainDortaVia.ApplicationStartupDirectory, "Formats"));
			using (MainDortaVia window = new MainDortaVia())
			{
				window.Show();
				// The two lists are told apart by column count: four for formats and two for data.
				ListView formats = window.Controls.OfType<ListView>().Single(list => list.Columns.Count == 4);
				ListView data = window.Controls.OfType<ListView>().Single(list => list.Columns.Count == 2);
				Assert.Equal(new[] { "Test format", "tst", "Yes", "No" }, Columns(formats.Items.Cast<ListViewItem>().Single()));
				// Selecting the row fills the data list with TestFormat's single Title entry, "My
				// film".
				formats.Items[0].Selected = true;
				Assert.Equal(new[] { "Title", "My film" }, Columns(data.Items.Cast<ListViewItem>().Single()));

				Language(window).NameDialog_Title = "Edited";
				Button save = window.Controls.OfType<Button>().Single();
				// The ampersand marks the button's access key.
				Assert.Equal("&Save", save.Text);
				save.PerformClick();
			}
			// A new window loads the file the button saved in the same startup folder, so the
			// edited title comes back.
			using (MainDortaVia next = new MainDortaVia())
				Assert.Equal("Edited", Language(next).NameDialog_Title);
		}
	}
}

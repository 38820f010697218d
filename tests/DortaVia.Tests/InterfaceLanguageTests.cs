using System.IO;

using Xunit;

namespace DortaVia.Tests
{
	public class InterfaceLanguageTests
	{
		/// <summary>
		/// xUnit builds a new instance for each test, so each test gets its own empty startup
		/// folder.
		/// </summary>
		public InterfaceLanguageTests()
		{
			MainDortaVia.ApplicationStartupDirectory = TestFormat.NewFolder(false);
		}

		[Fact]
		public void LoadBringsBackWhatSaveWrote()
		{
			new InterfaceLanguage("Test") { NameDialog_Title = "Name?", TranslatedBy = "Tester", RightToLeftLayout = RightToLeftLanguage.Yes }.Save();
			InterfaceLanguage loaded = new InterfaceLanguage("Test");
			loaded.Load();
			Assert.True(loaded.Ok());
			Assert.Equal("Name?", loaded.NameDialog_Title);
			Assert.Equal("Tester", loaded.TranslatedBy);
			Assert.Equal(RightToLeftLanguage.Yes, loaded.RightToLeftLayout);
		}

		[Fact]
		public void AFileOfVersion1000IsRefused()
		{
			string version = MainDortaVia.AssemblyVersion;
			MainDortaVia.AssemblyVersion = "1.0.0.0";
			try
			{
				new InterfaceLanguage("Old") { Public_Text = "Old text" }.Save();
			}
			finally
			{
				MainDortaVia.AssemblyVersion = version;
			}
			InterfaceLanguage loaded = new InterfaceLanguage("Old");
			loaded.Load();
			// When the file is refused, Load keeps the default text "Text" and not the saved one.
			Assert.False(loaded.Ok());
			Assert.Equal("Text", loaded.Public_Text);
		}

		[Fact]
		public void SettingLanguageNameMovesTheFileAndAMissingFileIsNotOk()
		{
			// Setting LanguageName before Save makes the file go under Renamed, so no file for
			// Test exists and loading Test is not Ok.
			new InterfaceLanguage("Test") { LanguageName = "Renamed", Public_Text = "Renamed text" }.Save();
			InterfaceLanguage missing = new InterfaceLanguage("Test");
			missing.Load();
			Assert.False(missing.Ok());
			InterfaceLanguage renamed = new InterfaceLanguage("Renamed");
			renamed.Load();
			Assert.True(renamed.Ok());
			Assert.Equal("Renamed text", renamed.Public_Text);
		}

		[Fact]
		public void ChangePathPointsSaveAndLoadAtAnotherFile()
		{
			string file = Path.Combine(MainDortaVia.ApplicationStartupDirectory, "other.xml");
			InterfaceLanguage saved = new InterfaceLanguage("Test");
			saved.ChangePath(file);
			saved.Save();
			// The object is built as Other but reads back Test, which shows that the name comes
			// from the file ChangePath points at.
			InterfaceLanguage loaded = new InterfaceLanguage("Other");
			loaded.ChangePath(file);
			loaded.Load();
			Assert.True(loaded.Ok());
			Assert.Equal("Test", loaded.LanguageName);
		}
	}
}

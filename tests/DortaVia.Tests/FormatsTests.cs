/*
 * Checks that MainFormats.AvailableFormats wraps each plug-in of a folder in a Formatwrapper that
 * carries its attribute's extension, descriptions and flags, and that a folder with no plug-in
 * gives an empty array.
 */
using System.IO;

using Formats;
using Xunit;

namespace DortaVia.Tests
{
	public class FormatsTests
	{
		[Fact]
		public void AvailableFormatsWrapsEachPluginTypeOfTheFolder()
		{
			Formatwrapper format = Assert.Single(new MainFormats().AvailableFormats(TestFormat.NewFolder(true)));
			Assert.Equal("tst", format.Extension);
			Assert.Equal("Test format", format.ExtensionDescription);
			Assert.Equal("A format of the tests' own", format.Description);
			Assert.True(format.HasData);
			Assert.False(format.HasFrameRate);
			// Type names are compared, not Type objects, because the instance comes from the copy
			// of this assembly in the temporary folder.
			Assert.Equal(typeof(TestFormat).FullName, format.SubtitleFormat.GetType().FullName);
		}

		[Fact]
		public void AFolderWithoutPluginsGivesAnEmptyArray()
		{
			// A fresh empty folder has no Formats subfolder, so this path does not exist at all.
			Assert.Empty(new MainFormats().AvailableFormats(Path.Combine(TestFormat.NewFolder(false), "Formats")));
		}
	}
}

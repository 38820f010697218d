using System.Collections.Generic;
using System.IO;
using System.Text;

using PELBEDOR.SubtitlesMaker.FormatsBase;
using Xunit;

// The tests share MainDortaVia.ApplicationStartupDirectory, so they run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace DortaVia.Tests
{
	/// <summary>
	/// The tests' own plug-in: this assembly, copied into a folder, is a plug-in DLL.
	/// </summary>
	[SubtitleFormatAttr("tst", "Test format", "A format of the tests' own", true, false)]
	public class TestFormat : ISubtitleFormat
	{
		private List<SubtitleData> _DataVerablas = new List<SubtitleData> { new SubtitleData("Title") { Value = "My film" } };

		public PELBEDORSubtitle Times { get; set; }
		public void Save(string FilePath, Encoding WriteEncoding) { }
		public void Load(string FilePath) { }
		public bool IsItMe { get { return false; } }
		public double FrameRate { get; set; }
		public double[] FrameRates { get { return new double[0]; } }
		public List<SubtitleData> DataVerablas { get { return _DataVerablas; } }

		/// <summary>
		/// A new empty folder, holding a copy of this assembly when withPlugin is true.
		/// </summary>
		public static string NewFolder(bool withPlugin)
		{
			string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
			Directory.CreateDirectory(folder);
			if (withPlugin)
				File.Copy(typeof(TestFormat).Assembly.Location, Path.Combine(folder, "DortaVia.Tests.dll"));
			return folder;
		}
	}
}

using System.Collections.Generic;
using System.IO;
using System.Text;

using PELBEDOR.SubtitlesMaker.FormatsBase;

namespace TextFormat
{
	/// <summary>
	/// An example subtitle format: plain text whose first line is the title, then one subtitle a
	/// line, its start, end, duration and text separated by tabs.
	/// </summary>
	[SubtitleFormatAttr("txt", "Tab separated text", "One subtitle a line: start, end, duration and text, separated by tabs", true, false)]
	public class TabSeparatedText : ISubtitleFormat
	{
		private PELBEDORSubtitle _Times = new PELBEDORSubtitle();
		private List<SubtitleData> _DataVerablas = new List<SubtitleData> { new SubtitleData("Title") };
		private bool _IsItMe;

		public PELBEDORSubtitle Times
		{
			get { return _Times; }
			set { _Times = value; }
		}

		public void Save(string FilePath, Encoding WriteEncoding)
		{
			using (StreamWriter writer = new StreamWriter(FilePath, false, WriteEncoding))
			{
				writer.WriteLine(_DataVerablas[0].Value);
				for (int i = 0; i < _Times.Texts.Count; i++)
					writer.WriteLine(string.Join("\t", _Times.StartTimes[i], _Times.EndTimes[i], _Times.Durations[i], _Times.Texts[i]));
			}
		}

		public void Load(string FilePath)
		{
			string[] lines = File.ReadAllLines(FilePath);
			_Times = new PELBEDORSubtitle();
			_IsItMe = true;
			_DataVerablas[0].Value = lines.Length > 0 ? lines[0] : "";
			for (int i = 1; i < lines.Length; i++)
			{
				string[] parts = lines[i].Split('\t');
				// A line of another shape is left out, so the four lists stay aligned.
				if (parts.Length != 4)
				{
					_IsItMe = false;
					continue;
				}
				_Times.StartTimes.Add(parts[0]);
				_Times.EndTimes.Add(parts[1]);
				_Times.Durations.Add(parts[2]);
				_Times.Texts.Add(parts[3]);
			}
		}

		public bool IsItMe
		{
			get { return _IsItMe; }
		}

		public double FrameRate { get; set; }

		public double[] FrameRates
		{
			get { return new double[0]; }
		}

		public List<SubtitleData> DataVerablas
		{
			get { return _DataVerablas; }
		}
	}
}

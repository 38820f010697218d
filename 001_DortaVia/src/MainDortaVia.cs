using System;
using System.IO;
using System.Windows.Forms;

using Formats;
using PELBEDOR.SubtitlesMaker.FormatsBase;

namespace DortaVia
{
	/// <summary>
	/// The program's start and main window: the subtitle formats found in the Formats folder, the
	/// data of the selected format, and the interface language in a property grid with its Save
	/// button.
	/// </summary>
	public class MainDortaVia : Form
	{
		/// <summary>
		/// The program's folder, with Languages and Formats beneath it. A field, so that a test can
		/// point it at another folder.
		/// </summary>
		public static string ApplicationStartupDirectory = Application.StartupPath;
		/// <summary>
		/// Written into each language file as its Version.
		/// </summary>
		public static string AssemblyVersion = typeof(MainDortaVia).Assembly.GetName().Version.ToString();

		private InterfaceLanguage _Language = new InterfaceLanguage("English");
		private ListView _FormatsList = new ListView { View = View.Details, Dock = DockStyle.Top, FullRowSelect = true, MultiSelect = false, HideSelection = false };
		private ListView _DataList = new ListView { View = View.Details, Dock = DockStyle.Top };

		public MainDortaVia()
		{
			// No file yet, or one refused as an older format: the defaults are written.
			_Language.Load();
			if (!_Language.Ok())
				_Language.Save();

			Text = "DortaVia";
			Size = new System.Drawing.Size(800, 600);
			_FormatsList.Columns.Add("Format", 250);
			_FormatsList.Columns.Add("Extension", 100);
			_FormatsList.Columns.Add("Data", 60);
			_FormatsList.Columns.Add("Frame rate", 80);
			foreach (Formatwrapper format in new MainFormats().AvailableFormats(Path.Combine(ApplicationStartupDirectory, "Formats")))
				_FormatsList.Items.Add(new SubtitleFormatListViewItem(format));
			_FormatsList.SelectedIndexChanged += FormatsList_SelectedIndexChanged;

			_DataList.Columns.Add("Name", 150);
			_DataList.Columns.Add("Value", 250);

			Button saveButton = new Button { Text = _Language.PublicButton_Save, Dock = DockStyle.Bottom };
			saveButton.Click += delegate { _Language.Save(); };

			// Docked controls are laid out from the last added, so the grid, added first, fills
			// what the others leave.
			Controls.AddRange(new Control[] { new PropertyGrid { SelectedObject = _Language, Dock = DockStyle.Fill }, saveButton, _DataList, _FormatsList });
		}

		private void FormatsList_SelectedIndexChanged(object sender, EventArgs e)
		{
			_DataList.Items.Clear();
			if (_FormatsList.SelectedItems.Count == 0)
				return;
			foreach (SubtitleData data in ((SubtitleFormatListViewItem)_FormatsList.SelectedItems[0]).SubtitleFormat.SubtitleFormat.DataVerablas)
				_DataList.Items.Add(new SubtitleFormatDataListViewItem(data));
		}

		[STAThread]
		static void Main()
		{
			Application.Run(new MainDortaVia());
		}
	}
}

/*
 * Wraps subtitle formats and their name/value data as WinForms list rows, filling each row's text
 * and subitems from the wrapped object at construction and again whenever its property is set.
 * Format rows show the description, then the extension, then Yes/No columns for HasData and
 * HasFrameRate; data rows show the name, then the value. The interfaces expose only the wrapped
 * object, so callers can swap it and have the row rebuilt.
 */
using System.Windows.Forms;

using Formats;
using PELBEDOR.SubtitlesMaker.FormatsBase;

namespace DortaVia
{
	public class SubtitleFormatListViewItem : ListViewItem, ISubtitleFormatListViewItem
	{
		private Formatwrapper _SubtitleFormat;

		public SubtitleFormatListViewItem(Formatwrapper SubtitleFormat)
		{
			_SubtitleFormat = SubtitleFormat;
			SubItems.Clear();
			Text = _SubtitleFormat.ExtensionDescription;
			SubItems.Add(_SubtitleFormat.Extension);
			// The flags appear as literal Yes/No strings, the same text the setter produces with
			// its ternaries.
			if (_SubtitleFormat.HasData)
				SubItems.Add("Yes");
			else
				SubItems.Add("No");
			if (_SubtitleFormat.HasFrameRate)
				SubItems.Add("Yes");
			else
				SubItems.Add("No");
		}

		public Formatwrapper SubtitleFormat
		{
			get { return _SubtitleFormat; }
			set
			{
				_SubtitleFormat = value;
				// Clearing first keeps the columns from piling up on repeated sets; they are added
				// back in the constructor's order.
				SubItems.Clear();
				Text = _SubtitleFormat.ExtensionDescription;
				SubItems.Add(_SubtitleFormat.Extension);
				SubItems.Add(_SubtitleFormat.HasData ? "Yes" : "No");
				SubItems.Add(_SubtitleFormat.HasFrameRate ? "Yes" : "No");
			}
		}

	}

	public class SubtitleFormatDataListViewItem : ListViewItem, ISubtitleFormatDataListViewItem
	{
		private SubtitleData _SubtitleFormatData;

		public SubtitleFormatDataListViewItem(SubtitleData Data)
		{

			_SubtitleFormatData = Data;
			SubItems.Clear();
			Text = _SubtitleFormatData.Name;
			SubItems.Add(_SubtitleFormatData.Value);

		}

		public SubtitleData SubtitleFormatData
		{
			get { return _SubtitleFormatData; }
			set
			{
				_SubtitleFormatData = value;
				// Clearing before refilling stops repeated sets from appending extra columns.
				SubItems.Clear();
				Text = _SubtitleFormatData.Name;
				SubItems.Add(_SubtitleFormatData.Value);

			}
		}
	}

	public interface ISubtitleFormatListViewItem
	{
		Formatwrapper SubtitleFormat { get; set; }
	}

	public interface ISubtitleFormatDataListViewItem
	{
		SubtitleData SubtitleFormatData { get; set; }
	}
}

/*
 * Finds the types that UnitManager reports for a folder under ISubtitleFormat and wraps each one
 * in a Formatwrapper. The wrapper creates an instance of the type and reads its SubtitleFormatAttr
 * once. Its properties then return that instance and the attribute's metadata.
 */
using System;
using Melderen.Utilities.UnitManagement;
using System.Reflection;
using PELBEDOR.SubtitlesMaker.FormatsBase;

namespace Formats
{
    public class MainFormats
    {
        UnitManager UM = new UnitManager();

        public Formatwrapper[] AvailableFormats(string FolderPath)
        {
            // A null search result becomes an empty array, so callers can loop over the result
            // without checking for null.
            if (UM.FindUnits(FolderPath, typeof(ISubtitleFormat)) == null) return new Formatwrapper[0];
            Type[] types = UM.FindUnits(FolderPath, typeof(ISubtitleFormat));
            Formatwrapper[] formats = new Formatwrapper[types.Length];

            for (int i = 0; i < types.Length; i++)
            {
                // Wrappers keep the order of the returned types, one per type.
                formats[i] = new Formatwrapper(types[i]);
            }
            return formats;
        }
    }

    public class Formatwrapper
    {
        #region Definitions

        ISubtitleFormat _SubtitleFormat;
        /// <summary>
        /// Null when the concrete type does not itself carry SubtitleFormatAttr, because the lookup
        /// passes false and ignores inherited attributes; the metadata getters then throw
        /// NullReferenceException.
        /// </summary>
        SubtitleFormatAttr Attrs;

        #endregion

        // ctor
        public Formatwrapper(Type SubtitleFormat)
        {
            // The instance is created by full name through the type's own assembly using its
            // public parameterless constructor.
            this._SubtitleFormat = (ISubtitleFormat)SubtitleFormat.Assembly.CreateInstance(SubtitleFormat.FullName);

            // Get the SubtitleFormatAttr definition
            this.Attrs =
                (SubtitleFormatAttr)Attribute.GetCustomAttribute(this._SubtitleFormat.GetType(),
                typeof(SubtitleFormatAttr), false);
        }

        #region Properties

        /// <summary>
        /// These getters pass through the attribute values read in the constructor.
        /// </summary>
        public string Extension
        {
            get { return this.Attrs.Extension; }
        }
        public string ExtensionDescription
        {
            get { return this.Attrs.ExtensionDescription; }
        }
        public string Description
        {
            get { return this.Attrs.Description; }
        }
        public bool HasData
        {
            get { return this.Attrs.HasData; }
        }
        public bool HasFrameRate
        {
            get { return this.Attrs.HasFrameRate; }
        }
        public ISubtitleFormat SubtitleFormat
        {
            get { return this._SubtitleFormat; }
        }

        #endregion
    }
}

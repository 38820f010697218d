/*
 * Describes a subtitle format through an attribute whose extension, descriptions and two flags are
 * set once by the constructor and then only read, and pairs a data name fixed at construction with
 * a value that can be changed at any time.
 */
using System;

namespace PELBEDOR.SubtitlesMaker.FormatsBase
{
    public class SubtitleFormatAttr : Attribute
    {
        string _Extension = "";
        string _ExtensionDescription = "";
        string _Description = "";
        bool _HasData = false;
        bool _HasFrameRate = false;

        /// <summary>
        /// All five values are required and positional, since no parameterless constructor exists,
        /// so every use of the attribute must supply them in this order.
        /// </summary>
        public SubtitleFormatAttr(string Extension, string ExtensionDescription, string Description
            , bool HasData, bool HasFrameRate)
        {
            _Extension = Extension;
            _ExtensionDescription = ExtensionDescription;
            _Description = Description;
            _HasData = HasData;
            _HasFrameRate = HasFrameRate;
        }

        public string Extension
        {
            get { return _Extension; }
        }

        public string ExtensionDescription
        {
            get { return _ExtensionDescription; }
        }

        public string Description
        {
            get { return _Description; }
        }

        public bool HasData
        {
            get { return _HasData; }
        }

        public bool HasFrameRate
        {
            get { return _HasFrameRate; }
        }
    }


    public class SubtitleData
    {
        string _Name = "";
        string _Value = "";

        /// <summary>
        /// Value starts as an empty string until it is assigned.
        /// </summary>
        public SubtitleData(string DataName)
        {
            _Name = DataName;
        }

        public string Name
        {
            get { return _Name; }
        }

        /// <summary>
        /// Only Value has a setter; Name cannot change after construction.
        /// </summary>
        public string Value
        {
            get { return _Value; }
            set { _Value = value; }
        }
    }
}

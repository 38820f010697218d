/*
 * Holds the interface strings for one display language in private fields that start as English
 * defaults, and exposes each one as a read-write property tagged with Category and Description
 * attributes. Save writes the current values to an XML file in the Languages folder under the
 * startup directory. Each string becomes an empty element, named after its field without the
 * underscore, with the text in its ID attribute, and the elements are grouped by dialog. Load
 * reads such a file back: it takes name, translator and layout by position, then the other strings
 * by element name. Construct with a name, optionally call ChangePath, then call Load and check Ok.
 */
using System;
using System.IO;
using System.Text;
using System.Drawing;
using System.Windows;
using System.Windows.Forms;
using System.ComponentModel;
using System.Xml;

namespace DortaVia
{
    public class InterfaceLanguage
    {
        /// <summary>
        /// Save writes this as "Yes" or "No" through the enum's ToString. Load maps only the exact
        /// text "Yes" back to Yes, so any other value in a file, including "yes" in lower case,
        /// comes back as No.
        /// </summary>
        RightToLeftLanguage _RightToLeftLayout = RightToLeftLanguage.No;
        /// <summary>
        /// The constructor and the LanguageName setter assign this and also rebuild _LanguagePath
        /// from it. Load overwrites it from the file directly, so the path is left alone in that
        /// case.
        /// </summary>
        string _LanguageName = "";
        /// <summary>
        /// This default translator text is kept when Save runs before any Load. Load replaces it
        /// with the Name attribute of the TranslatedBy element.
        /// </summary>
        string _TranslatedBy = "PELBEDOR";
        /// <summary>
        /// Full path of the XML file that Save writes and Load reads. It is built as startup
        /// directory + \Languages\ + name + .xml, so the name "French" gives
        /// &lt;startup&gt;\Languages\French.xml. ChangePath replaces it wholesale.
        /// </summary>
        string _LanguagePath = "";

        #region #Public language fields#
        //public language = Menues, etc
        //Public Buttons' Text
        string _PublicButton_Close = "&Close";
        /// <summary>
        /// The &amp; in these defaults marks the WinForms access key, so "&amp;Ok" displays as Ok
        /// with the O underlined. A translation keeps one &amp; before its chosen letter, and a
        /// literal ampersand in the text has to be written as &amp;&amp;.
        /// </summary>
        string _PublicButton_Ok = "&Ok";
        string _PublicButton_Cancel = "&Cancel";
        string _PublicButton_Save = "&Save";
        string _PublicButton_Help = "&Help";
        //Public Texts
        string _Public_LanguageName = "Language name";
        /// <summary>
        /// These texts, like every field here, keep their English default whenever a loaded file
        /// lacks their element, because Load assigns only the fields whose element it actually
        /// meets.
        /// </summary>
        string _Public_StartTime = "Start Time";
        string _Public_EndTime = "End Time";
        string _Public_Duration = "Duration";
        string _Public_Text = "Text";
        string _Public_RightToLeft = "&Right to left";
        string _Public_SelectLanguage = "Select language";
        //Public Messages
        string _Public_Messages_LanguageExist = "Language's already exists !!";
        #endregion

        #region About Box Dialog Fields
        /// <summary>
        /// Save writes these inside the AboutBox group element. Load ignores the grouping and
        /// matches each string by element name alone.
        /// </summary>
        string _AboutBox_InfoTab = "Info";
        string _AboutBox_LicenseTab = "License";
        string _AboutBox_HistoryTab = "History";
        string _AboutBox_CreditsTab = "Credits";
        #endregion

        #region New Subtitle Dialog Fields
        /// <summary>
        /// Save writes the Messages entries of this dialog first and the title and labels after
        /// them. Load does not depend on that order.
        /// </summary>
        string _NewSubtitleDialog_Title = "New Subtitle";
        string _NewSubtitleDialog_Times = "Times";
        string _NewSubtitleDialog_Errors = "Errors";
        string _NewSubtitleDialog_Errors_Checked = "Checked";
        string _NewSubtitleDialog_Errors_Description = "Description";
        //Messages
        string _NewSubtitleDialog_Messages_NoText = "NO TEXT";
        /// <summary>
        /// These messages are stored exactly as given, "!!" endings included. Save copies each one
        /// into an XML attribute and Load returns the attribute value, with only the XML escaping
        /// undone.
        /// </summary>
        string _NewSubtitleDialog_Messages_StartTimeCheck = "Start Time Check";
        string _NewSubtitleDialog_Messages_EndTimeCheck = "End Time Check";
        string _NewSubtitleDialog_Messages_YouMustWriteText = "You must write a text for your new subtitle !!!";
        string _NewSubtitleDialog_Messages_StartTimeExists = "This subtitle's start time is already exists!";
        string _NewSubtitleDialog_Messages_OverOtherOne = "This subtitle is over another subtitle!";
        string _NewSubtitleDialog_Messages_StartMustBeLess = "Start time must be less than the End time !!";
        string _NewSubtitleDialog_Messages_StartMustBeLargerThan0 = "Start time must be larger than 0 !!";
        string _NewSubtitleDialog_Messages_StartLargerThanDuration = "Start time is larger than media file duration !!";
        string _NewSubtitleDialog_Messages_EndTimeExists = "This subtitle's End time is already exists!";
        string _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0 = "End time must be larger than 0 !!";
        string _NewSubtitleDialog_Messages_EndLargerThanDuration = "End time is larger than media file duration !!";        
        #endregion

        #region Duration Editor Dialog Fields
        /// <summary>
        /// This is the only string in its group. Save wraps it in its own DurationEditorDialog
        /// element.
        /// </summary>
        string _DurationEditor_Title = "Duration editor";
        #endregion

        #region Properties Dialog Fields
        /// <summary>
        /// The trailing " :" on these defaults is part of each stored value and round-trips through
        /// the file like any other character.
        /// </summary>
        string _PropertiesDialog_Title = "Properties";
        string _PropertiesDialog_ProjectName = "Project Name :";
        string _PropertiesDialog_ProjectPath = "Project Path :";
        string _PropertiesDialog_MediaFileName = "Mediafile Name :";
        string _PropertiesDialog_MediaFilePath = "Mediafile Path :";
        string _PropertiesDialog_MediaFileType = "Mediafile Type :";
        string _PropertiesDialog_MediaFileSize = "Mediafile Size :";
        string _PropertiesDialog_MediaFileVideo = "Mediafile Video :";
        #endregion

        #region Subtitle Text Dialog Fields
        /// <summary>
        /// The only string of the SubtitleTextDialog group that Save writes.
        /// </summary>
        string _SubtitleTextDialog_Title = "Subtitle's Text";
        #endregion

        #region Settings Dialog Fields
        /// <summary>
        /// Save writes the Settings dialog strings in their field order: title first, then the
        /// General tab texts.
        /// </summary>
        string _SettingsDialog_Title = "Settings";
        string _SettingsDialog_General = "General";
        string _SettingsDialog_InterfaceLanguages = "Interface languages";
        string _SettingsDialog_DefaultLanguage = "Default langage :";
        /// <summary>
        /// The \\ in the C# literal is a single backslash in the actual string, so the default
        /// reads "add\duplicate". The one-line string needs no special handling in the XML
        /// attribute.
        /// </summary>
        string _SettingsDialog_DefaultLanguage_Explain = "The language that will be selected automaticaly when you add\\duplicate language track(s).";
        string _SettingsDialog_AlwaysSetRightToLeft = "Always set right to left each time you add\\edit subtitle(s).";
        string _SettingsDialog_ChangeFontColor = "Change Font, Color";
        string _SettingsDialog_ChangeFontColor_Explain = "The subtitle font, color is only for display, the back color stays black.";
        #endregion

        #region ID3 Extractor Dialog Fields
        /// <summary>
        /// Save writes these ID3 extractor strings with DeleteSelected and AddLanguageTrack first
        /// and the title third. The element names begin with upper-case "ID3", and Load's
        /// case-sensitive test must match that.
        /// </summary>
        string _ID3ExtractorDialog_Title = "ID3 synchronized lyric extractor";
        string _ID3ExtractorDialog_ListOf = "List of synchronized lyric";
        string _ID3ExtractorDialog_Properties = "Properties";
        string _ID3ExtractorDialog_ProjectLanguages = "Project's languages";
        string _ID3ExtractorDialog_ProjectLanguagesSubtitles = "Project language's subtitles";
        string _ID3ExtractorDialog_AddButton = "Add selected as language to the project";
        string _ID3ExtractorDialog_Description = "Description";
        string _ID3ExtractorDialog_Language = "Language";
        string _ID3ExtractorDialog_AddLanguageTrack = "Add selected language track as an ID3 synchronized lyric item";
        string _ID3ExtractorDialog_DeleteSelected = "Remove selected synchronized lyric item";
        #endregion

        #region Main Dialog
        #region Menues
        /// <summary>
        /// Menu captions carry access keys: "&amp;File" is File with F as the key, "Save &amp;As"
        /// puts the key on A, and "Ex&amp;port" on p. Load replaces the whole string, so a
        /// translation chooses its own letter by where it places the &amp;.
        /// </summary>
        string _Main_Menu_File = "&File";
        string _Main_Menu_File_New = "&New";
        string _Main_Menu_File_Open = "&Open";
        string _Main_Menu_File_Add = "&Add";
        string _Main_Menu_File_Add_LanguageTrack = "&Language track";
        string _Main_Menu_File_Add_Subtitle = "&Subtitle";
        string _Main_Menu_File_Save = "&Save";
        string _Main_Menu_File_SaveAs = "Save &As";
        string _Main_Menu_File_Import = "&Import";
        string _Main_Menu_File_Export = "Ex&port";
        string _Main_Menu_File_ExportToPelbedor = "Export To PELBEDOR Subtitles";
        string _Main_Menu_File_Properties = "Prope&rties";
        string _Main_Menu_File_RecentProjects = "Recent &projects";
        string _Main_Menu_File_Exit = "&Exit";
        string _Main_Menu_Edit = "&Edit";
        string _Main_Menu_Edit_Undo = "&Undo";
        string _Main_Menu_Edit_Redo = "&Redo";
        string _Main_Menu_Edit_Duplicate = "Du&plicate";
        string _Main_Menu_Edit_Delete = "Delete";
        string _Main_Menu_Edit_SelectAll = "&Select all";
        string _Main_Menu_Edit_EditText = "Edit &text";
        string _Main_Menu_Edit_EditDuration = "Edit &duration";
        string _Main_Menu_Edit_Copy = "Copy";
        string _Main_Menu_Edit_Cut = "Cut";
        string _Main_Menu_Edit_Paste = "Paste";
        string _Main_Menu_View = "&View";
        string _Main_Menu_View_ShowDisplay = "&Show Display Only";
        string _Main_Menu_View_ShowControls = "Show &Controls";
        string _Main_Menu_View_ShowSubtitle = "Show Su&btitle";
        string _Main_Menu_View_Font = "&Font";
        string _Main_Menu_View_SliderTicklish = "Slider &Ticklish";
        string _Main_Menu_Tools = "&Tools";
        string _Main_Menu_Tools_CheckSubtitlesErrors = "&Check subtitles errors";
        string _Main_Menu_Tools_ExtractFromId3 = "&Extract from ID3";
        string _Main_Menu_Tools_Settings = "&Settings";
        string _Main_Menu_Player = "&Player";
        string _Main_Menu_Player_PlayPause = "&Play / Pause";
        string _Main_Menu_Player_Stop = "&Stop";
        string _Main_Menu_Player_Volume = "&Volume";
        string _Main_Menu_Player_Volume_Up = "&Up";
        string _Main_Menu_Player_Volume_Down = "&Down";
        string _Main_Menu_Player_Volume_Mute = "&Mute";
        string _Main_Menu_Player_JumpIntoTime = "&Jump into time";
        string _Main_Menu_Help = "&Help";
        string _Main_Menu_Help_Contents = "&Contents";
        string _Main_Menu_Help_Index = "&Index";
        string _Main_Menu_Help_Website = "&Website";
        string _Main_Menu_Help_Tipoftheday = "&Tip of the day";
        string _Main_Menu_Help_About = "&About";
        #endregion

        #region context Menues
        /// <summary>
        /// None of the context menu defaults contains an &amp;, so they have no access key unless a
        /// translation adds one.
        /// </summary>
        string _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack = "Add new language track";
        string _Main_contextMenuStrip_LanguageTrack_Duplicate = "Duplicate to other language";
        string _Main_contextMenuStrip_LanguageTrack_CheckAll = "Check all";
        string _Main_contextMenuStrip_LanguageTrack_UncheckAll = "Uncheck all";
        string _Main_contextMenuStrip_LanguageTrack_DeleteChecked = "Delete checked language";

        /// <summary>
        /// These subtitle-data entries share the Main_contextMenuStrip_SubData_ prefix. Load
        /// compares full names for equality, so a shared prefix never makes one element set another
        /// field.
        /// </summary>
        string _Main_contextMenuStrip_SubData_AddSubtitle = "Add Subtitle";
        string _Main_contextMenuStrip_SubData_Delete = "Delete";
        string _Main_contextMenuStrip_SubData_EditText = "Edit text";
        string _Main_contextMenuStrip_SubData_EditDuration = "Edit duration";
        #endregion

        #region ToolStrip
        /// <summary>
        /// The tool strip defaults are plain words with no &amp;, kept apart from the menu strings
        /// of the same meaning by their own fields and elements.
        /// </summary>
        string _Main_ToolStrips_New = "New";
        string _Main_ToolStrips_Open = "Open";
        string _Main_ToolStrips_Save = "Save";
        string _Main_ToolStrips_Delete = "Delete";
        string _Main_ToolStrips_Undo = "Undo";
        string _Main_ToolStrips_Redo = "Redo";
        string _Main_ToolStrips_Import = "Import";
        string _Main_ToolStrips_Export = "Export";
        string _Main_ToolStrips_ExtractFromID3 = "Extract synchronized lyric from media file's ID3 tags";
        string _Main_ToolStrips_HelpContents = "Help Contents";
        string _Main_ToolStrips_FindSubtitles = "Find subtitle(s) with this text";
        string _Main_ToolStrips_StartChecking = "Start checking subtitles";
        string _Main_ToolStrips_CheckType = "Check type";
        string _Main_ToolStrips_DeleteSubtitlesWthErrors = "Delete the subtitle(s) that contain these error(s)";
        /// <summary>
        /// The \n in the literal is a real newline, so this default spans two lines: "add subtitle
        /// here", then "(Quick mode, Hold for desired duration)".
        /// </summary>
        string _Main_ToolStrips_AddSubtitleQuickMode = "add subtitle here\n(Quick mode, Hold for desired duration)";
        string _Main_ToolStrips_SetCurrentTimeAsEnd = "Set current time as subtitle's end time";
        string _Main_ToolStrips_Stop = "Stop";
        string _Main_ToolStrips_Play = "Play";
        string _Main_ToolStrips_Pause = "Pause";
        string _Main_ToolStrips_CurrentTime = "Current Time";
        string _Main_ToolStrips_Duration = "Duration";
        string _Main_ToolStrips_EventsHistory = "Events history, select an event to switch to.";
        string _Main_ToolStrips_LanguagesInTheProject = "Languages in the project";
        /// <summary>
        /// The trailing space after the colon is part of the value. XML attribute values keep
        /// spaces, so it survives a save and a load.
        /// </summary>
        string _Main_ToolStrips_SelectedLanguage = "Selected language : ";
        string _Main_ToolStrips_SubtitlesData = "Subtitles data, no selected subtitles.";
        string _Main_ToolStrips_SelectedSubtitle = "Selected subtitle's : ";
        string _Main_ToolStrips_Second = "Second : ";
        /// <summary>
        /// This default ends in three spaces, and all three are kept as attribute text in the file.
        /// </summary>
        string _Main_ToolStrips_Time = "Time :   ";
        string _Main_ToolStrips_SubtitlesDataFor = "Subtitles data for";
        #endregion

        #region Important Controls
        /// <summary>
        /// The labels of the main window's major controls. Save writes them inside the Mainwindow
        /// group, after the messages.
        /// </summary>
        string _Main_LanguageTracks = "Language Tracks";
        string _Main_Events = "Events";
        string _Main_SubtitlesData = "Subtitles Data";
        string _Main_ErrorsChecker = "Errors checker";
        string _Main_Display = "Display";
        string _Main_Controls = "Controls";
        string _Main_SubtitleNo = "Subtitle #";
        string _Main_Error = "Error";
        string _Main_Volume = "Volume";
        #endregion

        #region Main Messages
        /// <summary>
        /// The three save-before prompts are separate strings with separate elements, so
        /// translating one does not change the others.
        /// </summary>
        string _Main_Messages_SaveBeforeClose = "Do you want to save changes before closing?";
        string _Main_Messages_SaveBeforeNew = "Do you want to save changes before creating new project?";
        string _Main_Messages_SaveBeforeOpen = "Do you want to save changes before opening another project?";
        string _Main_Messages_DeletingTemporary = "Deleting Temporary Files...";
        /// <summary>
        /// The \n splits this message into two lines: the missing-file notice, then the locate
        /// question.
        /// </summary>
        string _Main_Messages_MediaFileIsMissing = "The media file that attached to this project is missing!!\nDo you want to locate the media file?";
        string _Main_Messages_NoMediaFile = "No Media File";
        string _Main_Messages_ProjectCannotOpenWithoutMedia = "project cannot open without a media file !!";
        string _Main_Messages_ProjectSaved = "Project saved.";
        string _Main_Messages_ProjectDoesntExist = "Project doesn't exist !!";
        string _Main_Messages_LanguageAdded = "Language added.";
        string _Main_Messages_LanguageReplace = "Language's Already Exist, Do you want to replace it ?";
        string _Main_Messages_LanguageDuplicated = "Language duplicated.";
        string _Main_Messages_DeleteCheckedLanguages = "Are you sure you want to delete checked language(s)?";
        string _Main_Messages_DeleteSelectedSubtitles = "Are you sure you want to delete selected subtitles? ";
        /// <summary>
        /// "Searching " keeps its trailing space through Save and Load, like every other attribute
        /// value.
        /// </summary>
        string _Main_Messages_Searching = "Searching ";
        string _Main_Messages_Done = "Done.";
        string _Main_Messages_UnsupportedFormat = "Unsupported Format";
        string _Main_Messages_CheckingMedia = "Checking media .....";
        string _Main_Messages_NoErrors = "There's no error(s) !!";
        /// <summary>
        /// This default contains a newline after the first clause's comma, so the getter returns
        /// two lines.
        /// </summary>
        string _Main_Messages_ErrorsFix = "You can fix these errors by editing start/end time and text for each subtitle of them,\nThis will delete them all, Are you sure about that ?!!";
        string _Main_Messages_AddMark = "Add mark";
        string _Main_Messages_RemoveMark = "Remove mark";
        string _Main_Messages_GoToMark = "Go to this mark";
        string _Main_Messages_JumpToTime = "Jump to time";
        string _Main_Messages_CurrentTimeSeconds = "Current time (seconds)";
        string _Main_Messages_DurationSeconds = "Duration (Seconds)";
        string _Main_Messages_SliderTicklish = "Slider ticklish";
        string _Main_Messages_EnableSound = "Enable sound";
        string _Main_Messages_ShowSubtitle = "Show subtitle";
        string _Main_Messages_ShowControls = "Show controls";
        string _Main_Messages_ChangeFontColor = "Change font, color of subtitle (for view only)";
        string _Main_Messages_Showdisplay = "Show display only";

        #endregion

        #endregion
        
        #region Export Dialog
        /// <summary>
        /// ExportDialog_Value ("Value :") and ExportDialog_Value_list ("Value") are different
        /// strings, each with its own element.
        /// </summary>
        string _ExportDialog_Title = "Export";
        string _ExportDialog_LanguageSubtitles = "Language / Subtitles";
        string _ExportDialog_Language = "Language";
        string _ExportDialog_OutputFormat = "Output Format";
        string _ExportDialog_Data = "Data";
        string _ExportDialog_FrameRate = "Frame Rate";
        string _ExportDialog_Encoding = "Encoding";
        string _ExportDialog_Value = "Value :";
        string _ExportDialog_ValueChangeExplain = "To change a value, Just select it, change it in the text box and it will be saved automatically.";
        string _ExportDialog_ExportButton = "&Export";
        string _ExportDialog_Type = "Type";
        string _ExportDialog_Value_list = "Value";
        string _ExportDialog_Messages_YouMustAddLanguageTrack = "You must add at least one language to the project!!";
        string _ExportDialog_Messages_Done = "Done!!";
        string _ExportDialog_Messages_AvailableFormats = "format(s) available";
        string _ExportDialog_FormatName = "Format name";
        string _ExportDialog_Extension = "Extension";
        string _ExportDialog_HasData = "Has Data";
        string _ExportDialog_HasFrameRate = "Has FrameRate";
        #endregion
        #region New Project Dialog
        /// <summary>
        /// Save writes the New Project dialog strings in reverse of this field order: Browse first,
        /// Title last.
        /// </summary>
        string _NewProjectDialog_Title = "New project";
        string _NewProjectDialog_ProjectName = "Project Name";
        string _NewProjectDialog_WhereToSave = "Location where the project will be saved";
        string _NewProjectDialog_MediaFile = "Media file location";
        /// <summary>
        /// A single long string. The single quotes around All Files are plain characters inside the
        /// double-quoted attribute that XmlWriter produces.
        /// </summary>
        string _NewProjectDialog_Remember = "The media file will never be saved inside the project.. So remember to keep your media file in the same location.If you can't find your media file, chose 'All Files' type in the browser.";
        string _NewProjectDialog_Browse = "Browse";
        #endregion
        #region Importer Dialog
        /// <summary>
        /// Importer dialog strings. Save writes IllSelect first and the title last.
        /// </summary>
        string _ImporterDialog_Title = "Import subtitle format";
        string _ImporterDialog_Explain = "PELBEDOR Subtitles Maker detected that more than one subtitle format has this file extension, please select an option for importing this file, if it doesn't work, you can open this window via import :";
        string _ImporterDialog_LetTheProgramDecide = "Let the program decide (not recommanded)";
        string _ImporterDialog_IllSelect = "I'll select the format :";
        #endregion

        #region Name Dialog
        /// <summary>
        /// The only NameDialog string, and the last element Save writes before closing the root.
        /// </summary>
        string _NameDialog_Title = "Enter name";
        #endregion

        /// <summary>
        /// Builds the file path from the given name and makes sure the Languages folder under the
        /// startup directory exists, so a later Save into that folder has a directory to write to.
        /// It neither reads nor writes the language file itself. For example, "Arabic" gives the
        /// path &lt;startup&gt;\Languages\Arabic.xml.
        /// </summary>
        public InterfaceLanguage(string LanguageName)
        {
            _LanguageName = LanguageName;
            _LanguagePath = MainDortaVia.ApplicationStartupDirectory + "\\Languages\\" + _LanguageName + ".xml";

            // Directory.CreateDirectory does nothing when the folder already exists, so this check
            // only avoids an unneeded call. An empty LanguageName still gets the folder created
            // and a path ending in \Languages\.xml.
            if (!Directory.Exists(MainDortaVia.ApplicationStartupDirectory + "\\Languages"))
            {
                Directory.CreateDirectory(MainDortaVia.ApplicationStartupDirectory + "\\Languages");
            }
        }
        /// <summary>
        /// Writes the current field values, not the defaults, to _LanguagePath and replaces any
        /// file already there. The root carries the assembly version. LanguageInfo holds name,
        /// translator and layout in the fixed order that Load walks by position. After it comes one
        /// group element per dialog, with an empty child per string whose ID attribute holds the
        /// text. Load matches element names case-sensitively, so renaming an element here without
        /// changing the matching Load test loses that string on the next load.
        /// </summary>
        public void Save()
        {
            #region Write Xml
            // XmlWriter.Create with a file path creates or truncates the file, and it throws if
            // the folder does not exist, which can happen after ChangePath points elsewhere. The
            // default settings emit an XML declaration and no indentation, and Load's positional
            // Read calls depend on both.
            XmlWriter XMLLanguageFile = XmlWriter.Create(_LanguagePath);
            
            // Load checks for exactly this root name before reading anything else, so a change
            // here must be mirrored there.
            XMLLanguageFile.WriteStartElement("PELBEDORSubtitlesMakerInterfaceLanguage");
                XMLLanguageFile.WriteAttributeString("Version", MainDortaVia.AssemblyVersion);
                // LanguageInfo must come first and keep LanguageName, TranslatedBy and
                // RightToLeftLayout in this order, each as an empty element. Load steps through
                // them with bare Read calls instead of matching their names.
                XMLLanguageFile.WriteStartElement("LanguageInfo");
                XMLLanguageFile.WriteStartElement("LanguageName");
                XMLLanguageFile.WriteAttributeString("Name", _LanguageName);
                XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteStartElement("TranslatedBy");
                XMLLanguageFile.WriteAttributeString("Name", _TranslatedBy);
                XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteStartElement("RightToLeftLayout");
                // For the enum members shown, ToString yields "Yes" or "No", which is the text
                // Load compares with "Yes".
                XMLLanguageFile.WriteAttributeString("ID", _RightToLeftLayout.ToString());
                XMLLanguageFile.WriteEndElement();
                // Closes LanguageInfo. Every element after this point is found by name, so the
                // order of the groups and entries below does not matter to Load.
                XMLLanguageFile.WriteEndElement();
                // PublicValues collects the texts shared across dialogs. Load ignores the wrapper
                // and finds each child by name.
                XMLLanguageFile.WriteStartElement("PublicValues");
                        XMLLanguageFile.WriteStartElement("Public_Messages_LanguageExist");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_Messages_LanguageExist);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PublicButton_Close");
                        XMLLanguageFile.WriteAttributeString("ID", _PublicButton_Close);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PublicButton_Ok");
                        XMLLanguageFile.WriteAttributeString("ID", _PublicButton_Ok);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PublicButton_Cancel");
                        XMLLanguageFile.WriteAttributeString("ID", _PublicButton_Cancel);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PublicButton_Save");
                        XMLLanguageFile.WriteAttributeString("ID", _PublicButton_Save);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PublicButton_Help");
                        XMLLanguageFile.WriteAttributeString("ID", _PublicButton_Help);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_LanguageName");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_LanguageName);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_StartTime");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_StartTime);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_EndTime");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_EndTime);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_Duration");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_Duration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_Text");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_Text);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_RightToLeft");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_RightToLeft);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Public_SelectLanguage");
                        XMLLanguageFile.WriteAttributeString("ID", _Public_SelectLanguage);
                        XMLLanguageFile.WriteEndElement();    
                XMLLanguageFile.WriteEndElement();

                // Mainwindow is the largest group. Its entries follow no particular order, because
                // Load matches each by name wherever it appears.
                XMLLanguageFile.WriteStartElement("Mainwindow");
                        // Every string is written with the same three calls: start an element
                        // named after the field, add an ID attribute holding the text, end the
                        // element. With no content, the writer emits a self-closing tag such as
                        // <Main_Menu_Player_JumpIntoTime ID="&amp;Jump into time" />, so Load
                        // meets exactly one node per entry and no end tag.
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_JumpIntoTime");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_JumpIntoTime);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View_SliderTicklish");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View_SliderTicklish);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View_Font");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View_Font);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View_ShowSubtitle");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View_ShowSubtitle);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View_ShowControls");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View_ShowControls);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Paste");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Paste);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Cut");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Cut);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Copy");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Copy);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_Showdisplay");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_Showdisplay);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ChangeFontColor");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ChangeFontColor);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ShowControls");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ShowControls);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ShowSubtitle");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ShowSubtitle);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_EnableSound");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_EnableSound);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_SliderTicklish");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_SliderTicklish);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_DurationSeconds");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_DurationSeconds);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_CurrentTimeSeconds");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_CurrentTimeSeconds);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_JumpToTime");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_JumpToTime);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_GoToMark");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_GoToMark);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_RemoveMark");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_RemoveMark);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_AddMark");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_AddMark);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ErrorsFix");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ErrorsFix);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_NoErrors");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_NoErrors);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_CheckingMedia");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_CheckingMedia);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_UnsupportedFormat");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_UnsupportedFormat);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_Done");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_Done);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_Searching");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_Searching);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_DeleteSelectedSubtitles");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_DeleteSelectedSubtitles);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_DeleteCheckedLanguages");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_DeleteCheckedLanguages);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_LanguageDuplicated");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_LanguageDuplicated);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_LanguageReplace");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_LanguageReplace);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_LanguageAdded");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_LanguageAdded);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ProjectDoesntExist");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ProjectDoesntExist);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ProjectSaved");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ProjectSaved);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_ProjectCannotOpenWithoutMedia");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_ProjectCannotOpenWithoutMedia);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_NoMediaFile");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_NoMediaFile);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_MediaFileIsMissing");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_MediaFileIsMissing);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_DeletingTemporary");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_DeletingTemporary);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_SaveBeforeOpen");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_SaveBeforeOpen);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_SaveBeforeNew");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_SaveBeforeNew);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Messages_SaveBeforeClose");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Messages_SaveBeforeClose);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Volume");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Volume);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Error");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Error);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_SubtitleNo");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_SubtitleNo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Controls");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Controls);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Display");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Display);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ErrorsChecker");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ErrorsChecker);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_SubtitlesData");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_SubtitlesData);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Events");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Events);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_LanguageTracks");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_LanguageTracks);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_SubtitlesDataFor");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_SubtitlesDataFor);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Time");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Time);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Second");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Second);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_SelectedSubtitle");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_SelectedSubtitle);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_SubtitlesData");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_SubtitlesData);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_SelectedLanguage");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_SelectedLanguage);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_LanguagesInTheProject");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_LanguagesInTheProject);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_EventsHistory");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_EventsHistory);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Duration");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Duration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_CurrentTime");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_CurrentTime);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Pause");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Pause);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Play");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Play);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Stop");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Stop);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_SetCurrentTimeAsEnd");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_SetCurrentTimeAsEnd);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_AddSubtitleQuickMode");
                        // XmlWriter's default newline handling writes the line break in this
                        // attribute as a character reference, so the reader's attribute
                        // normalisation does not turn it into a space and Load gets the two-line
                        // text back.
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_AddSubtitleQuickMode);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_DeleteSubtitlesWthErrors");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_DeleteSubtitlesWthErrors);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_CheckType");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_CheckType);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_StartChecking");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_StartChecking);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_FindSubtitles");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_FindSubtitles);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_HelpContents");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_HelpContents);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_ExtractFromID3");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_ExtractFromID3);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Export");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Export);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Import");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Import);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Redo");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Redo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Undo");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Undo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Delete");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Delete);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Save");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Save);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_Open");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_Open);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_ToolStrips_New");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_ToolStrips_New);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_SubData_EditDuration");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_SubData_EditDuration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_SubData_EditText");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_SubData_EditText);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_SubData_Delete");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_SubData_Delete);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_SubData_AddSubtitle");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_SubData_AddSubtitle);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_LanguageTrack_DeleteChecked");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_LanguageTrack_DeleteChecked);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_LanguageTrack_UncheckAll");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_LanguageTrack_UncheckAll);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_LanguageTrack_CheckAll");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_LanguageTrack_CheckAll);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_LanguageTrack_Duplicate");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_LanguageTrack_Duplicate);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_contextMenuStrip_LanguageTrack_AddLanguageTrack");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Add_Subtitle");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Add_Subtitle);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Add_LanguageTrack");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Add_LanguageTrack);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Add");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Add);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help_About");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help_About);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help_Tipoftheday");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help_Tipoftheday);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help_Website");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help_Website);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help_Index");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help_Index);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help_Contents");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help_Contents);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Help");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Help);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_Volume_Mute");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_Volume_Mute);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_Volume_Down");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_Volume_Down);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_Volume_Up");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_Volume_Up);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_Volume");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_Volume);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_Stop");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_Stop);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player_PlayPause");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player_PlayPause);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Player");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Player);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Tools_Settings");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Tools_Settings);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Tools_ExtractFromId3");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Tools_ExtractFromId3);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Tools_CheckSubtitlesErrors");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Tools_CheckSubtitlesErrors);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Tools");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Tools);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View_ShowDisplay");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View_ShowDisplay);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_View");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_View);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_EditDuration");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_EditDuration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_EditText");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_EditText);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_SelectAll");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_SelectAll);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Delete");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Delete);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Duplicate");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Duplicate);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Redo");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Redo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit_Undo");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit_Undo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_Edit");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_Edit);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Exit");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Exit);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_RecentProjects");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_RecentProjects);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Properties");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Properties);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_ExportToPelbedor");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_ExportToPelbedor);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Export");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Export);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Import");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Import);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_SaveAs");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_SaveAs);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Save");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Save);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_Open");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_Open);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File_New");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File_New);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("Main_Menu_File");
                        XMLLanguageFile.WriteAttributeString("ID", _Main_Menu_File);
                        XMLLanguageFile.WriteEndElement(); 
                // Closes Mainwindow. The reader does return the group's end tag as a node, but its
                // name matches none of Load's tests.
                XMLLanguageFile.WriteEndElement();
                // Save writes CreditsTab first in the AboutBox group and HistoryTab last.
                XMLLanguageFile.WriteStartElement("AboutBox");
                        XMLLanguageFile.WriteStartElement("AboutBox_CreditsTab");
                        XMLLanguageFile.WriteAttributeString("ID", _AboutBox_CreditsTab);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("AboutBox_InfoTab");
                        XMLLanguageFile.WriteAttributeString("ID", _AboutBox_InfoTab);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("AboutBox_LicenseTab");
                        XMLLanguageFile.WriteAttributeString("ID", _AboutBox_LicenseTab);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("AboutBox_HistoryTab");
                        XMLLanguageFile.WriteAttributeString("ID", _AboutBox_HistoryTab);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The NewSubtitleDialog group starts with the end-time messages and ends with the
                // error list column headers.
                XMLLanguageFile.WriteStartElement("NewSubtitleDialog");
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_EndLargerThanDuration");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_EndLargerThanDuration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_EndTimeExists");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_EndTimeExists);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_StartLargerThanDuration");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_StartLargerThanDuration);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_StartMustBeLargerThan0");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_StartMustBeLargerThan0);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_StartMustBeLess");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_StartMustBeLess);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_OverOtherOne");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_OverOtherOne);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_StartTimeExists");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_StartTimeExists);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_YouMustWriteText");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_YouMustWriteText);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_EndTimeCheck");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_EndTimeCheck);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_StartTimeCheck");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_StartTimeCheck);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Messages_NoText");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Messages_NoText);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Times");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Times);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Errors");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Errors);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Errors_Checked");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Errors_Checked);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewSubtitleDialog_Errors_Description");
                        XMLLanguageFile.WriteAttributeString("ID", _NewSubtitleDialog_Errors_Description);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The group name has "Dialog" in it but the child element is DurationEditor_Title,
                // and Load matches on the child's name only.
                XMLLanguageFile.WriteStartElement("DurationEditorDialog");
                        XMLLanguageFile.WriteStartElement("DurationEditor_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _DurationEditor_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The PropertiesDialog entries are written in reverse of their field order,
                // MediaFileVideo first and the title last.
                XMLLanguageFile.WriteStartElement("PropertiesDialog");
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_MediaFileVideo");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_MediaFileVideo);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_MediaFileSize");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_MediaFileSize);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_MediaFileType");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_MediaFileType);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_MediaFilePath");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_MediaFilePath);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_MediaFileName");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_MediaFileName);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_ProjectPath");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_ProjectPath);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_ProjectName");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_ProjectName);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("PropertiesDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _PropertiesDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The SubtitleTextDialog group holds just its title.
                XMLLanguageFile.WriteStartElement("SubtitleTextDialog");
                        XMLLanguageFile.WriteStartElement("SubtitleTextDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _SubtitleTextDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The SettingsDialog entries are written in field order, from the title to
                // ChangeFontColor_Explain.
                XMLLanguageFile.WriteStartElement("SettingsDialog");
                        XMLLanguageFile.WriteStartElement("SettingsDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_General");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_General);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_InterfaceLanguages");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_InterfaceLanguages);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_DefaultLanguage");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_DefaultLanguage);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_DefaultLanguage_Explain");
                        // The backslash in this value is an ordinary character in an XML attribute
                        // and needs no escaping.
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_DefaultLanguage_Explain);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_AlwaysSetRightToLeft");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_AlwaysSetRightToLeft);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_ChangeFontColor");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_ChangeFontColor);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("SettingsDialog_ChangeFontColor_Explain");
                        XMLLanguageFile.WriteAttributeString("ID", _SettingsDialog_ChangeFontColor_Explain);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // In the ID3ExtractorDialog group the title is the third entry written. Load's
                // checks for this group's strings are split across different places in its loop.
                XMLLanguageFile.WriteStartElement("ID3ExtractorDialog");
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_DeleteSelected");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_DeleteSelected);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_AddLanguageTrack");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_AddLanguageTrack);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_ListOf");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_ListOf);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_Properties");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_Properties);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_ProjectLanguages");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_ProjectLanguages);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_ProjectLanguagesSubtitles");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_ProjectLanguagesSubtitles);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_AddButton");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_AddButton);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_Description");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_Description);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ID3ExtractorDialog_Language");
                        XMLLanguageFile.WriteAttributeString("ID", _ID3ExtractorDialog_Language);
                        XMLLanguageFile.WriteEndElement();    
                XMLLanguageFile.WriteEndElement();
                // The ExportDialog entries are written from HasFrameRate down to the title.
                XMLLanguageFile.WriteStartElement("ExportDialog");
                        XMLLanguageFile.WriteStartElement("ExportDialog_HasFrameRate");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_HasFrameRate);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_HasData");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_HasData);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Extension");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Extension);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_FormatName");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_FormatName);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Messages_AvailableFormats");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Messages_AvailableFormats);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Messages_Done");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Messages_Done);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Messages_YouMustAddLanguageTrack");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Messages_YouMustAddLanguageTrack);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Value_list");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Value_list);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Type");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Type);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_ExportButton");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_ExportButton);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_ValueChangeExplain");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_ValueChangeExplain);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Value");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Value);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Encoding");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Encoding);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_FrameRate");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_FrameRate);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Data");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Data);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_OutputFormat");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_OutputFormat);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Language");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Language);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_LanguageSubtitles");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_LanguageSubtitles);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ExportDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _ExportDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The NewProjectDialog group holds six strings, Browse first.
                XMLLanguageFile.WriteStartElement("NewProjectDialog");
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_Browse");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_Browse);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_Remember");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_Remember);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_MediaFile");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_MediaFile);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_WhereToSave");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_WhereToSave);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_ProjectName");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_ProjectName);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("NewProjectDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _NewProjectDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // The ImporterDialog group holds four strings, IllSelect first and the title last.
                XMLLanguageFile.WriteStartElement("ImporterDialog");
                        XMLLanguageFile.WriteStartElement("ImporterDialog_IllSelect");
                        XMLLanguageFile.WriteAttributeString("ID", _ImporterDialog_IllSelect);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ImporterDialog_LetTheProgramDecide");
                        XMLLanguageFile.WriteAttributeString("ID", _ImporterDialog_LetTheProgramDecide);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ImporterDialog_Explain");
                        XMLLanguageFile.WriteAttributeString("ID", _ImporterDialog_Explain);
                        XMLLanguageFile.WriteEndElement();
                        XMLLanguageFile.WriteStartElement("ImporterDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _ImporterDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
                // NameDialog is the last group written.
                XMLLanguageFile.WriteStartElement("NameDialog");
                        XMLLanguageFile.WriteStartElement("NameDialog_Title");
                        XMLLanguageFile.WriteAttributeString("ID", _NameDialog_Title);
                        XMLLanguageFile.WriteEndElement();
                XMLLanguageFile.WriteEndElement();
            // Closes the root element that Load checks first, which completes the document.
            XMLLanguageFile.WriteEndElement();

            // Close would also flush. Flush pushes the buffered XML out first, and Close then
            // releases the file so that Load or another writer can open it.
            XMLLanguageFile.Flush();
            XMLLanguageFile.Close();
            #endregion
        }
        /// <summary>
        /// Fills fields from the file at _LanguagePath and reports the outcome through Ok. If the
        /// file is missing, Ok becomes false. Otherwise two Reads reach the root, the version is
        /// checked, three positional reads pick up name, translator and layout, and a loop scans
        /// the remaining nodes, assigning a field whenever a node's name equals that field's
        /// element name. Fields whose element is absent keep their current values: the English
        /// defaults on a fresh instance, or whatever a previous Load set on a reused one.
        /// </summary>
        public void Load()
        {
            // File.Exists also returns false for an empty or invalid path, so those cases take the
            // same not-found branch.
            if (File.Exists(_LanguagePath))
            {
                #region Read Xml
                // The using block closes the reader also when a read throws on a malformed file.
                using (XmlReader XMLLanguageFile = XmlReader.Create(_LanguagePath))
                {

                // The first Read lands on the XML declaration that Save's writer emits, the second
                // on the root element. A file with no declaration, or with comments or whitespace
                // before the root, shifts these steps and fails the root check below.
                XMLLanguageFile.Read();
                XMLLanguageFile.Read();

                // If the root name differs or the root carries no attribute, the whole block is
                // skipped. No field changes and _Ok keeps its previous value, which is false on a
                // fresh instance.
                if(XMLLanguageFile.Name=="PELBEDORSubtitlesMakerInterfaceLanguage" && XMLLanguageFile.HasAttributes)
                {
                        XMLLanguageFile.MoveToAttribute("Version");

                        if (XMLLanguageFile.Value == "1.0.0.0")
                        {
                            return;
                        }

                        // From the Version attribute, the first Read moves to LanguageInfo and the
                        // second to LanguageName, because Save writes them with nothing between.
                        // Indentation in a hand-edited file would add whitespace nodes and
                        // misalign these steps.
                        XMLLanguageFile.Read();
                        XMLLanguageFile.Read();
                        // If the Name attribute is missing, the reader stays on the element and
                        // the language name becomes an empty string.
                        XMLLanguageFile.MoveToAttribute("Name");
                        // Assigns the field, not the LanguageName property, so _LanguagePath still
                        // points at the file just read. A Save afterwards rewrites that same file
                        // even when the stored name differs from the file name.
                        _LanguageName = XMLLanguageFile.Value;
                        // LanguageName is self-closing, so there is no end-tag node, and one Read
                        // from its attribute reaches TranslatedBy.
                        XMLLanguageFile.Read();
                        XMLLanguageFile.MoveToAttribute("Name");
                        _TranslatedBy = XMLLanguageFile.Value;
                        // One more Read from the TranslatedBy attribute reaches RightToLeftLayout,
                        // the last positional step.
                        XMLLanguageFile.Read();
                        XMLLanguageFile.MoveToAttribute("ID");

                        // This is an exact, case-sensitive match. "Yes" gives right-to-left.
                        // Anything else, including "yes" or a missing attribute whose Value is
                        // empty, gives No.
                        if (XMLLanguageFile.Value == "Yes")
                        {
                            _RightToLeftLayout = RightToLeftLanguage.Yes;
                        }
                        else
                        {
                            _RightToLeftLayout = RightToLeftLanguage.No;
                        }

                        // The loop visits all remaining nodes, group end tags included. It uses no
                        // else-if, so each node is tested against every name. After a match,
                        // MoveToAttribute leaves the reader on the attribute named "ID", which no
                        // later test in the same pass matches, so one node sets at most one field.
                        // Element order in the file does not matter and unknown elements are
                        // skipped.
                        while(XMLLanguageFile.Read())
                        {
                            // Every test below has this same shape. The tests follow no grouping,
                            // so they can be reordered freely.
                            if (XMLLanguageFile.Name == "Main_Menu_Player_JumpIntoTime")
                            {
                                // If the element has no ID attribute, MoveToAttribute returns
                                // false, the reader stays on the element, and Value is an empty
                                // string. The field then becomes "" instead of keeping its
                                // default. The same holds for each test below.
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_JumpIntoTime = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View_SliderTicklish")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View_SliderTicklish = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View_Font")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View_Font = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View_ShowSubtitle")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View_ShowSubtitle = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View_ShowControls")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View_ShowControls = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Paste")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Paste = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Cut")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Cut = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Copy")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Copy = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_Showdisplay")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_Showdisplay = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ChangeFontColor")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ChangeFontColor = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ShowControls")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ShowControls = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ShowSubtitle")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ShowSubtitle = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_EnableSound")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_EnableSound = XMLLanguageFile.Value;
                            }
                            // The ExportDialog, NameDialog and ImporterDialog tests sit between
                            // main-window tests. That matches the loop's rule that order is
                            // irrelevant, not the grouping Save uses.
                            if (XMLLanguageFile.Name == "ExportDialog_HasFrameRate")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_HasFrameRate = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_HasData")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_HasData = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Extension")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Extension = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_FormatName")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_FormatName = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Messages_AvailableFormats")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Messages_AvailableFormats = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NameDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NameDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ImporterDialog_IllSelect")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ImporterDialog_IllSelect = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ImporterDialog_LetTheProgramDecide")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ImporterDialog_LetTheProgramDecide = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ImporterDialog_Explain")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ImporterDialog_Explain = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ImporterDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ImporterDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_SliderTicklish")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_SliderTicklish = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_DurationSeconds")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_DurationSeconds = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_CurrentTimeSeconds")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_CurrentTimeSeconds = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_JumpToTime")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_JumpToTime = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_GoToMark")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_GoToMark = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_RemoveMark")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_RemoveMark = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_AddMark")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_AddMark = XMLLanguageFile.Value;
                            }
                            // The AboutBox credits test sits among main-window and ID3 tests. The
                            // other three AboutBox tabs are matched near the end of the loop.
                            if (XMLLanguageFile.Name == "AboutBox_CreditsTab")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _AboutBox_CreditsTab = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_DeleteSelected")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_DeleteSelected = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_AddLanguageTrack")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_AddLanguageTrack = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_Browse")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_Browse = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_Remember")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_Remember = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_MediaFile")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_MediaFile = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_WhereToSave")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_WhereToSave = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_ProjectName")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_ProjectName = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewProjectDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewProjectDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ErrorsFix")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ErrorsFix = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_NoErrors")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_NoErrors = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_CheckingMedia")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_CheckingMedia = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_UnsupportedFormat")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_UnsupportedFormat = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_Done")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_Done = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_Searching")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_Searching = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_DeleteSelectedSubtitles")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_DeleteSelectedSubtitles = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_DeleteCheckedLanguages")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_DeleteCheckedLanguages = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_LanguageDuplicated")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_LanguageDuplicated = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_LanguageReplace")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_LanguageReplace = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_LanguageAdded")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_LanguageAdded = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ProjectDoesntExist")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ProjectDoesntExist = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ProjectSaved")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ProjectSaved = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_ProjectCannotOpenWithoutMedia")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_ProjectCannotOpenWithoutMedia = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_NoMediaFile")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_NoMediaFile = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_MediaFileIsMissing")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_MediaFileIsMissing = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_DeletingTemporary")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_DeletingTemporary = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_SaveBeforeOpen")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_SaveBeforeOpen = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_SaveBeforeNew")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_SaveBeforeNew = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Messages_SaveBeforeClose")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Messages_SaveBeforeClose = XMLLanguageFile.Value;
                            }
                            // The one PublicValues message is tested here, far from the button and
                            // text tests of the same group near the end of the loop.
                            if (XMLLanguageFile.Name == "Public_Messages_LanguageExist")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_Messages_LanguageExist = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Messages_Done")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Messages_Done = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Messages_YouMustAddLanguageTrack")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Messages_YouMustAddLanguageTrack = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_EndLargerThanDuration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_EndLargerThanDuration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0 = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_EndTimeExists")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_EndTimeExists = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_StartLargerThanDuration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_StartLargerThanDuration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_StartMustBeLargerThan0")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_StartMustBeLargerThan0 = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_StartMustBeLess")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_StartMustBeLess = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_OverOtherOne")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_OverOtherOne = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_StartTimeExists")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_StartTimeExists = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_YouMustWriteText")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_YouMustWriteText = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_EndTimeCheck")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_EndTimeCheck = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_StartTimeCheck")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_StartTimeCheck = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Messages_NoText")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Messages_NoText = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Value_list")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Value_list = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Type")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Type = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_ExportButton")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_ExportButton = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_ValueChangeExplain")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_ValueChangeExplain = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Value")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Value = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Encoding")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Encoding = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_FrameRate")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_FrameRate = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Data")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Data = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_OutputFormat")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_OutputFormat = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Language")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Language = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_LanguageSubtitles")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_LanguageSubtitles = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ExportDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ExportDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Volume")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Volume = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Error")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Error = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_SubtitleNo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_SubtitleNo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Controls")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Controls = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Display")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Display = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ErrorsChecker")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ErrorsChecker = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_SubtitlesData")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_SubtitlesData = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Events")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Events = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_LanguageTracks")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_LanguageTracks = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_SubtitlesDataFor")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_SubtitlesDataFor = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Time")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Time = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Second")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Second = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_SelectedSubtitle")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_SelectedSubtitle = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_SubtitlesData")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_SubtitlesData = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_SelectedLanguage")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_SelectedLanguage = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_LanguagesInTheProject")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_LanguagesInTheProject = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_EventsHistory")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_EventsHistory = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Duration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Duration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_CurrentTime")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_CurrentTime = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Pause")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Pause = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Play")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Play = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Stop")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Stop = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_SetCurrentTimeAsEnd")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_SetCurrentTimeAsEnd = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_AddSubtitleQuickMode")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_AddSubtitleQuickMode = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_DeleteSubtitlesWthErrors")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_DeleteSubtitlesWthErrors = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_CheckType")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_CheckType = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_StartChecking")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_StartChecking = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_FindSubtitles")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_FindSubtitles = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_HelpContents")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_HelpContents = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_ExtractFromID3")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_ExtractFromID3 = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Export")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Export = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Import")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Import = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Redo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Redo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Undo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Undo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Delete")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Delete = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Save")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Save = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_Open")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_Open = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_ToolStrips_New")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_ToolStrips_New = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_SubData_EditDuration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_SubData_EditDuration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_SubData_EditText")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_SubData_EditText = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_SubData_Delete")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_SubData_Delete = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_SubData_AddSubtitle")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_SubData_AddSubtitle = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_LanguageTrack_DeleteChecked")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_LanguageTrack_DeleteChecked = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_LanguageTrack_UncheckAll")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_LanguageTrack_UncheckAll = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_LanguageTrack_CheckAll")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_LanguageTrack_CheckAll = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_LanguageTrack_Duplicate")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_LanguageTrack_Duplicate = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_contextMenuStrip_LanguageTrack_AddLanguageTrack")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Add_Subtitle")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Add_Subtitle = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Add_LanguageTrack")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Add_LanguageTrack = XMLLanguageFile.Value;
                            }
                            // This is string equality, not a prefix test. The Add_Subtitle and
                            // Add_LanguageTrack elements therefore never set this field, even
                            // though their names start the same way.
                            if (XMLLanguageFile.Name == "Main_Menu_File_Add")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Add = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help_About")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help_About = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help_Tipoftheday")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help_Tipoftheday = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help_Website")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help_Website = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help_Index")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help_Index = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help_Contents")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help_Contents = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Help")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Help = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_Volume_Mute")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_Volume_Mute = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_Volume_Down")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_Volume_Down = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_Volume_Up")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_Volume_Up = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_Volume")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_Volume = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_Stop")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_Stop = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player_PlayPause")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player_PlayPause = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Player")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Player = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Tools_Settings")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Tools_Settings = XMLLanguageFile.Value;
                            }
                            // "Id3" with lower-case "d" matches the menu element, while the tool
                            // strip test above uses "ID3". The two spellings select different
                            // fields.
                            if (XMLLanguageFile.Name == "Main_Menu_Tools_ExtractFromId3")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Tools_ExtractFromId3 = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Tools_CheckSubtitlesErrors")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Tools_CheckSubtitlesErrors = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Tools")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Tools = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View_ShowDisplay")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View_ShowDisplay = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_View")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_View = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_EditDuration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_EditDuration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_EditText")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_EditText = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_SelectAll")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_SelectAll = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Delete")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Delete = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Duplicate")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Duplicate = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Redo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Redo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit_Undo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit_Undo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_Edit")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_Edit = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Exit")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Exit = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_RecentProjects")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_RecentProjects = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Properties")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Properties = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_ExportToPelbedor")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_ExportToPelbedor = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Export")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Export = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Import")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Import = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_SaveAs")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_SaveAs = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Save")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Save = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_Open")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_Open = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Main_Menu_File_New")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File_New = XMLLanguageFile.Value;
                            }
                            // "Main_Menu_File" matches only the exact name, never the many longer
                            // Main_Menu_File_ names tested before it.
                            if (XMLLanguageFile.Name == "Main_Menu_File")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Main_Menu_File = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_Language")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_Language = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_Description")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_Description = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_AddButton")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_AddButton = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_ProjectLanguagesSubtitles")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_ProjectLanguagesSubtitles = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_ProjectLanguages")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_ProjectLanguages = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_Properties")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_Properties = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_ListOf")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_ListOf = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "ID3ExtractorDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _ID3ExtractorDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_ChangeFontColor_Explain")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_ChangeFontColor_Explain = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_ChangeFontColor")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_ChangeFontColor = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_AlwaysSetRightToLeft")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_AlwaysSetRightToLeft = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_DefaultLanguage_Explain")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_DefaultLanguage_Explain = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_DefaultLanguage")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_DefaultLanguage = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_InterfaceLanguages")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_InterfaceLanguages = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_General")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_General = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SettingsDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SettingsDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "SubtitleTextDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _SubtitleTextDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_MediaFileVideo")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_MediaFileVideo = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_MediaFileSize")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_MediaFileSize = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_MediaFileType")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_MediaFileType = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_MediaFilePath")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_MediaFilePath = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_MediaFileName")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_MediaFileName = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_ProjectPath")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_ProjectPath = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_ProjectName")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_ProjectName = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PropertiesDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PropertiesDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_SelectLanguage")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_SelectLanguage = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "DurationEditor_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _DurationEditor_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Errors_Description")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Errors_Description = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Errors_Checked")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Errors_Checked = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Errors")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Errors = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Times")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Times = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "NewSubtitleDialog_Title")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _NewSubtitleDialog_Title = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "AboutBox_HistoryTab")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _AboutBox_HistoryTab = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "AboutBox_LicenseTab")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _AboutBox_LicenseTab = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "AboutBox_InfoTab")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _AboutBox_InfoTab = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_RightToLeft")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_RightToLeft = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_Text")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_Text = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_Duration")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_Duration = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_EndTime")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_EndTime = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_StartTime")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_StartTime = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "Public_LanguageName")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _Public_LanguageName = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PublicButton_Help")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PublicButton_Help = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PublicButton_Save")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PublicButton_Save = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PublicButton_Cancel")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PublicButton_Cancel = XMLLanguageFile.Value;
                            }
                            if (XMLLanguageFile.Name == "PublicButton_Close")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PublicButton_Close = XMLLanguageFile.Value;
                            }
                            // The last test in the loop. Adding a string means adding a field, a
                            // Save entry, a test here and a property, all with the same name.
                            if (XMLLanguageFile.Name == "PublicButton_Ok")
                            {
                                XMLLanguageFile.MoveToAttribute("ID");
                                _PublicButton_Ok = XMLLanguageFile.Value;
                            }
                        }
                        // Reached only when Read returns false at the end of the file. A malformed
                        // file instead throws out of Read, which leaves _Ok unchanged and the
                        // fields assigned up to that point.
                        _Ok = true;
                }
                }
                #endregion
            }
            else
            {
                // A missing file is the only path that sets Ok to false explicitly.
                _Ok = false;
                return;
            }
        }
        /// <summary>
        /// False until a Load finishes its loop. A Load that finds no file sets it false. A Load
        /// that stops at the version check or fails the root check leaves it unchanged.
        /// </summary>
        bool _Ok;
        /// <summary>
        /// Reports the flag as it stands after the last Load, and false if Load was never called.
        /// </summary>
        public bool Ok()
        {
            return _Ok;
        }
        /// <summary>
        /// Redirects only where Save writes and Load reads. The language name is untouched, and a
        /// later LanguageName assignment rebuilds the path and discards this one. Nothing checks
        /// that the folder exists.
        /// </summary>
        public void ChangePath(string NewPath)
        {
            _LanguagePath = NewPath;
        }

        #region Main Dialog
        #region Menues
        #region Menu -> File
        /// <summary>
        /// Like the other string properties, this passes straight through to its private field: the
        /// getter returns whatever Load or a setter last stored, and the setter changes nothing on
        /// disk until Save. Category and Description are the metadata that property browsers such
        /// as the WinForms PropertyGrid use to group and describe it. Saved as element
        /// Main_Menu_File in Mainwindow; the default "&amp;File" makes F the access key.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File in Main Dialog (default value = &File)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File
        {
            get
            {
                return _Main_Menu_File;
            }
            set
            {
                _Main_Menu_File = value;
            }
        }

        /// <summary>
        /// Round-trips as Main_Menu_File_New. The default "&amp;New" gives the access key N, and
        /// the setter stores any text, including an empty one, unchanged.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_New in Main Dialog (default value = &New)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_New
        {
            get
            {
                return _Main_Menu_File_New;
            }
            set
            {
                _Main_Menu_File_New = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_File_Open. The default "&amp;Open" gives access key O, and a
        /// translation without an &amp; simply has no access key.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Open in Main Dialog (default value = &Open)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Open
        {
            get
            {
                return _Main_Menu_File_Open;
            }
            set
            {
                _Main_Menu_File_Open = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_Save. The default "&amp;Save" equals PublicButton_Save's default,
        /// but the two are separate fields and elements, so translating one leaves the other alone.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Save in Main Dialog (default value = &Save)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Save
        {
            get
            {
                return _Main_Menu_File_Save;
            }
            set
            {
                _Main_Menu_File_Save = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_SaveAs. In "Save &amp;As" the &amp; comes before A, so the access
        /// key is A rather than S, which keeps it apart from "&amp;Save".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_SaveAs in Main Dialog (default value = Save &As)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_SaveAs
        {
            get
            {
                return _Main_Menu_File_SaveAs;
            }
            set
            {
                _Main_Menu_File_SaveAs = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_File_Import, with default "&amp;Import" and access key I.
        /// Main_ToolStrips_Import is a separate string whose default "Import" has no &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Import in Main Dialog (default value = &Import)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Import
        {
            get
            {
                return _Main_Menu_File_Import;
            }
            set
            {
                _Main_Menu_File_Import = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_Export. "Ex&amp;port" puts the access key on the p.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Import in Main Dialog (default value = Ex&port)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Export
        {
            get
            {
                return _Main_Menu_File_Export;
            }
            set
            {
                _Main_Menu_File_Export = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_ExportToPelbedor. The default has no &amp;, so there is no access
        /// key unless a translation adds one.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_ExportToPelbedor in Main Dialog (default value = Export To PELBEDOR Subtitles)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_ExportToPelbedor
        {
            get
            {
                return _Main_Menu_File_ExportToPelbedor;
            }
            set
            {
                _Main_Menu_File_ExportToPelbedor = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_Properties. "Prope&amp;rties" puts the access key on r, in the
        /// middle of the word, where WinForms shows it underlined.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Properties in Main Dialog (default value = Prope&rties)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Properties
        {
            get
            {
                return _Main_Menu_File_Properties;
            }
            set
            {
                _Main_Menu_File_Properties = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_RecentProjects. The default "Recent &amp;projects" gives access
        /// key p.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_RecentProjects in Main Dialog (default value = Recent &projects)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_RecentProjects
        {
            get
            {
                return _Main_Menu_File_RecentProjects;
            }
            set
            {
                _Main_Menu_File_RecentProjects = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_File_Exit. "&amp;Exit" uses E, as do the defaults "&amp;Edit" and
        /// "&amp;Extract from ID3"; the code stores each text as given and does not coordinate
        /// access keys.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Exit in Main Dialog (default value = &Exit)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Exit
        {
            get
            {
                return _Main_Menu_File_Exit;
            }
            set
            {
                _Main_Menu_File_Exit = value;
            }
        }
        #region Menu -> File -> Add
        /// <summary>
        /// Element Main_Menu_File_Add_Subtitle. Load tests names for exact equality, so this
        /// element and Main_Menu_File_Add never set each other's field despite the shared prefix.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Add_Subtitle in Main Dialog (default value = &Subtitle)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Add_Subtitle
        {
            get
            {
                return _Main_Menu_File_Add_Subtitle;
            }
            set
            {
                _Main_Menu_File_Add_Subtitle = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_File_Add_LanguageTrack. The default "&amp;Language track" gives access
        /// key L.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Add_LanguageTrack in Main Dialog (default value = &Language track)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Add_LanguageTrack
        {
            get
            {
                return _Main_Menu_File_Add_LanguageTrack;
            }
            set
            {
                _Main_Menu_File_Add_LanguageTrack = value;
            }
        }



        /// <summary>
        /// Element Main_Menu_File_Add, default "&amp;Add". Save writes this parent entry after its
        /// two sub-entries, which name matching in Load makes harmless.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_File_Add in Main Dialog (default value = &Add)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_File_Add
        {
            get
            {
                return _Main_Menu_File_Add;
            }
            set
            {
                _Main_Menu_File_Add = value;
            }
        }
        #endregion
        #endregion
        #region Menu -> Edit

        /// <summary>
        /// Element Main_Menu_Edit. The default "&amp;Edit" gives access key E, and the value is
        /// replaced only by a setter or by Load.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit in Main Dialog (default value = &Edit)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit
        {
            get
            {
                return _Main_Menu_Edit;
            }
            set
            {
                _Main_Menu_Edit = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_Edit_Undo, default "&amp;Undo". The tool strip has its own
        /// Main_ToolStrips_Undo without an &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Undo in Main Dialog (default value = &Undo)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Undo
        {
            get
            {
                return _Main_Menu_Edit_Undo;
            }
            set
            {
                _Main_Menu_Edit_Undo = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Edit_Redo. The default "&amp;Redo" gives access key R.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Redo in Main Dialog (default value = &Redo)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Redo
        {
            get
            {
                return _Main_Menu_Edit_Redo;
            }
            set
            {
                _Main_Menu_Edit_Redo = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Edit_Duplicate. "Du&amp;plicate" puts the access key on p.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Duplicate in Main Dialog (default value = Du&plicate)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Duplicate
        {
            get
            {
                return _Main_Menu_Edit_Duplicate;
            }
            set
            {
                _Main_Menu_Edit_Duplicate = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Edit_Delete. Unlike its Edit neighbours, the default "Delete" has no
        /// &amp;, so it carries no access key.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Delete in Main Dialog (default value = Delete)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Delete
        {
            get
            {
                return _Main_Menu_Edit_Delete;
            }
            set
            {
                _Main_Menu_Edit_Delete = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Edit_SelectAll. The default "&amp;Select all" gives access key S.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_SelectAll in Main Dialog (default value = &Select all)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_SelectAll
        {
            get
            {
                return _Main_Menu_Edit_SelectAll;
            }
            set
            {
                _Main_Menu_Edit_SelectAll = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Edit_EditText, default "Edit &amp;text" with access key t. The context
        /// menu keeps a separate Main_contextMenuStrip_SubData_EditText without an &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_EditText in Main Dialog (default value = Edit &text)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_EditText
        {
            get
            {
                return _Main_Menu_Edit_EditText;
            }
            set
            {
                _Main_Menu_Edit_EditText = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_Edit_EditDuration. "Edit &amp;duration" gives access key d.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_EditDuration in Main Dialog (default value = Edit &duration)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_EditDuration
        {
            get
            {
                return _Main_Menu_Edit_EditDuration;
            }
            set
            {
                _Main_Menu_Edit_EditDuration = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_Edit_Copy, with default "Copy" and no &amp;. Save writes Copy, Cut and
        /// Paste near the top of Mainwindow, away from the other Edit entries.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Copy in Main Dialog (default value = Copy)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Copy
        {
            get
            {
                return _Main_Menu_Edit_Copy;
            }
            set
            {
                _Main_Menu_Edit_Copy = value;
            }
        }
        /// <summary>
        /// Element Main_Menu_Edit_Cut. The default "Cut" has no access key.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Cut in Main Dialog (default value = Cut)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Cut
        {
            get
            {
                return _Main_Menu_Edit_Cut;
            }
            set
            {
                _Main_Menu_Edit_Cut = value;
            }
        }
        /// <summary>
        /// Element Main_Menu_Edit_Paste. The default "Paste" has no access key.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Edit_Paste in Main Dialog (default value = Paste)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Edit_Paste
        {
            get
            {
                return _Main_Menu_Edit_Paste;
            }
            set
            {
                _Main_Menu_Edit_Paste = value;
            }
        }
        #endregion
        #region Menu -> View
        /// <summary>
        /// Element Main_Menu_View. The default "&amp;View" gives access key V.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_View in Main Dialog (default value = &View)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View
        {
            get
            {
                return _Main_Menu_View;
            }
            set
            {
                _Main_Menu_View = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_View_ShowDisplay, default "&amp;Show Display Only" with access key S.
        /// Main_Messages_Showdisplay is a different string with its own element.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_View_ShowDisplay in Main Dialog (default value = &Show Display Only)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View_ShowDisplay
        {
            get
            {
                return _Main_Menu_View_ShowDisplay;
            }
            set
            {
                _Main_Menu_View_ShowDisplay = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_View_ShowControls. "Show &amp;Controls" gives access key C, and
        /// Main_Messages_ShowControls is stored separately.
        /// </summary>
        [DescriptionAttribute("The text of Main_Menu_View_ShowControls in Main Dialog (default value = Show &Controls)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View_ShowControls
        {
            get
            {
                return _Main_Menu_View_ShowControls;
            }
            set
            {
                _Main_Menu_View_ShowControls = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_View_ShowSubtitle. "Show Su&amp;btitle" puts the access key on b,
        /// inside the word.
        /// </summary>
        [DescriptionAttribute("The text of Main_Menu_View_ShowSubtitle in Main Dialog (default value = Show Su&btitle)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View_ShowSubtitle
        {
            get
            {
                return _Main_Menu_View_ShowSubtitle;
            }
            set
            {
                _Main_Menu_View_ShowSubtitle = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_View_Font. The default "&amp;Font" gives access key F.
        /// </summary>
        [DescriptionAttribute("The text of Main_Menu_View_Font in Main Dialog (default value = &Font)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View_Font
        {
            get
            {
                return _Main_Menu_View_Font;
            }
            set
            {
                _Main_Menu_View_Font = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_View_SliderTicklish, default "Slider &amp;Ticklish" with access key T.
        /// Main_Messages_SliderTicklish holds a separate variant without the &amp;.
        /// </summary>
        [DescriptionAttribute("The text of Main_Menu_View_SliderTicklish in Main Dialog (default value = Slider &Ticklish)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_View_SliderTicklish
        {
            get
            {
                return _Main_Menu_View_SliderTicklish;
            }
            set
            {
                _Main_Menu_View_SliderTicklish = value;
            }
        }
        #endregion
        #region Menu -> Tools
        /// <summary>
        /// Element Main_Menu_Tools. The default "&amp;Tools" gives access key T.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Tools in Main Dialog (default value = &Tools)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Tools
        {
            get
            {
                return _Main_Menu_Tools;
            }
            set
            {
                _Main_Menu_Tools = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Tools_CheckSubtitlesErrors. "&amp;Check subtitles errors" gives access
        /// key C.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Tools_CheckSubtitlesErrors in Main Dialog (default value = &Check subtitles errors)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Tools_CheckSubtitlesErrors
        {
            get
            {
                return _Main_Menu_Tools_CheckSubtitlesErrors;
            }
            set
            {
                _Main_Menu_Tools_CheckSubtitlesErrors = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Tools_ExtractFromId3, spelled with a lower-case "d" in Id3, unlike
        /// Main_ToolStrips_ExtractFromID3. Load compares case-sensitively, so each name must stay
        /// exactly as written.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Tools_ExtractFromId3 in Main Dialog (default value = &Extract from ID3)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Tools_ExtractFromId3
        {
            get
            {
                return _Main_Menu_Tools_ExtractFromId3;
            }
            set
            {
                _Main_Menu_Tools_ExtractFromId3 = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_Tools_Settings. The default "&amp;Settings" gives access key S.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Tools_Settings in Main Dialog (default value = &Settings)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Tools_Settings
        {
            get
            {
                return _Main_Menu_Tools_Settings;
            }
            set
            {
                _Main_Menu_Tools_Settings = value;
            }
        }
        #endregion
        #region Menu -> Player
        /// <summary>
        /// Element Main_Menu_Player. The default "&amp;Player" gives access key P.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player in Main Dialog (default value = &Player)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player
        {
            get
            {
                return _Main_Menu_Player;
            }
            set
            {
                _Main_Menu_Player = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Player_PlayPause. "&amp;Play / Pause" has one &amp; and so one access
        /// key, P; the slash and spaces are ordinary text.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_PlayPause in Main Dialog (default value = &Play / Pause)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_PlayPause
        {
            get
            {
                return _Main_Menu_Player_PlayPause;
            }
            set
            {
                _Main_Menu_Player_PlayPause = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Player_Stop, default "&amp;Stop". Main_ToolStrips_Stop is a separate
        /// plain "Stop".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_Stop in Main Dialog (default value = &Stop)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_Stop
        {
            get
            {
                return _Main_Menu_Player_Stop;
            }
            set
            {
                _Main_Menu_Player_Stop = value;
            }
        }

        /// <summary>
        /// Element Main_Menu_Player_Volume, default "&amp;Volume" with access key V. Main_Volume is
        /// a separate string without the &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_Volume in Main Dialog (default value = &Volume)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_Volume
        {
            get
            {
                return _Main_Menu_Player_Volume;
            }
            set
            {
                _Main_Menu_Player_Volume = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Player_Volume_Up. The default "&amp;Up" gives access key U.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_Volume_Up in Main Dialog (default value = &Up)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_Volume_Up
        {
            get
            {
                return _Main_Menu_Player_Volume_Up;
            }
            set
            {
                _Main_Menu_Player_Volume_Up = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Player_Volume_Down. The default "&amp;Down" gives access key D.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_Volume_Down in Main Dialog (default value = &Down)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_Volume_Down
        {
            get
            {
                return _Main_Menu_Player_Volume_Down;
            }
            set
            {
                _Main_Menu_Player_Volume_Down = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Player_Volume_Mute. The default "&amp;Mute" gives access key M.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Player_Volume_Mute in Main Dialog (default value = &Mute)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_Volume_Mute
        {
            get
            {
                return _Main_Menu_Player_Volume_Mute;
            }
            set
            {
                _Main_Menu_Player_Volume_Mute = value;
            }
        }
        /// <summary>
        /// Element Main_Menu_Player_JumpIntoTime, the first entry Save writes in Mainwindow. The
        /// default "&amp;Jump into time" gives access key J.
        /// </summary>
        [DescriptionAttribute("The text of Main_Menu_Player_JumpIntoTime in Main Dialog (default value = &Jump into time)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Player_JumpIntoTime
        {
            get
            {
                return _Main_Menu_Player_JumpIntoTime;
            }
            set
            {
                _Main_Menu_Player_JumpIntoTime = value;
            }
        }
        #endregion
        #region Menu -> Help

        /// <summary>
        /// Element Main_Menu_Help. The default "&amp;Help" matches PublicButton_Help's default, but
        /// the two are stored and loaded separately.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help in Main Dialog (default value = &Help)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help
        {
            get
            {
                return _Main_Menu_Help;
            }
            set
            {
                _Main_Menu_Help = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Help_Contents. The default "&amp;Contents" gives access key C.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help_Contents in Main Dialog (default value = &Contents)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help_Contents
        {
            get
            {
                return _Main_Menu_Help_Contents;
            }
            set
            {
                _Main_Menu_Help_Contents = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Help_Index. The default "&amp;Index" gives access key I.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help_Index in Main Dialog (default value = &Index)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help_Index
        {
            get
            {
                return _Main_Menu_Help_Index;
            }
            set
            {
                _Main_Menu_Help_Index = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Help_Website. The default "&amp;Website" gives access key W.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help_Website in Main Dialog (default value = &Website)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help_Website
        {
            get
            {
                return _Main_Menu_Help_Website;
            }
            set
            {
                _Main_Menu_Help_Website = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Help_Tipoftheday, with lower-case "oftheday" in the field, the element
        /// and the Load test alike. "&amp;Tip of the day" gives access key T.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help_Tipoftheday in Main Dialog (default value = &Tip of the day)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help_Tipoftheday
        {
            get
            {
                return _Main_Menu_Help_Tipoftheday;
            }
            set
            {
                _Main_Menu_Help_Tipoftheday = value;
            }
        }


        /// <summary>
        /// Element Main_Menu_Help_About. The default "&amp;About" gives access key A.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Menu_Help_About in Main Dialog (default value = &About)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Menu_Help_About
        {
            get
            {
                return _Main_Menu_Help_About;
            }
            set
            {
                _Main_Menu_Help_About = value;
            }
        }
        #endregion
        #endregion

        #region context Menues
        /// <summary>
        /// Element Main_contextMenuStrip_SubData_EditDuration. The lower-case "context" is part of
        /// the name in both Save and Load, and the default "Edit duration" has no &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_SubData_EditDuration in Main Dialog (default value = Edit duration)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_SubData_EditDuration
        {
            get
            {
                return _Main_contextMenuStrip_SubData_EditDuration;
            }
            set
            {
                _Main_contextMenuStrip_SubData_EditDuration = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_SubData_EditText. The default "Edit text" lacks the &amp;
        /// that the Edit menu's version uses.
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_SubData_EditText in Main Dialog (default value = Edit text)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_SubData_EditText
        {
            get
            {
                return _Main_contextMenuStrip_SubData_EditText;
            }
            set
            {
                _Main_contextMenuStrip_SubData_EditText = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_SubData_Delete. Its default "Delete" has the same text as
        /// Main_Menu_Edit_Delete and Main_ToolStrips_Delete, but it is a separate entry.
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_SubData_Delete in Main Dialog (default value = Delete)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_SubData_Delete
        {
            get
            {
                return _Main_contextMenuStrip_SubData_Delete;
            }
            set
            {
                _Main_contextMenuStrip_SubData_Delete = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_SubData_AddSubtitle, default "Add Subtitle". It changes
        /// only this instance until Save runs.
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_SubData_AddSubtitle in Main Dialog (default value = Add Subtitle)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_SubData_AddSubtitle
        {
            get
            {
                return _Main_contextMenuStrip_SubData_AddSubtitle;
            }
            set
            {
                _Main_contextMenuStrip_SubData_AddSubtitle = value;
            }
        }


        /// <summary>
        /// Element Main_contextMenuStrip_LanguageTrack_DeleteChecked, default "Delete checked
        /// language".
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_LanguageTrack_DeleteChecked in Main Dialog (default value = Delete checked language)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_LanguageTrack_DeleteChecked
        {
            get
            {
                return _Main_contextMenuStrip_LanguageTrack_DeleteChecked;
            }
            set
            {
                _Main_contextMenuStrip_LanguageTrack_DeleteChecked = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_LanguageTrack_UncheckAll, default "Uncheck all".
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_LanguageTrack_UncheckAll in Main Dialog (default value = Uncheck all)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_LanguageTrack_UncheckAll
        {
            get
            {
                return _Main_contextMenuStrip_LanguageTrack_UncheckAll;
            }
            set
            {
                _Main_contextMenuStrip_LanguageTrack_UncheckAll = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_LanguageTrack_CheckAll, default "Check all". Load compares
        /// whole names, so "CheckAll" and "UncheckAll" never collide.
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_LanguageTrack_CheckAll in Main Dialog (default value = Check all)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_LanguageTrack_CheckAll
        {
            get
            {
                return _Main_contextMenuStrip_LanguageTrack_CheckAll;
            }
            set
            {
                _Main_contextMenuStrip_LanguageTrack_CheckAll = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_LanguageTrack_Duplicate, default "Duplicate to other
        /// language".
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_LanguageTrack_Duplicate in Main Dialog (default value = Duplicate to other language)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_LanguageTrack_Duplicate
        {
            get
            {
                return _Main_contextMenuStrip_LanguageTrack_Duplicate;
            }
            set
            {
                _Main_contextMenuStrip_LanguageTrack_Duplicate = value;
            }
        }

        /// <summary>
        /// Element Main_contextMenuStrip_LanguageTrack_AddLanguageTrack, the last context menu
        /// entry Save writes, with default "Add new language track".
        /// </summary>
        [DescriptionAttribute("The text of _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack in Main Dialog (default value = Add new language track)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_contextMenuStrip_LanguageTrack_AddLanguageTrack
        {
            get
            {
                return _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack;
            }
            set
            {
                _Main_contextMenuStrip_LanguageTrack_AddLanguageTrack = value;
            }
        }
        #endregion

        #region ToolStrip
        /// <summary>
        /// Element Main_ToolStrips_New, default "New". None of the tool strip defaults contains an
        /// &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_New in Main Dialog (default value = New)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_New
        {
            get
            {
                return _Main_ToolStrips_New;
            }
            set
            {
                _Main_ToolStrips_New = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Open, default "Open".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Open in Main Dialog (default value = Open)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Open
        {
            get
            {
                return _Main_ToolStrips_Open;
            }
            set
            {
                _Main_ToolStrips_Open = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Save, default "Save". It is separate from the menu and button
        /// variants that carry an &amp;.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Open in Main Dialog (default value = Save)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Save
        {
            get
            {
                return _Main_ToolStrips_Save;
            }
            set
            {
                _Main_ToolStrips_Save = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Delete, default "Delete".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Delete in Main Dialog (default value = Delete)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Delete
        {
            get
            {
                return _Main_ToolStrips_Delete;
            }
            set
            {
                _Main_ToolStrips_Delete = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Undo, default "Undo".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Undo in Main Dialog (default value = Undo)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Undo
        {
            get
            {
                return _Main_ToolStrips_Undo;
            }
            set
            {
                _Main_ToolStrips_Undo = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Redo, default "Redo".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Redo in Main Dialog (default value = Redo)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Redo
        {
            get
            {
                return _Main_ToolStrips_Redo;
            }
            set
            {
                _Main_ToolStrips_Redo = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Import, default "Import".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Import in Main Dialog (default value = Import)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Import
        {
            get
            {
                return _Main_ToolStrips_Import;
            }
            set
            {
                _Main_ToolStrips_Import = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Export, default "Export".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Export in Main Dialog (default value = Export)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Export
        {
            get
            {
                return _Main_ToolStrips_Export;
            }
            set
            {
                _Main_ToolStrips_Export = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_ExtractFromID3, with upper-case "ID3". Load's case-sensitive
        /// test must use the same spelling.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_ExtractFromID3 in Main Dialog (default value = Extract synchronized lyric from media file's ID3 tags)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_ExtractFromID3
        {
            get
            {
                return _Main_ToolStrips_ExtractFromID3;
            }
            set
            {
                _Main_ToolStrips_ExtractFromID3 = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_HelpContents, default "Help Contents".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_HelpContents in Main Dialog (default value = Help Contents)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_HelpContents
        {
            get
            {
                return _Main_ToolStrips_HelpContents;
            }
            set
            {
                _Main_ToolStrips_HelpContents = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_FindSubtitles, default "Find subtitle(s) with this text".
        /// Parentheses need no escaping in an XML attribute.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_FindSubtitles in Main Dialog (default value = Find subtitle(s) with this text)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_FindSubtitles
        {
            get
            {
                return _Main_ToolStrips_FindSubtitles;
            }
            set
            {
                _Main_ToolStrips_FindSubtitles = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_StartChecking, default "Start checking subtitles".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_StartChecking in Main Dialog (default value = Start checking subtitles)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_StartChecking
        {
            get
            {
                return _Main_ToolStrips_StartChecking;
            }
            set
            {
                _Main_ToolStrips_StartChecking = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_CheckType, default "Check type".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_CheckType in Main Dialog (default value = Check type)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_CheckType
        {
            get
            {
                return _Main_ToolStrips_CheckType;
            }
            set
            {
                _Main_ToolStrips_CheckType = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_DeleteSubtitlesWthErrors. The property, field, element and Load
        /// test all spell it "Wth", so renaming any one of them breaks the round trip for this
        /// string.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_DeleteSubtitlesWthErrors in Main Dialog (default value = Delete the subtitle(s) that contain these error(s))")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_DeleteSubtitlesWthErrors
        {
            get
            {
                return _Main_ToolStrips_DeleteSubtitlesWthErrors;
            }
            set
            {
                _Main_ToolStrips_DeleteSubtitlesWthErrors = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_AddSubtitleQuickMode. The getter returns the two-line default,
        /// newline included, until a translation replaces it.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_AddSubtitleQuickMode in Main Dialog (default value = add subtitle here\n(Quick mode, Hold for desired duration)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_AddSubtitleQuickMode
        {
            get
            {
                return _Main_ToolStrips_AddSubtitleQuickMode;
            }
            set
            {
                _Main_ToolStrips_AddSubtitleQuickMode = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_SetCurrentTimeAsEnd. The apostrophe in "subtitle's" needs no
        /// escaping inside the double-quoted attribute XmlWriter produces.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_SetCurrentTimeAsEnd in Main Dialog (default value = Set current time as subtitle's end time")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_SetCurrentTimeAsEnd
        {
            get
            {
                return _Main_ToolStrips_SetCurrentTimeAsEnd;
            }
            set
            {
                _Main_ToolStrips_SetCurrentTimeAsEnd = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Stop, default "Stop".
        /// </summary>
        [DescriptionAttribute("The text of Main_ToolStrips_Stop in Main Dialog (default value = Stop")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Stop
        {
            get
            {
                return _Main_ToolStrips_Stop;
            }
            set
            {
                _Main_ToolStrips_Stop = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Play, default "Play".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Play in Main Dialog (default value = Play")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Play
        {
            get
            {
                return _Main_ToolStrips_Play;
            }
            set
            {
                _Main_ToolStrips_Play = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Pause, default "Pause".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Pause in Main Dialog (default value = Pause")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Pause
        {
            get
            {
                return _Main_ToolStrips_Pause;
            }
            set
            {
                _Main_ToolStrips_Pause = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_CurrentTime, default "Current Time".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_CurrentTime in Main Dialog (default value = Current Time")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_CurrentTime
        {
            get
            {
                return _Main_ToolStrips_CurrentTime;
            }
            set
            {
                _Main_ToolStrips_CurrentTime = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Duration, default "Duration". It has the same text as
        /// Public_Duration but its own field and element.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Duration in Main Dialog (default value = Duration)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Duration
        {
            get
            {
                return _Main_ToolStrips_Duration;
            }
            set
            {
                _Main_ToolStrips_Duration = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_EventsHistory, default "Events history, select an event to
        /// switch to.".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_EventsHistory in Main Dialog (default value = Events history, select an event to switch to.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_EventsHistory
        {
            get
            {
                return _Main_ToolStrips_EventsHistory;
            }
            set
            {
                _Main_ToolStrips_EventsHistory = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_LanguagesInTheProject, default "Languages in the project".
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_LanguagesInTheProject in Main Dialog (default value = Languages in the project)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_LanguagesInTheProject
        {
            get
            {
                return _Main_ToolStrips_LanguagesInTheProject;
            }
            set
            {
                _Main_ToolStrips_LanguagesInTheProject = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_SelectedLanguage. The default ends in ": " with a trailing
        /// space, and XML attributes keep it through a save and load.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_SelectedLanguage in Main Dialog (default value = Selected language : )")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_SelectedLanguage
        {
            get
            {
                return _Main_ToolStrips_SelectedLanguage;
            }
            set
            {
                _Main_ToolStrips_SelectedLanguage = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_SubtitlesData, default "Subtitles data, no selected subtitles.".
        /// Main_SubtitlesData is a different, shorter string.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_SubtitlesData in Main Dialog (default value = Subtitles data, no selected subtitles.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_SubtitlesData
        {
            get
            {
                return _Main_ToolStrips_SubtitlesData;
            }
            set
            {
                _Main_ToolStrips_SubtitlesData = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_SelectedSubtitle. The default "Selected subtitle's : " keeps its
        /// trailing space through the file.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_SelectedSubtitle in Main Dialog (default value = Selected subtitle's : )")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_SelectedSubtitle
        {
            get
            {
                return _Main_ToolStrips_SelectedSubtitle;
            }
            set
            {
                _Main_ToolStrips_SelectedSubtitle = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Second, default "Second : " with the trailing space included.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Second in Main Dialog (default value = Second : )")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Second
        {
            get
            {
                return _Main_ToolStrips_Second;
            }
            set
            {
                _Main_ToolStrips_Second = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_Time, default "Time :   " with three trailing spaces, all
        /// preserved as attribute text.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_Time in Main Dialog (default value = Time :   )")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_Time
        {
            get
            {
                return _Main_ToolStrips_Time;
            }
            set
            {
                _Main_ToolStrips_Time = value;
            }
        }


        /// <summary>
        /// Element Main_ToolStrips_SubtitlesDataFor. Unlike its ": " neighbours, the default
        /// "Subtitles data for" has no trailing space.
        /// </summary>
        [DescriptionAttribute("The text of _Main_ToolStrips_SubtitlesDataFor in Main Dialog (default value = Subtitles data for)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ToolStrips_SubtitlesDataFor
        {
            get
            {
                return _Main_ToolStrips_SubtitlesDataFor;
            }
            set
            {
                _Main_ToolStrips_SubtitlesDataFor = value;
            }
        }
        #endregion

        #region Important Controls
        /// <summary>
        /// Element Main_LanguageTracks, default "Language Tracks".
        /// </summary>
        [DescriptionAttribute("The text of _Main_LanguageTracks in Main Dialog (default value = Language Tracks)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_LanguageTracks
        {
            get
            {
                return _Main_LanguageTracks;
            }
            set
            {
                _Main_LanguageTracks = value;
            }
        }


        /// <summary>
        /// Element Main_Events, default "Events".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Events in Main Dialog (default value = Events)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Events
        {
            get
            {
                return _Main_Events;
            }
            set
            {
                _Main_Events = value;
            }
        }


        /// <summary>
        /// Element Main_SubtitlesData, default "Subtitles Data".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Events in Main Dialog (default value = Subtitles Data)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_SubtitlesData
        {
            get
            {
                return _Main_SubtitlesData;
            }
            set
            {
                _Main_SubtitlesData = value;
            }
        }


        /// <summary>
        /// Element Main_ErrorsChecker, default "Errors checker".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Events in Main Dialog (default value = Errors checker)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_ErrorsChecker
        {
            get
            {
                return _Main_ErrorsChecker;
            }
            set
            {
                _Main_ErrorsChecker = value;
            }
        }


        /// <summary>
        /// Element Main_Display, default "Display".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Events in Main Dialog (default value = Display)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Display
        {
            get
            {
                return _Main_Display;
            }
            set
            {
                _Main_Display = value;
            }
        }


        /// <summary>
        /// Element Main_Controls, default "Controls".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Controls in Main Dialog (default value = Controls)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Controls
        {
            get
            {
                return _Main_Controls;
            }
            set
            {
                _Main_Controls = value;
            }
        }


        /// <summary>
        /// Element Main_SubtitleNo, default "Subtitle #". The # is an ordinary character in both C#
        /// strings and XML attributes.
        /// </summary>
        [DescriptionAttribute("The text of _Main_SubtitleNo in Main Dialog (default value = Subtitle #)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_SubtitleNo
        {
            get
            {
                return _Main_SubtitleNo;
            }
            set
            {
                _Main_SubtitleNo = value;
            }
        }


        /// <summary>
        /// Element Main_Error, default "Error".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Error in Main Dialog (default value = Error)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Error
        {
            get
            {
                return _Main_Error;
            }
            set
            {
                _Main_Error = value;
            }
        }


        /// <summary>
        /// Element Main_Volume, default "Volume", with no &amp; unlike Main_Menu_Player_Volume.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Volume in Main Dialog (default value = Volume)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Volume
        {
            get
            {
                return _Main_Volume;
            }
            set
            {
                _Main_Volume = value;
            }
        }
        #endregion

        #region Main Messages
        /// <summary>
        /// Element Main_Messages_SaveBeforeClose, the last message Save writes before the Main_
        /// control labels.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_SaveBeforeClose in Main Dialog (default value = Do you want to save changes before closing?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_SaveBeforeClose
        {
            get
            {
                return _Main_Messages_SaveBeforeClose;
            }
            set
            {
                _Main_Messages_SaveBeforeClose = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_SaveBeforeNew. It is one of three parallel save prompts that are
        /// stored independently.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_SaveBeforeNew in Main Dialog (default value = Do you want to save changes before creating new project?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_SaveBeforeNew
        {
            get
            {
                return _Main_Messages_SaveBeforeNew;
            }
            set
            {
                _Main_Messages_SaveBeforeNew = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_SaveBeforeOpen. The default ends with a question mark and no
        /// trailing space.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_SaveBeforeOpen in Main Dialog (default value = Do you want to save changes before opening another project?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_SaveBeforeOpen
        {
            get
            {
                return _Main_Messages_SaveBeforeOpen;
            }
            set
            {
                _Main_Messages_SaveBeforeOpen = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_DeletingTemporary. The default "Deleting Temporary Files..." ends
        /// in three dots that are plain characters.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_DeletingTemporary in Main Dialog (default value = Deleting Temporary Files...)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_DeletingTemporary
        {
            get
            {
                return _Main_Messages_DeletingTemporary;
            }
            set
            {
                _Main_Messages_DeletingTemporary = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_MediaFileIsMissing. The default holds a newline between its two
        /// sentences, and the getter returns it as is.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_MediaFileIsMissing in Main Dialog (default value = The media file that attached to this project is missing!!\nDo you want to locate the media file?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_MediaFileIsMissing
        {
            get
            {
                return _Main_Messages_MediaFileIsMissing;
            }
            set
            {
                _Main_Messages_MediaFileIsMissing = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_NoMediaFile, default "No Media File".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_NoMediaFile in Main Dialog (default value = No Media File)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_NoMediaFile
        {
            get
            {
                return _Main_Messages_NoMediaFile;
            }
            set
            {
                _Main_Messages_NoMediaFile = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ProjectCannotOpenWithoutMedia. The default starts with a
        /// lower-case "project" and is stored exactly as given.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ProjectCannotOpenWithoutMedia in Main Dialog (default value = project cannot open without a media file !!)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ProjectCannotOpenWithoutMedia
        {
            get
            {
                return _Main_Messages_ProjectCannotOpenWithoutMedia;
            }
            set
            {
                _Main_Messages_ProjectCannotOpenWithoutMedia = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ProjectSaved, default "Project saved.".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ProjectSaved in Main Dialog (default value = Project saved.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ProjectSaved
        {
            get
            {
                return _Main_Messages_ProjectSaved;
            }
            set
            {
                _Main_Messages_ProjectSaved = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ProjectDoesntExist. The apostrophe in "doesn't" is written
        /// unescaped inside the double-quoted attribute.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ProjectDoesntExist in Main Dialog (default value = Project doesn't exist !!)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ProjectDoesntExist
        {
            get
            {
                return _Main_Messages_ProjectDoesntExist;
            }
            set
            {
                _Main_Messages_ProjectDoesntExist = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_LanguageAdded, default "Language added.".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_LanguageAdded in Main Dialog (default value = Language added.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_LanguageAdded
        {
            get
            {
                return _Main_Messages_LanguageAdded;
            }
            set
            {
                _Main_Messages_LanguageAdded = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_LanguageReplace. It is separate from
        /// Public_Messages_LanguageExist, which has similar wording but is saved in PublicValues.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_LanguageReplace in Main Dialog (default value = Language's Already Exist, Do you want to replace it ?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_LanguageReplace
        {
            get
            {
                return _Main_Messages_LanguageReplace;
            }
            set
            {
                _Main_Messages_LanguageReplace = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_LanguageDuplicated, default "Language duplicated.".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_LanguageDuplicated in Main Dialog (default value = Language duplicated.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_LanguageDuplicated
        {
            get
            {
                return _Main_Messages_LanguageDuplicated;
            }
            set
            {
                _Main_Messages_LanguageDuplicated = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_DeleteCheckedLanguages, default "Are you sure you want to delete
        /// checked language(s)?".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_DeleteCheckedLanguages in Main Dialog (default value = Are you sure you want to delete checked language(s)?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_DeleteCheckedLanguages
        {
            get
            {
                return _Main_Messages_DeleteCheckedLanguages;
            }
            set
            {
                _Main_Messages_DeleteCheckedLanguages = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_DeleteSelectedSubtitles. The default ends with "? " including a
        /// trailing space, which is kept through the file.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_DeleteSelectedSubtitles in Main Dialog (default value = Are you sure you want to delete selected subtitles?)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_DeleteSelectedSubtitles
        {
            get
            {
                return _Main_Messages_DeleteSelectedSubtitles;
            }
            set
            {
                _Main_Messages_DeleteSelectedSubtitles = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_Searching, default "Searching " with a trailing space.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_Searching in Main Dialog (default value = Searching )")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_Searching
        {
            get
            {
                return _Main_Messages_Searching;
            }
            set
            {
                _Main_Messages_Searching = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_Done, default "Done.". It is separate from
        /// ExportDialog_Messages_Done, whose default is "Done!!".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_Done in Main Dialog (default value = Done.)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_Done
        {
            get
            {
                return _Main_Messages_Done;
            }
            set
            {
                _Main_Messages_Done = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_UnsupportedFormat, default "Unsupported Format".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_UnsupportedFormat in Main Dialog (default value = Unsupported Format)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_UnsupportedFormat
        {
            get
            {
                return _Main_Messages_UnsupportedFormat;
            }
            set
            {
                _Main_Messages_UnsupportedFormat = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_CheckingMedia. The default "Checking media ....." has a space and
        /// five dots, all stored literally.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_CheckingMedia in Main Dialog (default value = Checking media .....)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_CheckingMedia
        {
            get
            {
                return _Main_Messages_CheckingMedia;
            }
            set
            {
                _Main_Messages_CheckingMedia = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_NoErrors, default "There's no error(s) !!".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_NoErrors in Main Dialog (default value = There's no error(s) !!)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_NoErrors
        {
            get
            {
                return _Main_Messages_NoErrors;
            }
            set
            {
                _Main_Messages_NoErrors = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ErrorsFix. The default has a newline after "each subtitle of
        /// them,", so the getter returns two lines.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ErrorsFix in Main Dialog (default value = You can fix these errors by editing start/end time and text for each subtitle of them,\nThis will delete them all, Are you sure about that ?!!)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ErrorsFix
        {
            get
            {
                return _Main_Messages_ErrorsFix;
            }
            set
            {
                _Main_Messages_ErrorsFix = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_AddMark, default "Add mark".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_AddMark in Main Dialog (default value = Add mark)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_AddMark
        {
            get
            {
                return _Main_Messages_AddMark;
            }
            set
            {
                _Main_Messages_AddMark = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_RemoveMark, default "Remove mark".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_RemoveMark in Main Dialog (default value = Remove mark)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_RemoveMark
        {
            get
            {
                return _Main_Messages_RemoveMark;
            }
            set
            {
                _Main_Messages_RemoveMark = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_GoToMark, default "Go to this mark".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_GoToMark in Main Dialog (default value = Go to this mark)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_GoToMark
        {
            get
            {
                return _Main_Messages_GoToMark;
            }
            set
            {
                _Main_Messages_GoToMark = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_JumpToTime, default "Jump to time". It is separate from
        /// Main_Menu_Player_JumpIntoTime, whose default is "&amp;Jump into time".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_JumpToTime in Main Dialog (default value = Jump to time)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_JumpToTime
        {
            get
            {
                return _Main_Messages_JumpToTime;
            }
            set
            {
                _Main_Messages_JumpToTime = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_CurrentTimeSeconds. The default "Current time (seconds)" uses
        /// lower-case "seconds".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_CurrentTimeSeconds in Main Dialog (default value = Current time (seconds))")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_CurrentTimeSeconds
        {
            get
            {
                return _Main_Messages_CurrentTimeSeconds;
            }
            set
            {
                _Main_Messages_CurrentTimeSeconds = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_DurationSeconds. The default "Duration (Seconds)" capitalises
        /// "Seconds", unlike the current-time text.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_DurationSeconds in Main Dialog (default value = Duration (Seconds))")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_DurationSeconds
        {
            get
            {
                return _Main_Messages_DurationSeconds;
            }
            set
            {
                _Main_Messages_DurationSeconds = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_SliderTicklish, default "Slider ticklish" without the &amp; of the
        /// menu version.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_SliderTicklish in Main Dialog (default value = Slider ticklish)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_SliderTicklish
        {
            get
            {
                return _Main_Messages_SliderTicklish;
            }
            set
            {
                _Main_Messages_SliderTicklish = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_EnableSound, default "Enable sound".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_EnableSound in Main Dialog (default value = Enable sound)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_EnableSound
        {
            get
            {
                return _Main_Messages_EnableSound;
            }
            set
            {
                _Main_Messages_EnableSound = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ShowSubtitle, default "Show subtitle".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ShowSubtitle in Main Dialog (default value = Show subtitle)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ShowSubtitle
        {
            get
            {
                return _Main_Messages_ShowSubtitle;
            }
            set
            {
                _Main_Messages_ShowSubtitle = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ShowControls, default "Show controls".
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ShowControls in Main Dialog (default value = Show controls)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ShowControls
        {
            get
            {
                return _Main_Messages_ShowControls;
            }
            set
            {
                _Main_Messages_ShowControls = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_ChangeFontColor. Its default contains a comma and parentheses,
        /// neither of which needs XML escaping.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_ChangeFontColor in Main Dialog (default value = Change font, color of subtitle (for view only))")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_ChangeFontColor
        {
            get
            {
                return _Main_Messages_ChangeFontColor;
            }
            set
            {
                _Main_Messages_ChangeFontColor = value;
            }
        }


        /// <summary>
        /// Element Main_Messages_Showdisplay, with a lower-case "d" in the field, the element and
        /// the Load test. Load's case-sensitive comparison requires the three to agree.
        /// </summary>
        [DescriptionAttribute("The text of _Main_Messages_Showdisplay in Main Dialog (default value = Show display only)")]
        [CategoryAttribute("Main Dialog")]
        public string Main_Messages_Showdisplay
        {
            get
            {
                return _Main_Messages_Showdisplay;
            }
            set
            {
                _Main_Messages_Showdisplay = value;
            }
        }
        #endregion
        #endregion
        #region About Box Dialog
        /// <summary>
        /// Category AboutBox. Element AboutBox_InfoTab is the second one Save writes in that group,
        /// after CreditsTab; default "Info".
        /// </summary>
        [DescriptionAttribute("Set text of Info Tab in about box dialog (default value ='Info')")]
        [CategoryAttribute("AboutBox")]
        public string AboutBox_InfoTab
        {
            get
            {
                return _AboutBox_InfoTab;
            }
            set
            {
                _AboutBox_InfoTab = value;
            }
        }


        /// <summary>
        /// Element AboutBox_LicenseTab, default "License".
        /// </summary>
        [DescriptionAttribute("Set text of License Tab in about box dialog (default value ='License')")]
        [CategoryAttribute("AboutBox")]
        public string AboutBox_LicenseTab
        {
            get
            {
                return _AboutBox_LicenseTab;
            }
            set
            {
                _AboutBox_LicenseTab = value;
            }
        }


        /// <summary>
        /// Element AboutBox_HistoryTab, the last entry in the AboutBox group; default "History".
        /// </summary>
        [DescriptionAttribute("Set text of History Tab in about box dialog (default value ='History')")]
        [CategoryAttribute("AboutBox")]
        public string AboutBox_HistoryTab
        {
            get
            {
                return _AboutBox_HistoryTab;
            }
            set
            {
                _AboutBox_HistoryTab = value;
            }
        }

        /// <summary>
        /// Element AboutBox_CreditsTab, written first in its group. Load picks it up wherever it
        /// appears, since only the name counts.
        /// </summary>
        [DescriptionAttribute("Set text of Credits Tab in about box dialog (default value ='Credits')")]
        [CategoryAttribute("AboutBox")]
        public string AboutBox_CreditsTab
        {
            get
            {
                return _AboutBox_CreditsTab;
            }
            set
            {
                _AboutBox_CreditsTab = value;
            }
        }
        #endregion
        #region New Subtitle Dialog Fields
        /// <summary>
        /// Element NewSubtitleDialog_Title, default "New Subtitle", written after the dialog's
        /// messages.
        /// </summary>
        [DescriptionAttribute("The Title text of New Subtitle Dialog (default value = New Subtitle)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Title
        {
            get
            {
                return _NewSubtitleDialog_Title;
            }
            set
            {
                _NewSubtitleDialog_Title = value;
            }
        }

        /// <summary>
        /// Element NewSubtitleDialog_Times, default "Times".
        /// </summary>
        [DescriptionAttribute("The Times text of groupbox in New Subtitle Dialog (default value = Times)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Times
        {
            get
            {
                return _NewSubtitleDialog_Times;
            }
            set
            {
                _NewSubtitleDialog_Times = value;
            }
        }

        /// <summary>
        /// Element NewSubtitleDialog_Errors. Load's equality test keeps it apart from
        /// NewSubtitleDialog_Errors_Checked and NewSubtitleDialog_Errors_Description.
        /// </summary>
        [DescriptionAttribute("The Errors text of groupbox in New Subtitle Dialog (default value = Errors)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Errors
        {
            get
            {
                return _NewSubtitleDialog_Errors;
            }
            set
            {
                _NewSubtitleDialog_Errors = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Errors_Checked, default "Checked".
        /// </summary>
        [DescriptionAttribute("The Checked text of errors list in New Subtitle Dialog (default value = Checked)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Errors_Checked
        {
            get
            {
                return _NewSubtitleDialog_Errors_Checked;
            }
            set
            {
                _NewSubtitleDialog_Errors_Checked = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Errors_Description, the last entry of its group; default
        /// "Description".
        /// </summary>
        [DescriptionAttribute("The Description text of errors list in New Subtitle Dialog (default value = Description)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Errors_Description
        {
            get
            {
                return _NewSubtitleDialog_Errors_Description;
            }
            set
            {
                _NewSubtitleDialog_Errors_Description = value;
            }
        }


        /// <summary>
        /// Element NewSubtitleDialog_Messages_NoText. The all-capitals default "NO TEXT" is stored
        /// as given.
        /// </summary>
        [DescriptionAttribute("The Messages text of errors list in New Subtitle Dialog (default value = NO TEXT)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_NoText
        {
            get
            {
                return _NewSubtitleDialog_Messages_NoText;
            }
            set
            {
                _NewSubtitleDialog_Messages_NoText = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_EndTimeCheck, default "End Time Check".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_EndTimeCheck in New Subtitle Dialog (default value = End Time Check)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_EndTimeCheck
        {
            get
            {
                return _NewSubtitleDialog_Messages_EndTimeCheck;
            }
            set
            {
                _NewSubtitleDialog_Messages_EndTimeCheck = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_StartTimeCheck, default "Start Time Check".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_StartTimeCheck in New Subtitle Dialog (default value = Start Time Check)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_StartTimeCheck
        {
            get
            {
                return _NewSubtitleDialog_Messages_StartTimeCheck;
            }
            set
            {
                _NewSubtitleDialog_Messages_StartTimeCheck = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_YouMustWriteText. The default ends in "!!!".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_EndTimeCheck in New Subtitle Dialog (default value = You must write a text for your new subtitle !!!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_YouMustWriteText
        {
            get
            {
                return _NewSubtitleDialog_Messages_YouMustWriteText;
            }
            set
            {
                _NewSubtitleDialog_Messages_YouMustWriteText = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_StartTimeExists. The apostrophe in "subtitle's" is
        /// stored unescaped.
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_StartTimeExists in New Subtitle Dialog (default value = This subtitle's start time is already exists!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_StartTimeExists
        {
            get
            {
                return _NewSubtitleDialog_Messages_StartTimeExists;
            }
            set
            {
                _NewSubtitleDialog_Messages_StartTimeExists = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_OverOtherOne, default "This subtitle is over another
        /// subtitle!".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_OverOtherOne in New Subtitle Dialog (default value = This subtitle is over another subtitle!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_OverOtherOne
        {
            get
            {
                return _NewSubtitleDialog_Messages_OverOtherOne;
            }
            set
            {
                _NewSubtitleDialog_Messages_OverOtherOne = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_StartMustBeLess, default "Start time must be less
        /// than the End time !!".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_StartMustBeLess in New Subtitle Dialog (default value = Start time must be less than the End time !!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_StartMustBeLess
        {
            get
            {
                return _NewSubtitleDialog_Messages_StartMustBeLess;
            }
            set
            {
                _NewSubtitleDialog_Messages_StartMustBeLess = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_StartMustBeLargerThan0. The digit is legal in the XML
        /// name because it is not the first character.
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_StartMustBeLargerThan0 in New Subtitle Dialog (default value = Start time must be larger than 0 !!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_StartMustBeLargerThan0
        {
            get
            {
                return _NewSubtitleDialog_Messages_StartMustBeLargerThan0;
            }
            set
            {
                _NewSubtitleDialog_Messages_StartMustBeLargerThan0 = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_StartLargerThanDuration, default "Start time is
        /// larger than media file duration !!".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_StartLargerThanDuration in New Subtitle Dialog (default value = Start time is larger than media file duration !!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_StartLargerThanDuration
        {
            get
            {
                return _NewSubtitleDialog_Messages_StartLargerThanDuration;
            }
            set
            {
                _NewSubtitleDialog_Messages_StartLargerThanDuration = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_EndTimeExists, default "This subtitle's End time is
        /// already exists!".
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_EndTimeExists in New Subtitle Dialog (default value = This subtitle's End time is already exists!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_EndTimeExists
        {
            get
            {
                return _NewSubtitleDialog_Messages_EndTimeExists;
            }
            set
            {
                _NewSubtitleDialog_Messages_EndTimeExists = value;
            }
        }
        /// <summary>
        /// Element NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0. Its name says
        /// "EndTimeMustBe" where the start counterpart says "StartMustBe", and each must be matched
        /// exactly.
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0 in New Subtitle Dialog (default value = End time must be larger than 0 !!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0
        {
            get
            {
                return _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0;
            }
            set
            {
                _NewSubtitleDialog_Messages_EndTimeMustBeLargerThan0 = value;
            }
        }

        /// <summary>
        /// Element NewSubtitleDialog_Messages_EndLargerThanDuration, the first entry Save writes in
        /// the NewSubtitleDialog group.
        /// </summary>
        [DescriptionAttribute("The _NewSubtitleDialog_Messages_EndLargerThanDuration in New Subtitle Dialog (default value = End time is larger than media file duration !!)")]
        [CategoryAttribute("New Subtitle Dialog")]
        public string NewSubtitleDialog_Messages_EndLargerThanDuration
        {
            get
            {
                return _NewSubtitleDialog_Messages_EndLargerThanDuration;
            }
            set
            {
                _NewSubtitleDialog_Messages_EndLargerThanDuration = value;
            }
        }
        #endregion
        #region Duration Editor Dialog Fields        
        /// <summary>
        /// Element DurationEditor_Title, the only entry in the DurationEditorDialog group; default
        /// "Duration editor".
        /// </summary>
        [DescriptionAttribute("The text of Duration Editor Dialog (default value = Duration editor)")]
        [CategoryAttribute("Duration Editor Dialog")]
        public string DurationEditor_Title
        {
            get
            {
                return _DurationEditor_Title;
            }
            set
            {
                _DurationEditor_Title = value;
            }
        }
        #endregion
        #region Properties Dialog Fields
        /// <summary>
        /// Element PropertiesDialog_Title, the last entry Save writes in its group; default
        /// "Properties".
        /// </summary>
        [DescriptionAttribute("Set text of Properties Dialog (default value ='Properties')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_Title
        {
            get
            {
                return _PropertiesDialog_Title;
            }
            set
            {
                _PropertiesDialog_Title = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_ProjectName, default "Project Name :" including the space and
        /// colon.
        /// </summary>
        [DescriptionAttribute("Set text of ProjectName in Properties Dialog (default value ='Project Name :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_ProjectName
        {
            get
            {
                return _PropertiesDialog_ProjectName;
            }
            set
            {
                _PropertiesDialog_ProjectName = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_ProjectPath, default "Project Path :".
        /// </summary>
        [DescriptionAttribute("Set text of ProjectPath in Properties Dialog (default value ='Project Path :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_ProjectPath
        {
            get
            {
                return _PropertiesDialog_ProjectPath;
            }
            set
            {
                _PropertiesDialog_ProjectPath = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_MediaFileName, default "Mediafile Name :".
        /// </summary>
        [DescriptionAttribute("Set text of MediaFile Name in Properties Dialog (default value ='Mediafile Name :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_MediaFileName
        {
            get
            {
                return _PropertiesDialog_MediaFileName;
            }
            set
            {
                _PropertiesDialog_MediaFileName = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_MediaFilePath, default "Mediafile Path :".
        /// </summary>
        [DescriptionAttribute("Set text of MediaFile Path in Properties Dialog (default value ='Mediafile Path :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_MediaFilePath
        {
            get
            {
                return _PropertiesDialog_MediaFilePath;
            }
            set
            {
                _PropertiesDialog_MediaFilePath = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_MediaFileType, default "Mediafile Type :".
        /// </summary>
        [DescriptionAttribute("Set text of MediaFile Type in Properties Dialog (default value ='Mediafile Type :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_MediaFileType
        {
            get
            {
                return _PropertiesDialog_MediaFileType;
            }
            set
            {
                _PropertiesDialog_MediaFileType = value;
            }
        }
        /// <summary>
        /// Element PropertiesDialog_MediaFileSize, default "Mediafile Size :".
        /// </summary>
        [DescriptionAttribute("Set text of MediaFile Size in Properties Dialog (default value ='Mediafile Size :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_MediaFileSize
        {
            get
            {
                return _PropertiesDialog_MediaFileSize;
            }
            set
            {
                _PropertiesDialog_MediaFileSize = value;
            }
        }

        /// <summary>
        /// Element PropertiesDialog_MediaFileVideo, the first entry Save writes in
        /// PropertiesDialog.
        /// </summary>
        [DescriptionAttribute("Set text of MediaFile Video in Properties Dialog (default value ='Mediafile Video :')")]
        [CategoryAttribute("Properties Dialog")]
        public string PropertiesDialog_MediaFileVideo
        {
            get
            {
                return _PropertiesDialog_MediaFileVideo;
            }
            set
            {
                _PropertiesDialog_MediaFileVideo = value;
            }
        }
        #endregion
        #region Subtitle Text Dialog Fields        
        /// <summary>
        /// Element SubtitleTextDialog_Title, the only entry of its group; default "Subtitle's
        /// Text".
        /// </summary>
        [DescriptionAttribute("The text of Subtitle Text Dialog (default value = Subtitle's Text)")]
        [CategoryAttribute("Subtitle Text Dialog")]
        public string SubtitleTextDialog_Title
        {
            get
            {
                return _SubtitleTextDialog_Title;
            }
            set
            {
                _SubtitleTextDialog_Title = value;
            }
        }
        #endregion
        #region Settings Dialog Fields
        /// <summary>
        /// Element SettingsDialog_Title, the first entry Save writes in SettingsDialog; default
        /// "Settings".
        /// </summary>
        [DescriptionAttribute("Set text of Settings Dialog (default value ='Settings')")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_Title
        {
            get
            {
                return _SettingsDialog_Title;
            }
            set
            {
                _SettingsDialog_Title = value;
            }
        }

        /// <summary>
        /// Element SettingsDialog_General, default "General".
        /// </summary>
        [DescriptionAttribute("Set text of General tab in Settings Dialog (default value ='General')")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_General
        {
            get
            {
                return _SettingsDialog_General;
            }
            set
            {
                _SettingsDialog_General = value;
            }
        }

        /// <summary>
        /// Element SettingsDialog_InterfaceLanguages, default "Interface languages".
        /// </summary>
        [DescriptionAttribute("Set text of Interface Languages tab in Settings Dialog (default value ='Interface languages')")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_InterfaceLanguages
        {
            get
            {
                return _SettingsDialog_InterfaceLanguages;
            }
            set
            {
                _SettingsDialog_InterfaceLanguages = value;
            }
        }

        /// <summary>
        /// Element SettingsDialog_DefaultLanguage, default "Default langage :", spelled as in the
        /// field.
        /// </summary>
        [DescriptionAttribute("Set text of Default langage in general tab of Settings Dialog (default value ='Default langage :')")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_DefaultLanguage
        {
            get
            {
                return _SettingsDialog_DefaultLanguage;
            }
            set
            {
                _SettingsDialog_DefaultLanguage = value;
            }
        }
        /// <summary>
        /// Element SettingsDialog_DefaultLanguage_Explain. Its value holds one real backslash,
        /// between "add" and "duplicate".
        /// </summary>
        [DescriptionAttribute("Set text of Default Language Explain in general tab of Settings Dialog (default value = The language that will be selected automaticaly when you add\\duplicate language track(s).)")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_DefaultLanguage_Explain
        {
            get
            {
                return _SettingsDialog_DefaultLanguage_Explain;
            }
            set
            {
                _SettingsDialog_DefaultLanguage_Explain = value;
            }
        }
        /// <summary>
        /// Element SettingsDialog_AlwaysSetRightToLeft. The default holds one backslash, between
        /// "add" and "edit", written as \\ in the C# literal.
        /// </summary>
        [DescriptionAttribute("Set text of Always set right to left in general tab of Settings Dialog (default value = Always set right to left each time you add\\edit subtitle(s).)")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_AlwaysSetRightToLeft
        {
            get
            {
                return _SettingsDialog_AlwaysSetRightToLeft;
            }
            set
            {
                _SettingsDialog_AlwaysSetRightToLeft = value;
            }
        }
        /// <summary>
        /// Element SettingsDialog_ChangeFontColor, default "Change Font, Color".
        /// </summary>
        [DescriptionAttribute("Set text of Change Font Color in general tab of Settings Dialog (default value = Change Font, Color)")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_ChangeFontColor
        {
            get
            {
                return _SettingsDialog_ChangeFontColor;
            }
            set
            {
                _SettingsDialog_ChangeFontColor = value;
            }
        }
        /// <summary>
        /// Element SettingsDialog_ChangeFontColor_Explain, the last entry of its group.
        /// </summary>
        [DescriptionAttribute("Set text of Change Font Color Explain in general tab of Settings Dialog (default value = The subtitle font, color is only for display, the back color stays black.)")]
        [CategoryAttribute("Settings Dialog")]
        public string SettingsDialog_ChangeFontColor_Explain
        {
            get
            {
                return _SettingsDialog_ChangeFontColor_Explain;
            }
            set
            {
                _SettingsDialog_ChangeFontColor_Explain = value;
            }
        }
        #endregion
        #region ID3 Extractor Dialog Fields
        /// <summary>
        /// Element ID3ExtractorDialog_DeleteSelected, the first entry Save writes in the
        /// ID3ExtractorDialog group.
        /// </summary>
        [DescriptionAttribute("The text of Delete Selected in ID3 Extractor Dialog (default value = Remove selected synchronized lyric item)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_DeleteSelected
        {
            get
            {
                return _ID3ExtractorDialog_DeleteSelected;
            }
            set
            {
                _ID3ExtractorDialog_DeleteSelected = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_AddLanguageTrack, default "Add selected language track as an
        /// ID3 synchronized lyric item".
        /// </summary>
        [DescriptionAttribute("The text of Add Language Track in ID3 Extractor Dialog (default value = Add selected language track as an ID3 synchronized lyric item)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_AddLanguageTrack
        {
            get
            {
                return _ID3ExtractorDialog_AddLanguageTrack;
            }
            set
            {
                _ID3ExtractorDialog_AddLanguageTrack = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_Language, the last entry of its group; default "Language".
        /// </summary>
        [DescriptionAttribute("The text of Language in ID3 Extractor Dialog (default value = Language)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_Language
        {
            get
            {
                return _ID3ExtractorDialog_Language;
            }
            set
            {
                _ID3ExtractorDialog_Language = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_Description, default "Description", which is separate from
        /// NewSubtitleDialog_Errors_Description.
        /// </summary>
        [DescriptionAttribute("The text of Description in ID3 Extractor Dialog (default value = Description)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_Description
        {
            get
            {
                return _ID3ExtractorDialog_Description;
            }
            set
            {
                _ID3ExtractorDialog_Description = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_AddButton. The default field value contains no &amp;, so the
        /// button has no access key until a translation adds one.
        /// </summary>
        [DescriptionAttribute("The text of Add Button in ID3 Extractor Dialog (default value = &Add selected as language to the project)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_AddButton
        {
            get
            {
                return _ID3ExtractorDialog_AddButton;
            }
            set
            {
                _ID3ExtractorDialog_AddButton = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_ProjectLanguagesSubtitles. Load's equality test keeps it
        /// apart from ID3ExtractorDialog_ProjectLanguages despite the shared prefix.
        /// </summary>
        [DescriptionAttribute("The text of Project Languages Subtitles in ID3 Extractor Dialog (default value = Project language's subtitles)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_ProjectLanguagesSubtitles
        {
            get
            {
                return _ID3ExtractorDialog_ProjectLanguagesSubtitles;
            }
            set
            {
                _ID3ExtractorDialog_ProjectLanguagesSubtitles = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_ProjectLanguages, default "Project's languages".
        /// </summary>
        [DescriptionAttribute("The text of Project Languages in ID3 Extractor Dialog (default value = Project's languages)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_ProjectLanguages
        {
            get
            {
                return _ID3ExtractorDialog_ProjectLanguages;
            }
            set
            {
                _ID3ExtractorDialog_ProjectLanguages = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_Properties, default "Properties", which is separate from
        /// PropertiesDialog_Title.
        /// </summary>
        [DescriptionAttribute("The text of Properties in ID3 Extractor Dialog (default value = Properties)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_Properties
        {
            get
            {
                return _ID3ExtractorDialog_Properties;
            }
            set
            {
                _ID3ExtractorDialog_Properties = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_ListOf, default "List of synchronized lyric".
        /// </summary>
        [DescriptionAttribute("The text of list of in ID3 Extractor Dialog (default value = List of synchronized lyric)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_ListOf
        {
            get
            {
                return _ID3ExtractorDialog_ListOf;
            }
            set
            {
                _ID3ExtractorDialog_ListOf = value;
            }
        }

        /// <summary>
        /// Element ID3ExtractorDialog_Title, the third entry in its group; default "ID3
        /// synchronized lyric extractor".
        /// </summary>
        [DescriptionAttribute("The text of ID3 Extractor Dialog (default value = ID3 synchronized lyric extractor)")]
        [CategoryAttribute("ID3 Extractor Dialog")]
        public string ID3ExtractorDialog_Title
        {
            get
            {
                return _ID3ExtractorDialog_Title;
            }
            set
            {
                _ID3ExtractorDialog_Title = value;
            }
        }
        #endregion
        #region Field information        
        /// <summary>
        /// The getter returns the current name, which Load may have replaced with the LanguageName
        /// element's Name attribute without moving the path.
        /// </summary>
        [CategoryAttribute("#General Info#")]
        [DescriptionAttribute("The name of this language")]
        public string LanguageName
        {
            get
            {
                return _LanguageName;
            }
            set
            {
                _LanguageName = value;
                // Keeps the path tied to the name. Setting "Italiano" points Save and Load at
                // <startup>\Languages\Italiano.xml and discards any earlier ChangePath. The value
                // goes into the file name unchanged, so characters that are invalid in paths make
                // the later Save fail.
                _LanguagePath = MainDortaVia.ApplicationStartupDirectory + "\\Languages\\" + _LanguageName + ".xml";
            }
        }

        /// <summary>
        /// Saved as the Name attribute of TranslatedBy inside LanguageInfo. Load reads it back by
        /// position, not by name.
        /// </summary>
        [CategoryAttribute("#General Info#")]
        [DescriptionAttribute("The name of translator into this language")]
        public string TranslatedBy
        {
            get
            {
                return _TranslatedBy;
            }
            set
            {
                _TranslatedBy = value;
            }
        }

        /// <summary>
        /// Saved as "Yes" or "No" in the ID attribute of RightToLeftLayout inside LanguageInfo.
        /// Load sets Yes only for the exact text "Yes". The setter changes only this instance and
        /// does not touch any layout.
        /// </summary>
        [CategoryAttribute("#General Info#")]
        [DescriptionAttribute("Select if this language has right to left layout (e.g: if yes, languages data tab will be in right)")]
        public RightToLeftLanguage RightToLeftLayout
        {
            get
            {
                return _RightToLeftLayout;
            }
            set
            {
                _RightToLeftLayout = value;
            }
        }
        #endregion
        #region #Public Language text#

        #region Public Buttons' Text
        /// <summary>
        /// Element PublicButton_Close in PublicValues. The default "&amp;Close" gives access key C.
        /// </summary>
        [DescriptionAttribute("The close button's text in all dialogs (default value = &Close)")]
        [CategoryAttribute("#Public#")]
        public string PublicButton_Close
        {
            get
            {
                return _PublicButton_Close;
            }
            set
            {
                _PublicButton_Close = value;
            }
        }

        /// <summary>
        /// Element PublicButton_Ok. The default "&amp;Ok" gives access key O.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Ok button's text in all dialogs (default value = &Ok)")]
        public string PublicButton_Ok
        {
            get
            {
                return _PublicButton_Ok;
            }
            set
            {
                _PublicButton_Ok = value;
            }
        }

        /// <summary>
        /// Element PublicButton_Cancel. "&amp;Cancel" uses C, the same letter as "&amp;Close", and
        /// the code does not check for such clashes.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Cancel button's text in all dialogs (default value = &Cancel)")]
        public string PublicButton_Cancel
        {
            get
            {
                return _PublicButton_Cancel;
            }
            set
            {
                _PublicButton_Cancel = value;
            }
        }

        /// <summary>
        /// Element PublicButton_Save. The default "&amp;Save" gives access key S.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Save button's text in all dialogs (default value = &Save)")]
        public string PublicButton_Save
        {
            get
            {
                return _PublicButton_Save;
            }
            set
            {
                _PublicButton_Save = value;
            }
        }

        /// <summary>
        /// Element PublicButton_Help. The default "&amp;Help" gives access key H.
        /// </summary>
        [DescriptionAttribute("The Help button's text in all dialogs (default value = &Help)")]
        [CategoryAttribute("#Public#")]
        public string PublicButton_Help
        {
            get
            {
                return _PublicButton_Help;
            }
            set
            {
                _PublicButton_Help = value;
            }
        }
        #endregion
        #region Public Texts
        /// <summary>
        /// Element Public_LanguageName, default "Language name". It is a label text, separate from
        /// the LanguageName property that names this language.
        /// </summary>
        [DescriptionAttribute("The Language name text in all dialogs (default value = Language name)")]
        [CategoryAttribute("#Public#")]
        public string Public_LanguageName
        {
            get
            {
                return _Public_LanguageName;
            }
            set
            {
                _Public_LanguageName = value;
            }
        }

        /// <summary>
        /// Element Public_StartTime, default "Start Time".
        /// </summary>
        [DescriptionAttribute("The Start Time text in all dialogs (default value = Start Time)")]
        [CategoryAttribute("#Public#")]
        public string Public_StartTime
        {
            get
            {
                return _Public_StartTime;
            }
            set
            {
                _Public_StartTime = value;
            }
        }

        /// <summary>
        /// Element Public_EndTime, default "End Time".
        /// </summary>
        [DescriptionAttribute("The End Time text in all dialogs (default value = End Time)")]
        [CategoryAttribute("#Public#")]
        public string Public_EndTime
        {
            get
            {
                return _Public_EndTime;
            }
            set
            {
                _Public_EndTime = value;
            }
        }

        /// <summary>
        /// Element Public_Duration, default "Duration".
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Duration text in all dialogs (default value = Duration)")]
        public string Public_Duration
        {
            get
            {
                return _Public_Duration;
            }
            set
            {
                _Public_Duration = value;
            }
        }

        /// <summary>
        /// Element Public_Text, default "Text".
        /// </summary>
        [DescriptionAttribute("The Text text in all dialogs (default value = Text)")]
        [CategoryAttribute("#Public#")]
        public string Public_Text
        {
            get
            {
                return _Public_Text;
            }
            set
            {
                _Public_Text = value;
            }
        }

        /// <summary>
        /// Element Public_RightToLeft. "&amp;Right to left" gives access key R. This is only a
        /// label text, unrelated to the RightToLeftLayout value.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Right To Left text in all dialogs (default value = &Right to left)")]
        public string Public_RightToLeft
        {
            get
            {
                return _Public_RightToLeft;
            }
            set
            {
                _Public_RightToLeft = value;
            }
        }

        /// <summary>
        /// Element Public_SelectLanguage, the last entry Save writes in PublicValues.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The Select language text in all dialogs (default value = Select language)")]
        public string Public_SelectLanguage
        {
            get
            {
                return _Public_SelectLanguage;
            }
            set
            {
                _Public_SelectLanguage = value;
            }
        }
        #endregion
        #region Public Messages
        /// <summary>
        /// Element Public_Messages_LanguageExist, the first entry Save writes in PublicValues.
        /// </summary>
        [CategoryAttribute("#Public#")]
        [DescriptionAttribute("The _Public_Messages_LanguageExist text in all dialogs (default value = Language's already exists !!)")]
        public string Public_Messages_LanguageExist
        {
            get
            {
                return _Public_Messages_LanguageExist;
            }
            set
            {
                _Public_Messages_LanguageExist = value;
            }
        }
        #endregion
        #endregion

        #region Export Dialog
        /// <summary>
        /// Element ExportDialog_Title, the last entry Save writes in ExportDialog; default
        /// "Export".
        /// </summary>
        [DescriptionAttribute("The text of Export Dialog (default value = Export)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Title
        {
            get
            {
                return _ExportDialog_Title;
            }
            set
            {
                _ExportDialog_Title = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_LanguageSubtitles. The default "Language / Subtitles" keeps its
        /// spaces around the slash.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_LanguageSubtitles of Export Dialog (default value = Language / Subtitles)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_LanguageSubtitles
        {
            get
            {
                return _ExportDialog_LanguageSubtitles;
            }
            set
            {
                _ExportDialog_LanguageSubtitles = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Language, default "Language", which is separate from
        /// ID3ExtractorDialog_Language.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Language of Export Dialog (default value = Language)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Language
        {
            get
            {
                return _ExportDialog_Language;
            }
            set
            {
                _ExportDialog_Language = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_OutputFormat, default "Output Format".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_OutputFormat of Export Dialog (default value = Output Format)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_OutputFormat
        {
            get
            {
                return _ExportDialog_OutputFormat;
            }
            set
            {
                _ExportDialog_OutputFormat = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Data, default "Data".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Data of Export Dialog (default value = Data)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Data
        {
            get
            {
                return _ExportDialog_Data;
            }
            set
            {
                _ExportDialog_Data = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_FrameRate, default "Frame Rate".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_FrameRate of Export Dialog (default value = Frame Rate)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_FrameRate
        {
            get
            {
                return _ExportDialog_FrameRate;
            }
            set
            {
                _ExportDialog_FrameRate = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Encoding, default "Encoding".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Encoding of Export Dialog (default value = Encoding)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Encoding
        {
            get
            {
                return _ExportDialog_Encoding;
            }
            set
            {
                _ExportDialog_Encoding = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Value, default "Value :". Load's equality test keeps it apart from
        /// ExportDialog_Value_list and ExportDialog_ValueChangeExplain.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Value of Export Dialog (default value = Value :)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Value
        {
            get
            {
                return _ExportDialog_Value;
            }
            set
            {
                _ExportDialog_Value = value;
            }
        }
        /// <summary>
        /// Element ExportDialog_ValueChangeExplain, a single-line explanatory sentence.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_ValueChangeExplain of Export Dialog (default value = To change a value, Just select it, change it in the text box and it will be saved automatically.)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_ValueChangeExplain
        {
            get
            {
                return _ExportDialog_ValueChangeExplain;
            }
            set
            {
                _ExportDialog_ValueChangeExplain = value;
            }
        }
        /// <summary>
        /// Element ExportDialog_ExportButton. The default "&amp;Export" gives access key E.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_ExportButton of Export Dialog (default value = &Export)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_ExportButton
        {
            get
            {
                return _ExportDialog_ExportButton;
            }
            set
            {
                _ExportDialog_ExportButton = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Type, default "Type".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Type of Export Dialog (default value = Type)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Type
        {
            get
            {
                return _ExportDialog_Type;
            }
            set
            {
                _ExportDialog_Type = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_Value_list, default "Value", with the lower-case "list" in every
        /// place the name appears.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Value_list of Export Dialog (default value = Value)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Value_list
        {
            get
            {
                return _ExportDialog_Value_list;
            }
            set
            {
                _ExportDialog_Value_list = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_Messages_YouMustAddLanguageTrack, default "You must add at least
        /// one language to the project!!".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Messages_YouMustAddLanguageTrack of Export Dialog (default value = You must add at least one language to the project!!)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Messages_YouMustAddLanguageTrack
        {
            get
            {
                return _ExportDialog_Messages_YouMustAddLanguageTrack;
            }
            set
            {
                _ExportDialog_Messages_YouMustAddLanguageTrack = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_Messages_Done, default "Done!!".
        /// </summary>
        [CategoryAttribute("Export Dialog")]
        [DescriptionAttribute("The text _ExportDialog_Messages_Done of Export Dialog (default value = Done!!)")]
        public string ExportDialog_Messages_Done
        {
            get
            {
                return _ExportDialog_Messages_Done;
            }
            set
            {
                _ExportDialog_Messages_Done = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_Messages_AvailableFormats. The default starts with a lower-case
        /// "format(s)".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Messages_AvailableFormats of Export Dialog (default value = format(s) available)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Messages_AvailableFormats
        {
            get
            {
                return _ExportDialog_Messages_AvailableFormats;
            }
            set
            {
                _ExportDialog_Messages_AvailableFormats = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_FormatName, default "Format name".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_FormatName of Export Dialog (default value = Format name)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_FormatName
        {
            get
            {
                return _ExportDialog_FormatName;
            }
            set
            {
                _ExportDialog_FormatName = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_Extension, default "Extension".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_Extension of Export Dialog (default value = Extension)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_Extension
        {
            get
            {
                return _ExportDialog_Extension;
            }
            set
            {
                _ExportDialog_Extension = value;
            }
        }


        /// <summary>
        /// Element ExportDialog_HasData, default "Has Data".
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_HasData of Export Dialog (default value = Has Data)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_HasData
        {
            get
            {
                return _ExportDialog_HasData;
            }
            set
            {
                _ExportDialog_HasData = value;
            }
        }

        /// <summary>
        /// Element ExportDialog_HasFrameRate, the first entry Save writes in ExportDialog.
        /// </summary>
        [DescriptionAttribute("The text _ExportDialog_HasFrameRate of Export Dialog (default value = Has FrameRate)")]
        [CategoryAttribute("Export Dialog")]
        public string ExportDialog_HasFrameRate
        {
            get
            {
                return _ExportDialog_HasFrameRate;
            }
            set
            {
                _ExportDialog_HasFrameRate = value;
            }
        }
        #endregion

        #region New Project Dialog

        /// <summary>
        /// Element NewProjectDialog_Title, the last entry of its group; default "New project".
        /// </summary>
        [DescriptionAttribute("The text of New Project Dialog Dialog (default value = New project)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_Title
        {
            get
            {
                return _NewProjectDialog_Title;
            }
            set
            {
                _NewProjectDialog_Title = value;
            }
        }


        /// <summary>
        /// Element NewProjectDialog_ProjectName. Its default "Project Name" has no colon, unlike
        /// PropertiesDialog_ProjectName.
        /// </summary>
        [DescriptionAttribute("The text of _NewProjectDialog_ProjectName in New ProjectDialog (default value = Project Name)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_ProjectName
        {
            get
            {
                return _NewProjectDialog_ProjectName;
            }
            set
            {
                _NewProjectDialog_ProjectName = value;
            }
        }


        /// <summary>
        /// Element NewProjectDialog_WhereToSave, default "Location where the project will be
        /// saved".
        /// </summary>
        [DescriptionAttribute("The text of _NewProjectDialog_WhereToSave in New ProjectDialog (default value = Location where the project will be saved)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_WhereToSave
        {
            get
            {
                return _NewProjectDialog_WhereToSave;
            }
            set
            {
                _NewProjectDialog_WhereToSave = value;
            }
        }


        /// <summary>
        /// Element NewProjectDialog_MediaFile, default "Media file location".
        /// </summary>
        [DescriptionAttribute("The text of _NewProjectDialog_MediaFile in New ProjectDialog (default value = Media file location)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_MediaFile
        {
            get
            {
                return _NewProjectDialog_MediaFile;
            }
            set
            {
                _NewProjectDialog_MediaFile = value;
            }
        }


        /// <summary>
        /// Element NewProjectDialog_Remember, one long single-line string. Its single quotes and
        /// double period are stored literally.
        /// </summary>
        [DescriptionAttribute("The text of _NewProjectDialog_Remember in New ProjectDialog (default value = The media file will never be saved inside the project.. So remember to keep your media file in the same location.If you can't find your media file, chose 'All Files' type in the browser.)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_Remember
        {
            get
            {
                return _NewProjectDialog_Remember;
            }
            set
            {
                _NewProjectDialog_Remember = value;
            }
        }

        /// <summary>
        /// Element NewProjectDialog_Browse, the first entry Save writes in its group; default
        /// "Browse".
        /// </summary>
        [DescriptionAttribute("The text of _NewProjectDialog_Browse in New ProjectDialog (default value = Browse)")]
        [CategoryAttribute("New Project Dialog")]
        public string NewProjectDialog_Browse
        {
            get
            {
                return _NewProjectDialog_Browse;
            }
            set
            {
                _NewProjectDialog_Browse = value;
            }
        }

        #endregion

        #region Importer Dialog
        /// <summary>
        /// Element ImporterDialog_Title, the last entry of its group; default "Import subtitle
        /// format".
        /// </summary>
        [DescriptionAttribute("The text of Importer Dialog (default value = Import subtitle format)")]
        [CategoryAttribute("Importer Dialog")]
        public string ImporterDialog_Title
        {
            get
            {
                return _ImporterDialog_Title;
            }
            set
            {
                _ImporterDialog_Title = value;
            }
        }

        /// <summary>
        /// Element ImporterDialog_Explain, the longest importer string, ending in " :".
        /// </summary>
        [DescriptionAttribute("The text of _ImporterDialog_Explain of Importer Dialog (default value = PELBEDOR Subtitles Maker detected that more than one subtitle format has this file extension, please select an option for importing this file, if it doesn't work, you can open this window via import :)")]
        [CategoryAttribute("Importer Dialog")]
        public string ImporterDialog_Explain
        {
            get
            {
                return _ImporterDialog_Explain;
            }
            set
            {
                _ImporterDialog_Explain = value;
            }
        }
        /// <summary>
        /// Element ImporterDialog_LetTheProgramDecide. The parentheses in the default are plain
        /// characters.
        /// </summary>
        [DescriptionAttribute("The text of _ImporterDialog_LetTheProgramDecide of Importer Dialog (default value = Let the program decide (not recommanded))")]
        [CategoryAttribute("Importer Dialog")]
        public string ImporterDialog_LetTheProgramDecide
        {
            get
            {
                return _ImporterDialog_LetTheProgramDecide;
            }
            set
            {
                _ImporterDialog_LetTheProgramDecide = value;
            }
        }
        [DescriptionAttribute("The text of _ImporterDialog_IllSelect of Importer Dialog (default value = I'll select the format :)")]
        [CategoryAttribute("Importer Dialog")]
        public string ImporterDialog_IllSelect
        {
            get
            {
                return _ImporterDialog_IllSelect;
            }
            set
            {
                _ImporterDialog_IllSelect = value;
            }
        }
        #endregion
        #region Name Dialog
        /// <summary>
        /// Element NameDialog_Title, the only entry of the NameDialog group and the last string
        /// Save writes; default "Enter name".
        /// </summary>
        [DescriptionAttribute("The text of Name Dialog (default value = Enter name)")]
        [CategoryAttribute("Name Dialog")]
        public string NameDialog_Title
        {
            get
            {
                return _NameDialog_Title;
            }
            set
            {
                _NameDialog_Title = value;
            }
        }
        #endregion
    }
}

// Stand-in for the SpiceLogic HTML editor's option and event types (SpiceLogic.HtmlEditorControl.*):
// plain holders for the settings the designer files write and the event data the forms read.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions
{
    public class FTPSettings
    {
        public enum ConnectionModes { Default, Active, Passive, Standard, PureFTP }
        public ConnectionModes ConnectionMode { get; set; }
        public string Host { get; set; }
        public string UserName { get; set; }
        public string Password { get; set; }
        public int? Port { get; set; }
        public int Timeout { get; set; }
        public string RemoteFolderPath { get; set; }
        public string UrlOfTheRemoteFolderPath { get; set; }
    }

    public class UserOption
    {
        public enum ImageStorage { Default, Internal, Import, Embed, EmbedImageAsDataUri, Base64, AllowBase64Storage, SaveInFileSystem }
    }
}

namespace SpiceLogic.HtmlEditorControl.Domain.BOs
{
    public enum EditorModes { Design, SourceDesign, Source, Preview }

    public class EditorOptions
    {
        public UserOptions.FTPSettings FTPSettingsForRemoteResources { get; set; } = new UserOptions.FTPSettings();
        public string CustomDOCTYPE { get; set; }
        public bool DisableEditorRightClick { get; set; }
        public Font FooterTagNavigatorFont { get; set; }
        public Color FooterTagNavigatorTextColor { get; set; }
        public UserOptions.UserOption.ImageStorage PasteImageFromClipboardBehavior { get; set; }
        public bool ConvertFileUrlsToLocalPaths { get; set; }
        public bool ConvertAbsoluteUrlsToRelativeUrls { get; set; }
        public bool ConvertHyperlinkTargetsToBlankBeforePreview { get; set; }
    }

    public class SpellCheckOptions
    {
        public string CurlyUnderlineImageFilePath { get; set; }
        public DesignTime.DictionaryFileInfo DictionaryFile { get; set; }
        public string NHunspellDllFolderPath { get; set; }
        public string WaitAlertMessage { get; set; }
    }
}

namespace SpiceLogic.HtmlEditorControl.Domain.DesignTime
{
    public class DictionaryFileInfo
    {
        public string AffixFilePath { get; set; }
        public string DictionaryFilePath { get; set; }
        public bool EnableUserDictionary { get; set; }
        public string UserDictionaryFilePath { get; set; }
    }
}

namespace SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs
{
    /// <summary>An element of the edited document: tag name, attributes and inner HTML.</summary>
    public class EditorHtmlElement
    {
        private readonly Dictionary<string, string> _attributes = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        public string TagName { get; set; }
        public string InnerHtml { get; set; }
        public string GetAttribute(string name) { string v; return _attributes.TryGetValue(name, out v) ? v : ""; }
        public void SetAttribute(string name, string value) { _attributes[name] = value; }
    }

    public class HtmlElementEventData
    {
        public MouseButtons MouseButtonsPressed { get; set; }
    }

    public class HtmlElementClickedEventArgs : EventArgs
    {
        public EditorHtmlElement ClickedElement { get; set; }
        public HtmlElementEventData EventData { get; set; } = new HtmlElementEventData();
    }

    public class PastingHtmlEventArgs : EventArgs
    {
        public string PastingHtml { get; set; }
        public bool Cancel { get; set; }
    }
}

namespace SpiceLogic.HtmlEditorControl.FrameworkExtensions.Controls
{
    /// <summary>Font-name drop-down of the editor's toolbar.</summary>
    public class SpiceFontCombo : ToolStripComboBox
    {
        private bool _addSystemFonts;
        public bool AddSystemFonts
        {
            get { return _addSystemFonts; }
            set
            {
                _addSystemFonts = value;
                if (value && Items.Count == 0)
                    foreach (var family in FontFamily.Families) Items.Add(family.Name);
            }
        }
    }
}

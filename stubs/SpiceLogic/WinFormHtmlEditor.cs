// Stand-in for SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor: an HTML editor control that keeps the
// document HTML it is given and lets the user edit it as HTML source in a text box under the editor's
// toolbars; DocumentHtml/BodyHtml and Content.* set, change and read back that HTML.
using System;
using System.IO;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using SpiceLogic.HtmlEditorControl.Domain.BOs;
using SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs;
using SpiceLogic.HtmlEditorControl.FrameworkExtensions.Controls;

namespace SpiceLogic.WinHTMLEditor.WinForm
{
    public class WinFormHtmlEditor : UserControl
    {
        private readonly TextBox _source = new TextBox { Multiline = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill, AcceptsReturn = true, AcceptsTab = true };

        public WinFormHtmlEditor()
        {
            Toolbar1 = new ToolStrip(); Toolbar2 = new ToolStrip(); ToolbarFooter = new ToolStrip { Dock = DockStyle.Bottom };
            Toolbar1.Dock = DockStyle.Top; Toolbar2.Dock = DockStyle.Top;
            Controls.Add(_source); Controls.Add(ToolbarFooter); Controls.Add(Toolbar2); Controls.Add(Toolbar1);
            Content = new EditorContent(this);
            StateQuery = new EditorStateQuery(this);
            _source.Enter += (s, e) => OnEnter(e);
            _source.KeyDown += (s, e) =>
            {
                // Only Ctrl+V typed into the text box raises Pasting, and it passes the
                // clipboard's plain text. Pastes made another way, such as Shift+Insert or the
                // text box's menu, are not reported.
                if (e.Control && e.KeyCode == Keys.V && !RaisePasting(Clipboard.ContainsText() ? Clipboard.GetText() : null))
                    e.SuppressKeyPress = true;
            };
        }

        public ToolStrip Toolbar1 { get; private set; }
        public ToolStrip Toolbar2 { get; private set; }
        public ToolStrip ToolbarFooter { get; private set; }
        public ContextMenuStrip ToolbarContextMenuStrip { get; set; } = new ContextMenuStrip();
        public ContextMenuStrip EditorContextMenuStrip { get; set; } = new ContextMenuStrip();
        /// <summary>The designer sets these to Nothing; the stand-in keeps the value only.</summary>
        public new object HorizontalScroll { get; set; }
        public new object VerticalScroll { get; set; }

        /// <summary>
        /// These buttons, separators and combos are never added to Toolbar1, Toolbar2 or
        /// ToolbarFooter, and none has a handler. In this stub the toolbars stay empty and the
        /// commands do nothing, unlike the real control, where they carry its editing commands.
        /// </summary>
        public ToolStripButton BtnNew { get; } = new ToolStripButton();
        public ToolStripButton BtnOpen { get; } = new ToolStripButton();
        public ToolStripButton BtnSave { get; } = new ToolStripButton();
        public ToolStripButton BtnCut { get; } = new ToolStripButton();
        public ToolStripButton BtnCopy { get; } = new ToolStripButton();
        public ToolStripButton BtnPaste { get; } = new ToolStripButton();
        public ToolStripButton BtnPasteFromMSWord { get; } = new ToolStripButton();
        public ToolStripButton BtnBold { get; } = new ToolStripButton();
        public ToolStripButton BtnItalic { get; } = new ToolStripButton();
        public ToolStripButton BtnUnderline { get; } = new ToolStripButton();
        public ToolStripButton BtnFormatReset { get; } = new ToolStripButton();
        public ToolStripButton BtnFormatUndo { get; } = new ToolStripButton();
        public ToolStripButton BtnFormatRedo { get; } = new ToolStripButton();
        public ToolStripButton BtnPrint { get; } = new ToolStripButton();
        public ToolStripButton BtnSpellCheck { get; } = new ToolStripButton();
        public ToolStripButton BtnSearch { get; } = new ToolStripButton();
        public ToolStripButton BtnImage { get; } = new ToolStripButton();
        public ToolStripButton BtnHighlightColor { get; } = new ToolStripButton();
        public ToolStripButton BtnFontColor { get; } = new ToolStripButton();
        public ToolStripButton BtnHyperlink { get; } = new ToolStripButton();
        public ToolStripButton BtnInsertYouTubeVideo { get; } = new ToolStripButton();
        public ToolStripButton BtnTable { get; } = new ToolStripButton();
        public ToolStripButton BtnSymbol { get; } = new ToolStripButton();
        public ToolStripButton BtnHorizontalRule { get; } = new ToolStripButton();
        public ToolStripButton BtnOrderedList { get; } = new ToolStripButton();
        public ToolStripButton BtnUnOrderedList { get; } = new ToolStripButton();
        public ToolStripButton BtnAlignLeft { get; } = new ToolStripButton();
        public ToolStripButton BtnAlignCenter { get; } = new ToolStripButton();
        public ToolStripButton BtnAlignRight { get; } = new ToolStripButton();
        public ToolStripButton BtnOutdent { get; } = new ToolStripButton();
        public ToolStripButton BtnIndent { get; } = new ToolStripButton();
        public ToolStripButton BtnStrikeThrough { get; } = new ToolStripButton();
        public ToolStripButton BtnSuperScript { get; } = new ToolStripButton();
        public ToolStripButton BtnSubscript { get; } = new ToolStripButton();
        public ToolStripButton BtnBodyStyle { get; } = new ToolStripButton();
        public ToolStripSeparator TlstrpSeparator1 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator2 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator3 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator4 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator5 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator6 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator7 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator8 { get; } = new ToolStripSeparator();
        public ToolStripSeparator TlstrpSeparator9 { get; } = new ToolStripSeparator();
        public SpiceFontCombo CmbFontName { get; } = new SpiceFontCombo();
        public ToolStripComboBox CmbFontSize { get; } = new ToolStripComboBox();
        public ToolStripComboBox CmbTitleInsert { get; } = new ToolStripComboBox();

        public EditorOptions Options { get; } = new EditorOptions();
        public SpellCheckOptions SpellCheckOptions { get; } = new SpellCheckOptions();
        public EditorContent Content { get; private set; }
        public EditorStateQuery StateQuery { get; private set; }
        /// <summary>
        /// The mode is only stored. Setting it does not switch between design, source and preview
        /// views as the real control does.
        /// </summary>
        public EditorModes EditorMode { get; set; }
        public string HeaderStyleContentElementID { get; set; }
        public bool z__ignore { get; set; }

        public event EventHandler<HtmlElementClickedEventArgs> HtmlElementMouseDown;
        public event EventHandler<PastingHtmlEventArgs> Pasting;

        internal TextBox SourceBox { get { return _source; } }

        /// <summary>The whole HTML document being edited.</summary>
        public string DocumentHtml
        {
            get { return _source.Text; }
            set { _source.Text = value ?? ""; }
        }

        /// <summary>The inner HTML of the document's body (the whole text when it has no body element).</summary>
        public string BodyHtml
        {
            get
            {
                var m = BodyRegex.Match(DocumentHtml);
                return m.Success ? m.Groups[2].Value : DocumentHtml;
            }
            set
            {
                var m = BodyRegex.Match(DocumentHtml);
                DocumentHtml = m.Success ? DocumentHtml.Substring(0, m.Groups[2].Index) + value + DocumentHtml.Substring(m.Groups[2].Index + m.Groups[2].Length) : value;
            }
        }

        internal static readonly Regex BodyRegex = new Regex(@"(<body[^>]*>)(.*?)(</body\s*>)", RegexOptions.IgnoreCase | RegexOptions.Singleline);

        internal bool RaisePasting(string html)
        {
            var e = new PastingHtmlEventArgs { PastingHtml = html };
            Pasting?.Invoke(this, e);
            return !e.Cancel;
        }
    }

    /// <summary>Reads and changes the edited document.</summary>
    public class EditorContent
    {
        private readonly WinFormHtmlEditor _editor;
        internal EditorContent(WinFormHtmlEditor editor) { _editor = editor; }

        public string GetDocumentHtml() { return _editor.DocumentHtml; }

        public void SetDocumentHtml(string html) { _editor.DocumentHtml = html; }

        public string GetBodyText()
        {
            return System.Net.WebUtility.HtmlDecode(Regex.Replace(_editor.BodyHtml, "<[^>]*>", ""));
        }

        public void ClearContent() { _editor.DocumentHtml = ""; }

        /// <summary>Inserts HTML at the caret (replacing the selection); selectInserted leaves it selected.</summary>
        public void InsertHtml(string html, bool selectInserted)
        {
            var box = _editor.SourceBox;
            int start = box.SelectionStart;
            box.SelectedText = html ?? "";
            if (selectInserted) { box.SelectionStart = start; box.SelectionLength = (html ?? "").Length; }
        }

        public void InsertHtml(string html) { InsertHtml(html, false); }

        public void InsertText(string text) { InsertHtml(System.Net.WebUtility.HtmlEncode(text ?? ""), false); }

        public void SaveDocumentHtmlToFile(string path) { File.WriteAllText(path, _editor.DocumentHtml); }

        /// <summary>Replaces src attributes that point at local image files with data URIs.</summary>
        public void EmbedLocalImagesAsBase64()
        {
            _editor.DocumentHtml = Regex.Replace(_editor.DocumentHtml, "(src\\s*=\\s*[\"'])([^\"']+)([\"'])", m =>
            {
                string path = m.Groups[2].Value;
                if (path.StartsWith("file:///", StringComparison.OrdinalIgnoreCase)) path = new Uri(path).LocalPath;
                if (path.StartsWith("data:", StringComparison.OrdinalIgnoreCase) || !File.Exists(path)) return m.Value;
                string ext = Path.GetExtension(path).TrimStart('.').ToLowerInvariant();
                string mime = ext == "jpg" ? "image/jpeg" : "image/" + (ext == "" ? "png" : ext);
                return m.Groups[1].Value + "data:" + mime + ";base64," + Convert.ToBase64String(File.ReadAllBytes(path)) + m.Groups[3].Value;
            }, RegexOptions.IgnoreCase);
        }
    }

    /// <summary>Questions about the caret position in the edited document.</summary>
    public class EditorStateQuery
    {
        private readonly WinFormHtmlEditor _editor;
        internal EditorStateQuery(WinFormHtmlEditor editor) { _editor = editor; }

        /// <summary>True when the caret is inside an &lt;a&gt; element.</summary>
        public bool IsHyperLink()
        {
            string before = _editor.DocumentHtml.Substring(0, Math.Min(_editor.SourceBox.SelectionStart, _editor.DocumentHtml.Length));
            int open = before.LastIndexOf("<a", StringComparison.OrdinalIgnoreCase);
            int close = before.LastIndexOf("</a", StringComparison.OrdinalIgnoreCase);
            return open >= 0 && open > close;
        }
    }
}

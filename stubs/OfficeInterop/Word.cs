// Stand-in for Microsoft Word's interop library (Microsoft.Office.Interop.Word; not served, no COM here):
// the members EvlaTo calls. A document is plain text held in memory; {DOCVARIABLE name} and
// {MERGEFIELD name} tokens in it are its fields. Open reads a file, SaveAs writes it, PrintOut and a
// mail merge sent to the printer write the merged text to <document>.prn beside it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text;
using System.Text.RegularExpressions;

namespace Microsoft.Office.Interop.Word
{
    public enum WdAlertLevel { wdAlertsNone, wdAlertsMessageBox, wdAlertsAll }
    public enum WdPrintOutRange { wdPrintAllDocument, wdPrintSelection, wdPrintCurrentPage, wdPrintFromTo, wdPrintRangeOfPages }
    public enum WdSaveOptions { wdDoNotSaveChanges, wdSaveChanges, wdPromptToSaveChanges }
    public enum WdOriginalFormat { wdWordDocument, wdOriginalDocumentFormat, wdPromptUser }
    public enum WdMailMergeMainDocType { wdNotAMergeDocument, wdFormLetters, wdMailingLabels, wdEnvelopes, wdCatalog }
    public enum WdFieldType { wdFieldEmpty, wdFieldDocVariable, wdFieldMergeField }
    public enum WdMailMergeDestination { wdSendToNewDocument, wdSendToPrinter, wdSendToEmail, wdSendToFax }
    public enum WdSaveFormat { wdFormatDocument, wdFormatText, wdFormatDocumentDefault }

    [ComVisible(true)]
    [ProgId("Word.Application")]
    public class Application
    {
        private readonly Documents _documents;
        public Application() { _documents = new Documents(this); Selection = new Selection(this); WordBasic = new WordBasic(this); }
        public bool Visible { get; set; }
        public WdAlertLevel DisplayAlerts { get; set; } = WdAlertLevel.wdAlertsAll;
        public string ActivePrinter { get; set; } = "";
        public Documents Documents => _documents;
        public Document ActiveDocument => _documents.Active ?? throw new COMException("This command is not available because no document is open.");
        public Selection Selection { get; }
        /// <summary>Late-bound in the callers (Object), as Word's own WordBasic is.</summary>
        public object WordBasic { get; }
        public void Quit(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            foreach (var d in _documents.Cast<Document>().ToList()) d.Close(SaveChanges, OriginalFormat, RouteDocument);
        }
    }

    public class WordBasic
    {
        private readonly Application _app;
        internal WordBasic(Application app) { _app = app; }
        /// <summary>Repeats the first label's text for every label of the sheet; one label per page here.</summary>
        public void MailMergePropagateLabel() { }
    }

    public class Documents : IEnumerable
    {
        private readonly Application _app;
        private readonly List<Document> _list = new List<Document>();
        internal Documents(Application app) { _app = app; }
        internal Document Active => _list.Count == 0 ? null : _list[_list.Count - 1];
        public int Count => _list.Count;
        public Document Add(object Template = null, object NewTemplate = null, object DocumentType = null, object Visible = null)
        {
            var d = new Document(_app, this, null, "");
            _list.Add(d);
            return d;
        }
        public Document Open(object FileName, object ConfirmConversions = null, object ReadOnly = null, object AddToRecentFiles = null,
            object PasswordDocument = null, object PasswordTemplate = null, object Revert = null, object WritePasswordDocument = null,
            object WritePasswordTemplate = null, object Format = null, object Encoding = null, object Visible = null)
        {
            var path = Convert.ToString(FileName);
            var d = new Document(_app, this, path, File.ReadAllText(path));
            _list.Add(d);
            return d;
        }
        internal void Remove(Document d) { _list.Remove(d); }
        public IEnumerator GetEnumerator() => _list.ToList().GetEnumerator();
    }

    public class _Document
    {
        private static readonly Regex FieldCode = new Regex(@"\{(DOCVARIABLE|MERGEFIELD)\s+""?([^}""]+)""?\}");
        private static int _count;
        internal readonly Application App;
        private readonly Documents _owner;
        internal readonly StringBuilder Text = new StringBuilder();

        internal _Document(Application app, Documents owner, string path, string text)
        {
            App = app; _owner = owner; FullName = path;
            Name = path == null ? "Document" + (++_count) : Path.GetFileName(path);
            Text.Append(text);
            Variables = new Variables();
            Fields = new Fields(this);
            MailMerge = new MailMerge(this);
            foreach (Match m in FieldCode.Matches(text))
            {
                if (m.Groups[1].Value == "DOCVARIABLE" && Variables[m.Groups[2].Value] == null) Variables.Add(m.Groups[2].Value, "");
                Fields.Attach(m.Value);
            }
        }

        public string Name { get; private set; }
        public string FullName { get; private set; }
        public Variables Variables { get; }
        public Fields Fields { get; }
        public MailMerge MailMerge { get; }

        /// <summary>The text with each field shown by its result (a variable's value after Update).</summary>
        internal string Merged()
        {
            var s = Text.ToString();
            foreach (Field f in Fields) s = s.Replace(f.Code, f.Result);
            return s;
        }

        public void SaveAs(object FileName = null, object FileFormat = null, object LockComments = null, object Password = null,
            object AddToRecentFiles = null, object WritePassword = null, object ReadOnlyRecommended = null, object EmbedTrueTypeFonts = null,
            object SaveNativePictureFormat = null, object SaveFormsData = null, object SaveAsAOCELetter = null)
        {
            FullName = Convert.ToString(FileName);
            Name = Path.GetFileName(FullName);
            File.WriteAllText(FullName, Text.ToString());
        }

        public void PrintOut(object Background = null, object Append = null, object Range = null, object OutputFileName = null,
            object From = null, object To = null, object Item = null, object Copies = null, object Pages = null, object PageType = null,
            object PrintToFile = null, object Collate = null, object ActivePrinterMacGX = null, object ManualDuplexPrint = null,
            object PrintZoomColumn = null, object PrintZoomRow = null, object PrintZoomPaperWidth = null)
        {
            var target = OutputFileName as string;
            int copies = Copies is int c && c > 0 ? c : 1;
            WritePrint(Enumerable.Repeat(Merged(), copies), target);
        }

        /// <summary>Writes the pages, each ended by a form feed, to the target or to <document>.prn.</summary>
        internal void WritePrint(IEnumerable<string> pages, string target = null)
        {
            if (string.IsNullOrEmpty(target))
                target = Path.Combine(FullName == null ? Path.GetTempPath() : Path.GetDirectoryName(Path.GetFullPath(FullName)), Name + ".prn");
            File.WriteAllText(target, string.Concat(pages.Select(page => page + "\f")));
            LastPrintFile = target;
        }

        /// <summary>Where the last PrintOut wrote the document.</summary>
        public string LastPrintFile { get; private set; }

        public void Close(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            if (SaveChanges is bool b && b && FullName != null) File.WriteAllText(FullName, Text.ToString());
            _owner.Remove((Document)this);
        }
    }

    public class Document : _Document
    {
        internal Document(Application app, Documents owner, string path, string text) : base(app, owner, path, text) { }
    }

    public class Variable
    {
        internal Variable(string name, string value) { Name = name; Value = value; }
        public string Name { get; }
        public string Value { get; set; }
    }

    public class Variables : IEnumerable
    {
        private readonly List<Variable> _list = new List<Variable>();
        public int Count => _list.Count;
        public Variable Add(string Name, object Value = null)
        {
            var v = new Variable(Name, Convert.ToString(Value));
            _list.Add(v);
            return v;
        }
        public Variable this[string name] => _list.FirstOrDefault(v => v.Name == name);
        public IEnumerator GetEnumerator() => _list.GetEnumerator();
    }

    public class Field
    {
        private readonly _Document _doc;
        internal Field(_Document doc, string code) { _doc = doc; Code = code; Result = code; }
        internal string Code { get; }
        internal string Result { get; private set; }
        /// <summary>A DOCVARIABLE field shows its variable's current value; a merge field keeps its name until merged.</summary>
        public bool Update()
        {
            var m = Regex.Match(Code, @"\{DOCVARIABLE\s+""?([^}""]+)""?\}");
            if (m.Success) Result = _doc.Variables[m.Groups[1].Value]?.Value ?? "";
            return true;
        }
    }

    public class Fields : IEnumerable
    {
        private readonly _Document _doc;
        private readonly List<Field> _list = new List<Field>();
        internal Fields(_Document doc) { _doc = doc; }
        public int Count => _list.Count;
        internal void Attach(string code) { _list.Add(new Field(_doc, code)); }
        /// <summary>Inserts the field code at the end of the document (where the selection is).</summary>
        public Field Add(Range Range, object Type = null, object Text = null, object PreserveFormatting = null)
        {
            var name = Convert.ToString(Text).Trim('"');
            var code = (Type is WdFieldType t && t == WdFieldType.wdFieldDocVariable ? "{DOCVARIABLE " : "{MERGEFIELD ") + name + "}";
            _doc.Text.Append(code);
            var f = new Field(_doc, code);
            _list.Add(f);
            return f;
        }
        public IEnumerator GetEnumerator() => _list.GetEnumerator();
    }

    public class Range
    {
        internal Range(_Document doc) { Document = doc; }
        internal _Document Document { get; }
    }

    public class Selection
    {
        private readonly Application _app;
        internal Selection(Application app) { _app = app; }
        public Range Range => new Range(_app.ActiveDocument);
        public void TypeParagraph() { _app.ActiveDocument.Text.Append(Environment.NewLine); }
    }

    public class MailMergeDataSource
    {
        public int FirstRecord { get; set; }
        public int LastRecord { get; set; }
    }

    public class MailMerge
    {
        private readonly _Document _doc;
        internal MailMerge(_Document doc) { _doc = doc; }
        public WdMailMergeMainDocType MainDocumentType { get; set; }
        public WdMailMergeDestination Destination { get; set; }
        public bool SuppressBlankLines { get; set; }
        public MailMergeDataSource DataSource { get; } = new MailMergeDataSource();
        private string[] _names;
        private readonly List<string[]> _records = new List<string[]>();

        /// <summary>Attaches a data file: a header line of field names, then a record a line, tab- or comma-separated.</summary>
        public void OpenDataSource(object Name)
        {
            var lines = File.ReadAllLines(Convert.ToString(Name)).Where(line => line.Length > 0).ToArray();
            char separator = lines.Length > 0 && lines[0].Contains('\t') ? '\t' : ',';
            _names = lines.Length > 0 ? lines[0].Split(separator) : new string[0];
            _records.Clear();
            _records.AddRange(lines.Skip(1).Select(line => line.Split(separator)));
        }

        /// <summary>Prints a page a record; with no data source attached the merge fields print as their names.</summary>
        public void Execute(object Pause = null)
        {
            if (Destination != WdMailMergeDestination.wdSendToPrinter) return;
            if (_names == null) { _doc.PrintOut(); return; }
            _doc.WritePrint(_records.Select(record =>
            {
                var page = _doc.Text.ToString();
                for (int i = 0; i < _names.Length; i++)
                    page = page.Replace("{MERGEFIELD " + _names[i].Trim() + "}", i < record.Length ? record[i] : "");
                return page;
            }));
        }
    }
}

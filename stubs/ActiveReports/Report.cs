// Stand-in for the DataDynamics ActiveReports report engine, which cannot be had here: only the
// members the report classes and screens use. A layout (.rpx) is this stand-in's own plain XML:
//   <Report ds="XML|OleDB" [url= pattern= conn= sql=]> then one element per section, named by its
//   kind (ReportHeader, PageHeader, GroupHeader f="key", Detail, GroupFooter, PageFooter,
//   ReportFooter) with an optional name=; inside, controls in index order: L label, T text box,
//   C check box (f= bound field, fmt= format, text = caption), N line, S shape, P picture. They
//   flow left to right; r= puts a control and the ones after it on row r, x= and w= place and size
//   it in inches.
// Run() lays the sections out on Letter pages of the Document; the Viewer and exporters draw them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Xml;
using DataDynamics.ActiveReports.DataSources;
using DataDynamics.ActiveReports.Document;

namespace DataDynamics.ActiveReports
{
	public class ReportException : Exception
	{
		public ReportException(string message) : base(message) { }
		public ReportException(string message, Exception inner) : base(message, inner) { }
	}

	/// <summary>A report: sections read from a layout, filled from its data source by Run.</summary>
	public class ActiveReport
	{
		/// <summary>
		/// Every page is Letter with half-inch margins and every control row is 0.2 inch high,
		/// fixed here; the library takes page size and margins from the report's page settings and
		/// lets each control have its own height.
		/// </summary>
		internal const float PageW = 8.5f, PageH = 11f, Margin = 0.5f, RowH = 0.2f;
		private readonly SectionCollection sections = new SectionCollection();
		private readonly Document.Document document = new Document.Document();

		public object DataSource { get; set; }
		public SectionCollection Sections { get { return sections; } }
		public Document.Document Document { get { return document; } }

		public void LoadLayout(string fileName)
		{
			using (Stream s = File.OpenRead(Paths.Resolve(fileName)))
				LoadLayout(s);
		}

		public void LoadLayout(Type type, string resourceName)
		{
			Stream s = type.Assembly.GetManifestResourceStream(resourceName);
			if (s == null)
				throw new ReportException("Report layout resource '" + resourceName + "' not found.");
			using (s)
				LoadLayout(s);
		}

		public void LoadLayout(Stream stream)
		{
			XmlDocument xml = new XmlDocument();
			xml.Load(stream);
			XmlElement root = xml.DocumentElement;
			sections.Clear();
			switch (root.GetAttribute("ds"))
			{
				case "XML":
					DataSource = new XMLDataSource { FileURL = root.GetAttribute("url"), RecordsetPattern = root.GetAttribute("pattern") };
					break;
				case "OleDB":
					DataSource = new OleDBDataSource { ConnectionString = root.GetAttribute("conn"), SQL = root.GetAttribute("sql") };
					break;
				default:
					DataSource = null;
					break;
			}
			foreach (XmlNode n in root.ChildNodes)
			{
				XmlElement e = n as XmlElement;
				if (e == null) continue;
				Section sec = Section.Create(e.Name);
				sec.Name = e.HasAttribute("name") ? e.GetAttribute("name") : e.Name;
				sec.DataField = e.GetAttribute("f");
				// Controls flow left to right along their row; r= moves this and later ones to row r.
				Dictionary<int, float> rowEnd = new Dictionary<int, float>();
				int row = 0, rows = 0;
				foreach (XmlNode c in e.ChildNodes)
				{
					XmlElement ce = c as XmlElement;
					if (ce == null) continue;
					if (ce.HasAttribute("r")) row = int.Parse(ce.GetAttribute("r"), CultureInfo.InvariantCulture);
					float x;
					rowEnd.TryGetValue(row, out x);
					if (ce.HasAttribute("x")) x = float.Parse(ce.GetAttribute("x"), CultureInfo.InvariantCulture);
					ARControl ctl = ARControl.Create(ce.Name);
					ctl.Text = ce.InnerText;
					ctl.DataField = ce.GetAttribute("f");
					ctl.OutputFormat = ce.GetAttribute("fmt");
					float w;
					if (!float.TryParse(ce.GetAttribute("w"), NumberStyles.Float, CultureInfo.InvariantCulture, out w))
						w = ctl.DefaultWidth(PageW - 2 * Margin - x);
					ctl.Left = x; ctl.Top = row * RowH; ctl.Width = w; ctl.Height = RowH;
					rowEnd[row] = x + w;
					rows = Math.Max(rows, row + 1);
					sec.Controls.Add(ctl);
				}
				sec.Height = rows * RowH;
				sections.Add(sec);
			}
		}

		public void Run() { Run(false); }

		/// <summary>Fills Document with pages drawn from the sections and the data source's records.</summary>
		public void Run(bool syncDocument)
		{
			List<Func<string, object>> records = Fetch();
			new PageWriter(this, document).Write(records);
			document.RaiseChanged();
		}

		private List<Func<string, object>> Fetch()
		{
			object src = DataSource;
			List<Func<string, object>> list = new List<Func<string, object>>();
			try
			{
				if (src is XMLDataSource) return ((XMLDataSource)src).Fetch();
				if (src is OleDBDataSource) src = ((OleDBDataSource)src).Fetch();
			}
			catch (ReportException) { throw; }
			catch (Exception ex) { throw new ReportException("The report's data could not be read: " + ex.Message, ex); }
			if (src is DataSet) src = ((DataSet)src).Tables.Count > 0 ? ((DataSet)src).Tables[0] : null;
			if (src is DataTable) src = ((DataTable)src).DefaultView;
			if (src is DataView)
				foreach (DataRowView r in (DataView)src)
				{
					DataRow row = r.Row;
					list.Add(f => row.Table.Columns.Contains(f) ? row[f] : null);
				}
			return list;
		}
	}

	/// <summary>Lays sections out on pages: headers, groups, detail rows, footers.</summary>
	internal class PageWriter
	{
		private readonly ActiveReport rpt;
		private readonly Document.Document doc;
		private Page page;
		private float y, pageStart;
		private Func<string, object> current;

		public PageWriter(ActiveReport rpt, Document.Document doc) { this.rpt = rpt; this.doc = doc; }

		private Section Find(Type t)
		{
			foreach (Section s in rpt.Sections) if (s.GetType() == t) return s;
			return null;
		}

		public void Write(List<Func<string, object>> records)
		{
			doc.Pages.Clear();
			Section gh = Find(typeof(GroupHeader)), gf = Find(typeof(GroupFooter)), detail = Find(typeof(Detail));
			current = records.Count > 0 ? records[0] : (f => null);
			NewPage();
			Print(Find(typeof(ReportHeader)), current);
			string key = null;
			for (int i = 0; i < records.Count; i++)
			{
				Func<string, object> rec = records[i];
				if (gh != null && !string.IsNullOrEmpty(gh.DataField))
				{
					string k = Convert.ToString(rec(gh.DataField));
					if (i == 0 || k != key)
					{
						if (i > 0) Print(gf, current);
						Print(gh, rec);
						key = k;
					}
				}
				else if (i == 0) Print(gh, rec);
				current = rec;
				Print(detail, rec);
			}
			if (records.Count > 0) Print(gf, current);
			Print(Find(typeof(ReportFooter)), current);
			EndPage();
		}

		private void NewPage()
		{
			page = new Page();
			doc.Pages.Add(page);
			y = ActiveReport.Margin;
			Print(Find(typeof(PageHeader)), current);
			pageStart = y;
		}

		private void EndPage()
		{
			Section pf = Find(typeof(PageFooter));
			if (pf != null)
			{
				y = ActiveReport.PageH - ActiveReport.Margin - pf.Height;
				foreach (ARControl c in pf.Controls) Emit(c, current, y + c.Top);
			}
		}

		private float Bottom
		{
			get { Section pf = Find(typeof(PageFooter)); return ActiveReport.PageH - ActiveReport.Margin - (pf == null ? 0 : pf.Height); }
		}

		/// <summary>Prints a section row by row, going on to a new page where a row would not fit.</summary>
		private void Print(Section s, Func<string, object> rec)
		{
			if (s == null) return;
			SortedSet<float> tops = new SortedSet<float>();
			foreach (ARControl c in s.Controls) tops.Add(c.Top);
			float start = y, offset = 0;
			foreach (float top in tops)
			{
				float rowY = start + top - offset;
				if (rowY + ActiveReport.RowH > Bottom && rowY > pageStart + 0.01f && !(s is PageHeader))
				{
					EndPage();
					NewPage();
					start = y; offset = top; rowY = y;
				}
				foreach (ARControl c in s.Controls)
					if (c.Top == top) Emit(c, rec, rowY);
			}
			y = start + s.Height - offset;
		}

		private void Emit(ARControl c, Func<string, object> rec, float baseY)
		{
			PageItem it = new PageItem { X = ActiveReport.Margin + c.Left, Y = baseY, W = c.Width, H = c.Height };
			if (c is Line) it.Kind = PageItemKind.Line;
			else if (c is Shape || c is Picture) it.Kind = PageItemKind.Box;
			else if (c is CheckBox)
			{
				it.Kind = PageItemKind.Check;
				it.Text = c.Text;
				object v = string.IsNullOrEmpty(c.DataField) ? null : rec(c.DataField);
				string t = Convert.ToString(v).Trim();
				it.Checked = string.IsNullOrEmpty(c.DataField) ? ((CheckBox)c).Checked
					: t.Equals("True", StringComparison.OrdinalIgnoreCase) || t.Equals("Yes", StringComparison.OrdinalIgnoreCase) || t == "1" || t == "-1";
			}
			else
			{
				it.Kind = PageItemKind.Text;
				it.Text = string.IsNullOrEmpty(c.DataField) ? c.Text : Format(rec(c.DataField), c.OutputFormat);
				if (string.IsNullOrEmpty(it.Text)) return;
			}
			page.Items.Add(it);
		}

		internal static string Format(object v, string fmt)
		{
			if (v == null || v is DBNull) return "";
			if (string.IsNullOrEmpty(fmt)) return Convert.ToString(v);
			double d; DateTime dt;
			if (v is string)
			{
				string s = (string)v;
				if (double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, out d)) v = d;
				else if (DateTime.TryParse(s, out dt)) v = dt;
				else return s;
			}
			IFormattable f = v as IFormattable;
			return f == null ? Convert.ToString(v) : f.ToString(fmt, CultureInfo.CurrentCulture);
		}
	}

	/// <summary>Windows paths as the code gives them: backslashes, and c:\ at the file system root.</summary>
	internal static class Paths
	{
		public static string Resolve(string p)
		{
			if (string.IsNullOrEmpty(p) || Path.DirectorySeparatorChar == '\\') return p;
			p = p.Replace('\\', '/');
			if (p.Length >= 2 && p[1] == ':' && char.IsLetter(p[0])) p = p.Substring(2);
			if (File.Exists(p)) return p;
			string dir = Path.GetDirectoryName(p), name = Path.GetFileName(p);
			if (!string.IsNullOrEmpty(dir) && Directory.Exists(dir))
				foreach (string f in Directory.GetFiles(dir))
					if (string.Equals(Path.GetFileName(f), name, StringComparison.OrdinalIgnoreCase)) return f;
			return p;
		}
	}

	public class SectionCollection : IEnumerable
	{
		private readonly List<Section> list = new List<Section>();
		public int Count { get { return list.Count; } }
		public Section this[int index] { get { return list[index]; } }
		public Section this[string name]
		{
			get
			{
				foreach (Section s in list) if (string.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase)) return s;
				return null;
			}
		}
		internal void Add(Section s) { list.Add(s); }
		internal void Clear() { list.Clear(); }
		public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
	}

	public abstract class Section
	{
		private readonly ControlCollection controls = new ControlCollection();
		public string Name { get; set; }
		public float Height { get; set; }
		public ControlCollection Controls { get { return controls; } }
		internal string DataField;

		internal static Section Create(string kind)
		{
			switch (kind)
			{
				case "ReportHeader": return new ReportHeader();
				case "PageHeader": return new PageHeader();
				case "GroupHeader": return new GroupHeader();
				case "Detail": return new Detail();
				case "GroupFooter": return new GroupFooter();
				case "PageFooter": return new PageFooter();
				case "ReportFooter": return new ReportFooter();
			}
			throw new ReportException("Unknown report section kind '" + kind + "'.");
		}
	}

	public class ReportHeader : Section { }
	public class PageHeader : Section { }
	public class GroupHeader : Section { }
	public class Detail : Section { }
	public class GroupFooter : Section { }
	public class PageFooter : Section { }
	public class ReportFooter : Section { }

	public class ControlCollection : IEnumerable
	{
		private readonly List<ARControl> list = new List<ARControl>();
		public int Count { get { return list.Count; } }
		public ARControl this[int index] { get { return list[index]; } }
		internal void Add(ARControl c) { list.Add(c); }
		public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
	}

	/// <summary>A control of a section; sizes in inches from the section's top left.</summary>
	public abstract class ARControl
	{
		public string Name { get; set; }
		public float Left { get; set; }
		public float Top { get; set; }
		public float Width { get; set; }
		public float Height { get; set; }
		public string Text { get; set; }
		internal string DataField, OutputFormat;

		internal virtual float DefaultWidth(float rest) { return 1.25f; }

		internal static ARControl Create(string kind)
		{
			switch (kind)
			{
				case "L": return new Label();
				case "T": return new TextBox();
				case "C": return new CheckBox();
				case "N": return new Line();
				case "S": return new Shape();
				case "P": return new Picture();
			}
			throw new ReportException("Unknown report control kind '" + kind + "'.");
		}
	}

	public class Label : ARControl
	{
		internal override float DefaultWidth(float rest) { return string.IsNullOrEmpty(Text) ? 0 : 0.1f + 0.07f * Text.Length; }
	}

	public class TextBox : ARControl { }

	public class CheckBox : ARControl
	{
		public bool Checked { get; set; }
		internal override float DefaultWidth(float rest) { return 0.3f + 0.07f * (Text ?? "").Length; }
	}

	public class Line : ARControl
	{
		internal override float DefaultWidth(float rest) { return rest; }
	}

	public class Shape : ARControl
	{
		internal override float DefaultWidth(float rest) { return rest; }
	}

	public class Picture : ARControl
	{
		/// <summary>
		/// The image is kept but never drawn: Emit turns a picture into an empty box, where the
		/// library paints the image itself.
		/// </summary>
		public System.Drawing.Image Image { get; set; }
		internal override float DefaultWidth(float rest) { return 1f; }
	}
}

namespace DataDynamics.ActiveReports.DataSources
{
	/// <summary>Records are the nodes RecordsetPattern (an XPath) selects in the file FileURL; a
	/// field is an XPath relative to its record, usually a child element's name.</summary>
	public class XMLDataSource
	{
		public string FileURL { get; set; }
		public string RecordsetPattern { get; set; }

		internal List<Func<string, object>> Fetch()
		{
			List<Func<string, object>> list = new List<Func<string, object>>();
			if (string.IsNullOrEmpty(FileURL)) return list;
			XmlDocument xml = new XmlDocument();
			xml.Load(Paths.Resolve(FileURL));
			foreach (XmlNode node in xml.SelectNodes(string.IsNullOrEmpty(RecordsetPattern) ? "/*/*" : RecordsetPattern))
			{
				XmlNode n = node;
				list.Add(f =>
				{
					try { XmlNode v = n.SelectSingleNode(f); return v == null ? null : v.InnerText; }
					catch (System.Xml.XPath.XPathException) { return null; }
				});
			}
			return list;
		}
	}

	/// <summary>Records are the rows SQL returns from the database file that ConnectionString's
	/// "Data Source=" names, a path from the program's folder; with no connection, none. The
	/// program's databases are SQLite files here, read through Mono.Data.Sqlite as the VistaDB
	/// stand-in reads them, so SQL is SQLite's.</summary>
	public class OleDBDataSource
	{
		public string ConnectionString { get; set; }
		public string SQL { get; set; }

		internal DataTable Fetch()
		{
			DataTable dt = new DataTable();
			if (string.IsNullOrEmpty(ConnectionString) || string.IsNullOrEmpty(SQL)) return dt;
			string file = null;
			foreach (string part in ConnectionString.Split(';'))
			{
				int i = part.IndexOf('=');
				if (i > 0 && part.Substring(0, i).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
					file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Paths.Resolve(part.Substring(i + 1).Trim()));
			}
			if (file == null) throw new ReportException("No Data Source in the report's connection string.");
			using (Mono.Data.Sqlite.SqliteConnection cn = new Mono.Data.Sqlite.SqliteConnection("Data Source=" + file + ";FailIfMissing=True"))
			using (Mono.Data.Sqlite.SqliteDataAdapter da = new Mono.Data.Sqlite.SqliteDataAdapter(SQL, cn))
				da.Fill(dt);
			return dt;
		}
	}
}

namespace DataDynamics.ActiveReports.Document
{
	public enum PageItemKind { Text, Line, Box, Check }

	/// <summary>One thing drawn on a page; places and sizes in inches from the page's top left.</summary>
	public class PageItem
	{
		public PageItemKind Kind;
		public float X, Y, W, H;
		public string Text;
		public bool Checked;
	}

	public class Page
	{
		private readonly List<PageItem> items = new List<PageItem>();
		public float Width { get { return ActiveReport.PageW; } }
		public float Height { get { return ActiveReport.PageH; } }
		public List<PageItem> Items { get { return items; } }

		/// <summary>The page's text, line by line, each line's pieces left to right.</summary>
		internal List<List<PageItem>> Lines()
		{
			SortedDictionary<int, List<PageItem>> rows = new SortedDictionary<int, List<PageItem>>();
			foreach (PageItem it in items)
			{
				if (it.Kind != PageItemKind.Text && it.Kind != PageItemKind.Check) continue;
				int k = (int)Math.Round(it.Y * 100);
				if (!rows.ContainsKey(k)) rows[k] = new List<PageItem>();
				rows[k].Add(it);
			}
			List<List<PageItem>> lines = new List<List<PageItem>>();
			foreach (List<PageItem> r in rows.Values)
			{
				r.Sort((a, b) => a.X.CompareTo(b.X));
				lines.Add(r);
			}
			return lines;
		}

		internal static string TextOf(PageItem it)
		{
			return it.Kind == PageItemKind.Check ? (it.Checked ? "[X] " : "[ ] ") + it.Text : it.Text;
		}

		/// <summary>Draws the page at the given pixels per inch.</summary>
		public void Draw(System.Drawing.Graphics g, float dpi)
		{
			using (System.Drawing.Font font = new System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 8f))
			using (System.Drawing.StringFormat sf = new System.Drawing.StringFormat(System.Drawing.StringFormatFlags.NoWrap))
			{
				g.FillRectangle(System.Drawing.Brushes.White, 0, 0, Width * dpi, Height * dpi);
				foreach (PageItem it in items)
				{
					float x = it.X * dpi, y = it.Y * dpi, w = it.W * dpi, h = it.H * dpi;
					switch (it.Kind)
					{
						case PageItemKind.Line:
							g.DrawLine(System.Drawing.Pens.Black, x, y + h / 2, x + w, y + h / 2);
							break;
						case PageItemKind.Box:
							g.DrawRectangle(System.Drawing.Pens.Gray, x, y, w, h);
							break;
						case PageItemKind.Check:
							float b = 0.12f * dpi;
							g.DrawRectangle(System.Drawing.Pens.Black, x, y + (h - b) / 2, b, b);
							if (it.Checked) g.DrawString("X", font, System.Drawing.Brushes.Black, x, y + (h - b) / 2 - 1);
							g.DrawString(it.Text ?? "", font, System.Drawing.Brushes.Black, new System.Drawing.RectangleF(x + b + 3, y, w - b - 3, h), sf);
							break;
						default:
							g.DrawString(it.Text ?? "", font, System.Drawing.Brushes.Black, new System.Drawing.RectangleF(x, y, w, h), sf);
							break;
					}
				}
			}
		}
	}

	public class PagesCollection : System.Collections.ObjectModel.Collection<Page> { }

	/// <summary>The pages a report's Run draws.</summary>
	public class Document
	{
		private readonly PagesCollection pages = new PagesCollection();
		public PagesCollection Pages { get { return pages; } }
		internal event EventHandler Changed;
		internal void RaiseChanged() { if (Changed != null) Changed(this, EventArgs.Empty); }
	}
}

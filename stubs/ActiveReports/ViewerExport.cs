// Stand-in for the ActiveReports viewer control and exporters (see Report.cs): the viewer paints
// a Document's pages one under another; each exporter writes a file of its kind holding the pages.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Text;
using System.Windows.Forms;
using DataDynamics.ActiveReports.Document;

namespace DataDynamics.ActiveReports.Viewer
{
	/// <summary>
	/// Shows and writes out the pages a report's Run leaves in its Document. The Viewer hooks the
	/// document's Changed event to resize its scroll area and repaint, drawing each page at 96 dpi
	/// with a gap around it. The exporters read the same pages: the PDF and TIFF writers place
	/// every item where it lies, and the HTML, spreadsheet, RTF and text writers flatten each page
	/// into lines of text pieces taken from Page.Lines.
	/// </summary>
	public enum ViewType { Normal }

	public class ReportViewerSettings
	{
		public int CurrentPage { get; set; }
		public int MultiplePageCols { get; set; }
		public int MultiplePageRows { get; set; }
		public ViewType ViewType { get; set; }
	}

	public class TableOfContentsSettings
	{
		public string Text { get; set; }
		public int Width { get; set; }
	}

	public class ToolbarSettings
	{
		public Font Font { get; set; }
	}

	/// <summary>Shows a report document's pages, scrolling, one under another.</summary>
	public class Viewer : UserControl
	{
		private const float Dpi = 96f, Gap = 16f;
		/// <summary>
		/// These settings are only stored: nothing here reads them, while the library's viewer uses
		/// them for its page view, contents pane and toolbar.
		/// </summary>
		private readonly ReportViewerSettings reportViewer = new ReportViewerSettings();
		private readonly TableOfContentsSettings toc = new TableOfContentsSettings();
		private readonly ToolbarSettings toolbar = new ToolbarSettings();
		private Document.Document document;

		public Viewer()
		{
			AutoScroll = true;
			DoubleBuffered = true;
		}

		public ReportViewerSettings ReportViewer { get { return reportViewer; } }
		public TableOfContentsSettings TableOfContents { get { return toc; } }
		public ToolbarSettings Toolbar { get { return toolbar; } }

		public Document.Document Document
		{
			get { return document; }
			set
			{
				if (document != null) document.Changed -= OnDocumentChanged;
				document = value;
				if (document != null) document.Changed += OnDocumentChanged;
				OnDocumentChanged(this, EventArgs.Empty);
			}
		}

		private void OnDocumentChanged(object sender, EventArgs e)
		{
			int n = document == null ? 0 : document.Pages.Count;
			AutoScrollMinSize = new Size((int)(ActiveReport.PageW * Dpi + 2 * Gap), (int)(n * (ActiveReport.PageH * Dpi + Gap) + Gap));
			Invalidate();
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			if (document == null) return;
			Graphics g = e.Graphics;
			g.TranslateTransform(AutoScrollPosition.X + Gap, AutoScrollPosition.Y + Gap);
			foreach (Page p in document.Pages)
			{
				p.Draw(g, Dpi);
				g.DrawRectangle(Pens.Black, 0, 0, p.Width * Dpi, p.Height * Dpi);
				g.TranslateTransform(0, p.Height * Dpi + Gap);
			}
		}
	}
}

namespace DataDynamics.ActiveReports.Export
{
	internal static class Exporter
	{
		public static string PathOf(string file)
		{
			string p = Paths.Resolve(file);
			string dir = Path.GetDirectoryName(p);
			if (!string.IsNullOrEmpty(dir)) Directory.CreateDirectory(dir);
			return p;
		}

		/// <summary>The document's pages as rows of cells, for the table-shaped exports.</summary>
		public static string HtmlTables(Document.Document doc)
		{
			StringBuilder sb = new StringBuilder("<html><head><meta charset=\"utf-8\"><title>Report</title></head><body>\n");
			foreach (Page p in doc.Pages)
			{
				sb.Append("<table>\n");
				foreach (List<PageItem> line in p.Lines())
				{
					sb.Append("<tr>");
					foreach (PageItem it in line) sb.Append("<td>").Append(System.Net.WebUtility.HtmlEncode(Page.TextOf(it))).Append("</td>");
					sb.Append("</tr>\n");
				}
				sb.Append("</table>\n<hr>\n");
			}
			return sb.Append("</body></html>\n").ToString();
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Pdf
{
	[Flags]
	public enum PdfPermissions { }

	public class PdfSecurity
	{
		public PdfPermissions Permissions { get; set; }
	}

	/// <summary>Writes a PDF: one Letter page per report page, its text in Helvetica and its lines.</summary>
	public class PdfExport
	{
		/// <summary>
		/// Security is never read by Export, so the file carries no encryption or permissions,
		/// which the library's PDF exporter can apply from these settings.
		/// </summary>
		private readonly PdfSecurity security = new PdfSecurity();
		public PdfSecurity Security { get { return security; } }

		public void Export(Document.Document document, string filePath)
		{
			Encoding latin = Encoding.GetEncoding(28591);
			List<string> objs = new List<string>();
			int n = document.Pages.Count;
			StringBuilder kids = new StringBuilder();
			for (int i = 0; i < n; i++) kids.Append(4 + 2 * i).Append(" 0 R ");
			objs.Add("<< /Type /Catalog /Pages 2 0 R >>");
			objs.Add("<< /Type /Pages /Kids [" + kids + "] /Count " + n + " >>");
			objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>");
			foreach (Page p in document.Pages)
			{
				StringBuilder c = new StringBuilder();
				foreach (PageItem it in p.Items)
				{
					float x = it.X * 72, y = (p.Height - it.Y) * 72, w = it.W * 72, h = it.H * 72;
					if (it.Kind == PageItemKind.Line)
						c.AppendFormat(System.Globalization.CultureInfo.InvariantCulture, "{0:0.##} {1:0.##} m {2:0.##} {1:0.##} l S\n", x, y - h / 2, x + w);
					else if (it.Kind == PageItemKind.Box)
						c.AppendFormat(System.Globalization.CultureInfo.InvariantCulture, "{0:0.##} {1:0.##} {2:0.##} {3:0.##} re S\n", x, y - h, w, h);
					else
					{
						string t = Page.TextOf(it).Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)").Replace("\r", " ").Replace("\n", " ");
						c.AppendFormat(System.Globalization.CultureInfo.InvariantCulture, "BT /F1 8 Tf {0:0.##} {1:0.##} Td ({2}) Tj ET\n", x, y - 10, t);
					}
				}
				objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (objs.Count + 2) + " 0 R >>");
				string stream = c.ToString();
				objs.Add("<< /Length " + latin.GetByteCount(stream) + " >>\nstream\n" + stream + "endstream");
			}
			using (FileStream fs = File.Create(Exporter.PathOf(filePath)))
			{
				List<long> offsets = new List<long>();
				Action<string> write = s => { byte[] b = latin.GetBytes(s); fs.Write(b, 0, b.Length); };
				write("%PDF-1.4\n");
				for (int i = 0; i < objs.Count; i++)
				{
					offsets.Add(fs.Position);
					write((i + 1) + " 0 obj\n" + objs[i] + "\nendobj\n");
				}
				long xref = fs.Position;
				StringBuilder x = new StringBuilder("xref\n0 " + (objs.Count + 1) + "\n0000000000 65535 f \n");
				foreach (long o in offsets) x.Append(o.ToString("0000000000")).Append(" 00000 n \n");
				x.Append("trailer\n<< /Size " + (objs.Count + 1) + " /Root 1 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
				write(x.ToString());
			}
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Html
{
	/// <summary>Writes an HTML file: each page a table, one row per line of the page.</summary>
	public class HtmlExport
	{
		public void Export(Document.Document document, string filePath)
		{
			File.WriteAllText(Exporter.PathOf(filePath), Exporter.HtmlTables(document), new UTF8Encoding(false));
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Rtf
{
	/// <summary>Writes an RTF file: one paragraph per line, tabs between its pieces, a page break per page.</summary>
	public class RtfExport
	{
		public void Export(Document.Document document, string filePath)
		{
			StringBuilder sb = new StringBuilder("{\\rtf1\\ansi\\deff0{\\fonttbl{\\f0 Arial;}}\\fs18\n");
			for (int i = 0; i < document.Pages.Count; i++)
			{
				if (i > 0) sb.Append("\\page\n");
				foreach (List<PageItem> line in document.Pages[i].Lines())
				{
					for (int j = 0; j < line.Count; j++)
					{
						if (j > 0) sb.Append("\\tab ");
						foreach (char ch in Page.TextOf(line[j]))
						{
							if (ch == '\\' || ch == '{' || ch == '}') sb.Append('\\').Append(ch);
							else if (ch > 127) sb.Append("\\u").Append((int)ch).Append('?');
							else sb.Append(ch);
						}
					}
					sb.Append("\\par\n");
				}
			}
			File.WriteAllText(Exporter.PathOf(filePath), sb.Append("}\n").ToString(), Encoding.ASCII);
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Text
{
	/// <summary>Writes plain text: each piece at its column (12 characters an inch), pages split by form feeds.</summary>
	public class TextExport
	{
		public Encoding Encoding { get; set; }

		public void Export(Document.Document document, string filePath)
		{
			StringBuilder sb = new StringBuilder();
			for (int i = 0; i < document.Pages.Count; i++)
			{
				if (i > 0) sb.Append('\f');
				foreach (List<PageItem> line in document.Pages[i].Lines())
				{
					StringBuilder l = new StringBuilder();
					foreach (PageItem it in line)
					{
						int col = (int)Math.Round(it.X * 12);
						if (l.Length < col) l.Append(' ', col - l.Length);
						else if (l.Length > 0) l.Append(' ');
						l.Append(Page.TextOf(it));
					}
					sb.Append(l).Append(Environment.NewLine);
				}
			}
			File.WriteAllText(Exporter.PathOf(filePath), sb.ToString(), Encoding ?? new UTF8Encoding(false));
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Tiff
{
	/// <summary>Writes a TIFF file, one black-and-white 96 dpi image per page, written here directly
	/// (Mono's GDI+ saves no multi-page TIFF).</summary>
	public class TiffExport
	{
		/// <summary>
		/// Dither is never read: pixels are simply thresholded to black or white, where the
		/// library's exporter dithers the image when it is set.
		/// </summary>
		public bool Dither { get; set; }

		public void Export(Document.Document document, string filePath)
		{
			const int dpi = 96;
			int w = (int)(ActiveReport.PageW * dpi), h = (int)(ActiveReport.PageH * dpi), stride = (w + 7) / 8;
			using (BinaryWriter bw = new BinaryWriter(File.Create(Exporter.PathOf(filePath))))
			{
				bw.Write(new byte[] { 0x49, 0x49, 42, 0 });
				long next = bw.BaseStream.Position;
				bw.Write(0);
				List<Page> pages = new List<Page>(document.Pages);
				if (pages.Count == 0) pages.Add(new Page());
				foreach (Page p in pages)
				{
					int[] px = new int[w * h];
					using (Bitmap b = new Bitmap(w, h, PixelFormat.Format32bppArgb))
					{
						using (Graphics g = Graphics.FromImage(b)) p.Draw(g, dpi);
						BitmapData d = b.LockBits(new Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb);
						System.Runtime.InteropServices.Marshal.Copy(d.Scan0, px, 0, px.Length);
						b.UnlockBits(d);
					}
					byte[] bits = new byte[stride * h];
					for (int y = 0; y < h; y++)
						for (int x = 0; x < w; x++)
						{
							int c = px[y * w + x];
							if (((c >> 16) & 255) + ((c >> 8) & 255) + (c & 255) < 384) bits[y * stride + x / 8] |= (byte)(0x80 >> (x % 8));
						}
					long data = bw.BaseStream.Position;
					bw.Write(bits);
					long res = bw.BaseStream.Position;
					bw.Write(dpi); bw.Write(1); bw.Write(dpi); bw.Write(1);
					long ifd = bw.BaseStream.Position;
					bw.Seek((int)next, SeekOrigin.Begin);
					bw.Write((int)ifd);
					bw.Seek((int)ifd, SeekOrigin.Begin);
					int[,] tags = { { 256, 4, w }, { 257, 4, h }, { 258, 3, 1 }, { 259, 3, 1 }, { 262, 3, 0 }, { 273, 4, (int)data }, { 277, 3, 1 },
						{ 278, 4, h }, { 279, 4, bits.Length }, { 282, 5, (int)res }, { 283, 5, (int)res + 8 }, { 296, 3, 2 } };
					bw.Write((short)tags.GetLength(0));
					for (int i = 0; i < tags.GetLength(0); i++)
					{
						bw.Write((short)tags[i, 0]); bw.Write((short)tags[i, 1]); bw.Write(1);
						if (tags[i, 1] == 3) { bw.Write((short)tags[i, 2]); bw.Write((short)0); } else bw.Write(tags[i, 2]);
					}
					next = bw.BaseStream.Position;
					bw.Write(0);
				}
			}
		}
	}
}

namespace DataDynamics.ActiveReports.Export.Xls
{
	/// <summary>Writes a spreadsheet Excel opens: an HTML table per page, one row per line.</summary>
	public class XlsExport
	{
		/// <summary>
		/// Tweak is never read, and the file written is HTML rather than the binary Excel workbook
		/// the library's exporter produces.
		/// </summary>
		public short Tweak { get; set; }

		public void Export(Document.Document document, string filePath)
		{
			File.WriteAllText(Exporter.PathOf(filePath), Exporter.HtmlTables(document), new UTF8Encoding(false));
		}
	}
}

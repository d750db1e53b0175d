#nullable disable
using System.Globalization;
using System.IO;
using System.Text;

namespace Almanac.Core;

// A minimal PDF writer: just enough to produce a readable letterhead report
// without pulling in a third-party library.
//
// PDF's built-in Helvetica only covers WinAnsi (Latin-1), which makes it
// unable to draw the app's own arrows and dots. So text is cleaned to Latin-1
// before it is ever written, anything that will not survive that conversion
// becomes a question mark, and nothing after that point looks at Unicode.
// Text is measured with Helvetica's own metrics, the way a word processor
// would.
public sealed class Pdf
{
    /// <summary>
    /// Page coordinates are given from the top; Text, Line and Box flip y with H - y, because PDF
    /// counts from the bottom.
    /// </summary>
    public const double W = 595, H = 842;          // A4, portrait, points
    /// <summary>
    /// These numbers also name the /F1-/F3 font resources and must match the order of the font
    /// objects in Save.
    /// </summary>
    public const int Regular = 1, Bold = 2, Mono = 3;

    private readonly List<StringBuilder> _pages = new();
    private StringBuilder _p;

    public Pdf() => NewPage();

    public int Pages => _pages.Count;

    public void NewPage()
    {
        _p = new StringBuilder();
        _pages.Add(_p);
    }

    // --- text ---------------------------------------------------------------

    // Helvetica's advance widths for ASCII 32-126, in 1/1000 em - the core
    // fonts' own Widths array, which PDF lets a file restate with "/Widths".
    // 556 covers the characters off this list.
    private static readonly int[] Widths =
    {
        278, 278, 355, 556, 556, 889, 667, 191, 333, 333, 389, 584,
        278, 333, 278, 278, 556, 556, 556, 556, 556, 556, 556, 556,
        556, 556, 278, 278, 584, 584, 584, 556, 1015, 667, 667, 722,
        722, 667, 611, 778, 722, 278, 500, 667, 556, 833, 722, 778,
        667, 778, 722, 667, 611, 722, 667, 944, 667, 667, 611, 278,
        278, 278, 469, 556, 333, 556, 556, 500, 556, 556, 278, 556,
        556, 222, 222, 500, 222, 833, 556, 556, 556, 556, 333, 500,
        278, 556, 500, 722, 500, 500, 500, 334, 260, 334, 584,
    };

    public static string Clean(string s)
    {
        if (string.IsNullOrEmpty(s)) return "";
        var b = new StringBuilder(s.Length);
        foreach (var c in s)
        {
            // Control characters are handled first, so tab and newline never reach the Latin-1
            // case below.
            b.Append(c switch
            {
                < ' ' when c == '\t' => "  ",
                < ' ' when c == '\n' || c == '\r' => " ",
                < ' ' => "",
                <= '\u00FF' => c.ToString(),
                '…' => "...",
                '–' or '—' => "-",
                '‘' or '’' => "'",
                '“' or '”' => "\"",
                '›' => ">",
                '•' => "-",
                '\u200E' or '\u200F' => "",                  // bidirectional marks
                _ => "?",
            });
        }
        return b.ToString();
    }

    // The advance width, in points, of a single line of text at `size`.
    // Bold's own widths are not restated; it is taken as 7% wider than
    // Helvetica.
    public static double Width(string s, int font, double size)
    {
        if (font == Mono) return s.Length * 0.6 * size;
        double w = 0;
        foreach (var c in s)
            w += c is >= ' ' and <= '~' ? Widths[c - 32] : 556;
        return w / 1000 * size * (font == Bold ? 1.07 : 1);
    }

    // Break text into lines no wider than `width`: greedy on spaces, and a
    // word longer than the whole line is cut character by character rather
    // than being allowed to run off the page.
    public static List<string> Wrap(string text, int font, double size, double width)
    {
        var lines = new List<string>();
        var buf = new StringBuilder();
        foreach (var word in Clean(text).Split(' ', StringSplitOptions.RemoveEmptyEntries))
        {
            var w = word;
            // The w.Length > 1 test means a single character wider than the line is still placed,
            // so the loop always ends.
            while (Width(w, font, size) > width && w.Length > 1)
            {
                // Text already buffered is flushed first so the pieces of a split word keep their
                // order.
                if (buf.Length > 0) { lines.Add(buf.ToString()); buf.Clear(); }
                var fit = w.Length;
                while (fit > 1 && Width(w[..fit], font, size) > width) fit--;
                lines.Add(w[..fit]);
                w = w[fit..];
            }
            var joined = buf.Length == 0 ? w : buf + " " + w;
            if (Width(joined, font, size) <= width)
            {
                buf.Clear();
                buf.Append(joined);
            }
            else
            {
                // If buf is empty here, a blank line is added; this cannot happen in practice
                // because w alone fits after the loop above.
                lines.Add(buf.ToString());
                buf.Clear();
                buf.Append(w);
            }
        }
        if (buf.Length > 0) lines.Add(buf.ToString());
        return lines;
    }

    private static string N(double v) => v.ToString("0.##", Inv);

    public void Text(double x, double y, int font, double size, string text,
        double gray = 0)
    {
        // Backslash is escaped first; doing it after the brackets would double the backslashes
        // they add.
        var t = Clean(text).Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)");
        _p.Append($"BT /F{font} {N(size)} Tf {N(gray)} g {N(x)} {N(H - y)} Td ({t}) Tj ET\n");
    }

    public void Line(double x1, double y1, double x2, double y2,
        double gray = .75, double width = .5)
    {
        _p.Append($"{N(gray)} G {N(width)} w {N(x1)} {N(H - y1)} m {N(x2)} {N(H - y2)} l S\n");
    }

    public void Box(double x, double y, double w, double h,
        double r, double g, double b)
    {
        // PDF's re takes the lower-left corner, so the top-edge y is moved down by the height h.
        _p.Append($"{N(r)} {N(g)} {N(b)} rg {N(x)} {N(H - y - h)} {N(w)} {N(h)} re f\n");
    }

    // --- serialisation ------------------------------------------------------

    public void Save(string file)
    {
        var enc = Encoding.Latin1;
        using var f = File.Create(file);
        var offsets = new List<long>();

        void Raw(string s)
        {
            var b = enc.GetBytes(s);
            f.Write(b, 0, b.Length);
        }
        void Obj(string body)
        {
            // Offsets are recorded in write order, so object numbers are their 1-based positions
            // in this list and the xref table follows that order.
            offsets.Add(f.Position);
            Raw($"{offsets.Count} 0 obj\n{body}\nendobj\n");
        }

        // The second line holds bytes above 127 so tools treat the file as binary.
        Raw("%PDF-1.4\n%âãÏÓ\n");

        // Each page takes two objects, the page and then its content stream, so page i is object 6
        // + 2i.
        int first = 6;                          // 1 catalog, 2 pages, 3-5 fonts
        string Page(int i) => $"{first + i * 2} 0 R";

        string kids = string.Join(" ", Enumerable.Range(0, _pages.Count).Select(Page));
        Obj("<< /Type /Catalog /Pages 2 0 R >>");
        Obj($"<< /Type /Pages /Kids [{kids}] /Count {_pages.Count} >>");
        Obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>");
        Obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>");
        Obj("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>");

        foreach (var page in _pages)
        {
            // offsets.Count + 1 is the number of the page object itself; its stream gets the next
            // number.
            int contentObj = offsets.Count + 1;
            Obj($"<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {N(W)} {N(H)}] " +
                $"/Resources << /Font << /F1 3 0 R /F2 4 0 R /F3 5 0 R >> >> /Contents {contentObj + 1} 0 R >>");
            var s = page.ToString();
            // The Latin-1 byte count is right because Clean leaves only characters up to U+00FF.
            Obj($"<< /Length {enc.GetByteCount(s)} >>\nstream\n{s}endstream");
        }

        long xref = f.Position;
        // Entry 0 is the required free-list head; each xref entry is exactly 20 bytes including
        // the trailing space.
        Raw($"xref\n0 {offsets.Count + 1}\n0000000000 65535 f \n");
        foreach (var o in offsets) Raw($"{o:0000000000} 00000 n \n");
        Raw($"trailer\n<< /Size {offsets.Count + 1} /Root 1 0 R >>\nstartxref\n{xref}\n%%EOF\n");
    }

    private static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
}

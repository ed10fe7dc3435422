// Part of the Microsoft.Reporting.WinForms stand-in: writes lines of text as a plain PDF document (Courier, A4 pages).
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace Microsoft.Reporting.WinForms
{
    internal static class PlainPdf
    {
        private const int LinesPerPage = 64;
        private const int CharsPerLine = 105;

        public static byte[] Write(IEnumerable<string> text)
        {
            var lines = new List<string>();
            foreach (var line in text)
            {
                var rest = line ?? "";
                do
                {
                    lines.Add(rest.Length > CharsPerLine ? rest.Substring(0, CharsPerLine) : rest);
                    rest = rest.Length > CharsPerLine ? rest.Substring(CharsPerLine) : "";
                } while (rest.Length > 0);
            }
            var pages = new List<List<string>>();
            for (int i = 0; i < lines.Count || pages.Count == 0; i += LinesPerPage)
                pages.Add(lines.GetRange(i, System.Math.Min(LinesPerPage, lines.Count - i)));

            var objects = new List<string>();
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>");
            var kids = new StringBuilder();
            for (int p = 0; p < pages.Count; p++) kids.Append(4 + 2 * p).Append(" 0 R ");
            objects.Add("<< /Type /Pages /Kids [" + kids + "] /Count " + pages.Count + " >>");
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>");
            for (int p = 0; p < pages.Count; p++)
            {
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (5 + 2 * p) + " 0 R >>");
                var content = new StringBuilder("BT /F1 8 Tf 11 TL 36 806 Td\n");
                foreach (var line in pages[p]) content.Append('(').Append(Escape(line)).Append(") '\n");
                content.Append("ET");
                objects.Add("<< /Length " + content.Length + " >>\nstream\n" + content + "\nendstream");
            }

            var latin1 = Encoding.GetEncoding(28591);
            var output = new MemoryStream();
            var offsets = new List<long>();
            WriteText(output, latin1, "%PDF-1.4\n");
            for (int i = 0; i < objects.Count; i++)
            {
                offsets.Add(output.Position);
                WriteText(output, latin1, (i + 1) + " 0 obj\n" + objects[i] + "\nendobj\n");
            }
            long xref = output.Position;
            var tail = new StringBuilder();
            tail.Append("xref\n0 ").Append(objects.Count + 1).Append("\n0000000000 65535 f \n");
            foreach (var offset in offsets) tail.Append(offset.ToString("D10")).Append(" 00000 n \n");
            tail.Append("trailer\n<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R >>\nstartxref\n").Append(xref).Append("\n%%EOF\n");
            WriteText(output, latin1, tail.ToString());
            return output.ToArray();
        }

        private static string Escape(string s)
        {
            var sb = new StringBuilder();
            foreach (var c in s)
            {
                if (c == '(' || c == ')' || c == '\\') sb.Append('\\').Append(c);
                else if (c < 32 || c > 255) sb.Append('?');
                else sb.Append(c);
            }
            return sb.ToString();
        }

        private static void WriteText(Stream stream, Encoding encoding, string s)
        {
            var bytes = encoding.GetBytes(s);
            stream.Write(bytes, 0, bytes.Length);
        }
    }
}

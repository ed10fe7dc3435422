/*
 * Holds one hardness record of four numbers and turns it into, or reads it from, a single XML
 * element named after the class, with one attribute per number. NDTResult builds one from each
 * child of a "Hardness" group and gives each its own writer when saving. NDTPWHTItem is not part
 * of the XML; the caller sets it after reading.
 */
using System.Xml;
using System.Xml.Linq;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace CMS.Core
{
    public class HardnessDetail : IXmlSerializable
    {
        public HardnessDetail()
        {
            // Only this constructor starts HardnessNumber at int.MaxValue; the XElement
            // constructor does not run it, so there the value stays 0 until ReadXml sets it.
            HardnessNumber = int.MaxValue;
        }
        public int HardnessNumber { get; set; }
        public double Weld { get; set; }
        public double Has { get; set; }
        public double Base { get; set; }
        public NDTPWHT NDTPWHTItem { get; set; }


        public HardnessDetail(int hardnessNumber, double weld, int has, int @base, NDTPWHT nDTPWHTItem)
        {
            HardnessNumber = hardnessNumber;
            Weld = weld;
            Has = has;
            Base = @base;
            NDTPWHTItem = nDTPWHTItem;
        }
        public HardnessDetail(XElement element)
        {
            ReadXml(element.CreateReader());
        }
        

        public void ReadXml(XmlReader reader)
        {
            int depth = reader.Depth;
            // This is true only on a non-empty enclosing element. A reader fresh from CreateReader
            // has read nothing yet, so it is false, and the Read below lands on this record's own
            // element.
            bool wrapped = reader.NodeType == XmlNodeType.Element && !reader.IsEmptyElement;
            reader.Read();
            if (reader.Name == this.GetType().Name)
            {
                // A missing attribute makes Parse throw. Parse uses the current culture, as the
                // ToString calls in WriteXml do.
                HardnessNumber = int.Parse(reader.GetAttribute("HardnessNumber"));
                Weld = double.Parse(reader.GetAttribute("Weld"));
                Has = double.Parse(reader.GetAttribute("Has"));
                Base = double.Parse(reader.GetAttribute("Base"));
            }
            if (wrapped)
            {
                while (reader.Depth > depth)
                    reader.Skip();
                reader.ReadEndElement();
            }
        }

        public void WriteXml(XmlWriter writer)
        {
            writer.WriteStartElement(this.GetType().Name);
            writer.WriteAttributeString("HardnessNumber",HardnessNumber.ToString());
            writer.WriteAttributeString("Weld",Weld.ToString());
            writer.WriteAttributeString("Has",Has.ToString());
            writer.WriteAttributeString("Base",Base.ToString());
            writer.WriteEndElement();
            // Closing commits the element into the XElement the writer came from, so each call
            // needs a fresh writer.
            writer.Close();
        }

        public XmlSchema GetSchema()
        {
            return null;
        }
    }
}

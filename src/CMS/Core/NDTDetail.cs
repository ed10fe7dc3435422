/*
 * Holds one defect record (number, name, segment range and two welder numbers) and converts it to
 * and from a single XML element named after the class. There is one attribute per stored value
 * except NDTPWHTItem, which NDTResult sets after each record is read. ReadXml and WriteXml mirror
 * each other attribute for attribute.
 */
using System.Xml;
using System.Xml.Linq;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace CMS.Core
{
    public class NDTDetail : IXmlSerializable
    {
        public int DefectNumber { get; set; }
        public string DefectName { get; set; }
        public int BeginSegment { get; set; }
        public int EndSegment { get; set; }
        public int GuiltyWelder1 { get; set; }
        public int GuiltyWelder2 { get; set; }
        public NDTPWHT NDTPWHTItem { get; set; }

        /// <summary>
        /// GuiltyWelder1 and GuiltyWelder2 stay 0 here; only ReadXml or a direct assignment sets
        /// them.
        /// </summary>
        public NDTDetail(int defectNumber, string defectName, int beginSegment, int endSegment,  NDTPWHT nDTPWHTItem)
        {
            DefectNumber = defectNumber;
            DefectName = defectName;
            BeginSegment = beginSegment;
            EndSegment = endSegment;
            NDTPWHTItem = nDTPWHTItem;
        }
        public NDTDetail(XElement element)
        {
            ReadXml(element.CreateReader());
        }
        public NDTDetail()
        {
            // Only this constructor starts DefectNumber at int.MaxValue; the XElement constructor
            // leaves it at 0 unless the element supplies it.
            DefectNumber = int.MaxValue;
        }

        public void ReadXml(XmlReader reader)
        {
            int depth = reader.Depth;
            bool wrapped = reader.NodeType == XmlNodeType.Element && !reader.IsEmptyElement;
            reader.Read();
            // If the element is not named NDTDetail, every field keeps its prior value and nothing
            // throws.
            if (reader.Name == this.GetType().Name)
            { 
                DefectNumber= int.Parse(reader.GetAttribute("DefectNumber"));
                DefectName= reader.GetAttribute("DefectName");
                BeginSegment=int.Parse(reader.GetAttribute("BeginSegment"));
                EndSegment = int.Parse(reader.GetAttribute("EndSegment"));
                // Both welder attributes are required when reading; WriteXml always writes them,
                // so a written record reads back.
                GuiltyWelder1 = int.Parse(reader.GetAttribute("GuiltyWelder1"));
                GuiltyWelder2 = int.Parse(reader.GetAttribute("GuiltyWelder2"));
            }
            if (wrapped)
            {
                // Skips any remaining children, so that ReadEndElement consumes the wrapper's end
                // tag and leaves the reader past it.
                while (reader.Depth > depth)
                    reader.Skip();
                reader.ReadEndElement();
            }
        }

        public void WriteXml(XmlWriter writer)
        {
            writer.WriteStartElement(this.GetType().Name);
            writer.WriteAttributeString("DefectNumber",DefectNumber.ToString());
            writer.WriteAttributeString("DefectName",DefectName);
            writer.WriteAttributeString("BeginSegment", BeginSegment.ToString());
            writer.WriteAttributeString("EndSegment", EndSegment.ToString());
            writer.WriteAttributeString("GuiltyWelder1", GuiltyWelder1.ToString());
            writer.WriteAttributeString("GuiltyWelder2", GuiltyWelder2.ToString());
            writer.WriteEndElement();
            // Closing commits the element into the writer's target XElement.
            writer.Close();
        }

        public XmlSchema GetSchema()
        {
            return null;
        }
    }
}

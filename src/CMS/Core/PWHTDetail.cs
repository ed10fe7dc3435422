/*
 * Holds one PWHT record and derives two values from it. FinishTime comes from the start time, the
 * rates and the hold time. RelatedHardness is the parent's hardness entry whose HardnessNumber
 * equals RecorderNumber. XML handling matches the other detail classes: one element named after
 * the class and one attribute per stored value. The parent link is left for NDTResult to set.
 */
using System;
using System.Linq;
using System.Xml;
using System.Xml.Linq;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace CMS.Core
{
    public class PWHTDetail : IXmlSerializable
    {

        public int RecorderNumber { get; set; }
        public string ChartPaint { get; set; }
        public DateTime StartTime { get; set; }
        public double HeatingRate { get; set; }
        public double HoldTime { get; set; }
        public double CoolingRate { get; set; }
        /// <summary>
        /// Adds (HeatingRate + CoolingRate) * 300 + HoldTime minutes to StartTime. For example,
        /// HeatingRate 0.5, CoolingRate 0.5 and HoldTime 60 give 1 * 300 + 60 = 360 minutes, six
        /// hours after StartTime.
        /// </summary>
        public DateTime FinishTime => StartTime.AddMinutes(((HeatingRate + CoolingRate) * 300) + HoldTime);
        public NDTPWHT NDTPWHTItem { get; set; }
        /// <summary>
        /// Recomputed on every read. It returns the first matching entry, or null when none
        /// matches, and NDTPWHTItem must be set first because it is dereferenced.
        /// </summary>
        public HardnessDetail RelatedHardness => NDTPWHTItem.HardnessList.Where(m => m.HardnessNumber == RecorderNumber).FirstOrDefault();
        public PWHTDetail()
        {
            RecorderNumber = int.MaxValue;
        }
        /// <summary>
        /// holdTime comes before heatingRate and coolingRate here, unlike the property order, so
        /// positional calls must follow this order.
        /// </summary>
        public PWHTDetail(int recorderNumber, string chartPaint, DateTime startTime, double holdTime, double heatingRate, double coolingRate, NDTPWHT nDTPWHTItem)
        {
            RecorderNumber = recorderNumber;
            ChartPaint = chartPaint;
            StartTime = startTime;
            HeatingRate = heatingRate;
            HoldTime = holdTime;
            CoolingRate = coolingRate;
            NDTPWHTItem = nDTPWHTItem;
        }
        public PWHTDetail(XElement element)
        {
            // The using block disposes the reader once ReadXml returns.
            using (XmlReader reader = element.CreateReader())
            {
                ReadXml(reader);
            }
        }

        public void ReadXml(XmlReader reader)
        {
            int depth = reader.Depth;
            // False when the reader comes fresh from CreateReader, so the Read below lands on the
            // record's own element.
            bool wrapped = reader.NodeType == XmlNodeType.Element && !reader.IsEmptyElement;
            reader.Read();
            if (reader.Name == this.GetType().Name)
            {
                RecorderNumber = int.Parse(reader.GetAttribute("RecorderNumber"));
                ChartPaint = reader.GetAttribute("ChartPaint");
                // DateTime.Parse and double.Parse use the current culture, as the ToString calls
                // in WriteXml do. Stored text therefore reads back only under matching culture
                // settings.
                StartTime = DateTime.Parse(reader.GetAttribute("StartTime"));
                HeatingRate = double.Parse(reader.GetAttribute("HeatingRate"));
                HoldTime = double.Parse(reader.GetAttribute("HoldTime"));
                CoolingRate = double.Parse(reader.GetAttribute("CoolingRate"));
            }
            if (wrapped)
            {
                // Skips leftover children so that ReadEndElement closes the wrapper.
                while (reader.Depth > depth)
                    reader.Skip();
                reader.ReadEndElement();
            }
        }

        public void WriteXml(XmlWriter writer)
        {
            writer.WriteStartElement(this.GetType().Name);
            writer.WriteAttributeString("RecorderNumber", RecorderNumber.ToString());
            writer.WriteAttributeString("ChartPaint", ChartPaint);
            writer.WriteAttributeString("StartTime", StartTime.ToString());
            writer.WriteAttributeString("HeatingRate", HeatingRate.ToString());
            writer.WriteAttributeString("HoldTime", HoldTime.ToString());
            writer.WriteAttributeString("CoolingRate", CoolingRate.ToString());
            writer.WriteEndElement();
            // Closing commits the element into the XElement that created the writer.
            writer.Close();
        }

        public XmlSchema GetSchema()
        {
            return null;
        }
    }
}

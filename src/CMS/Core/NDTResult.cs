/*
 * Gathers the NDT, PWHT and hardness records of one parent in three observable lists, and reads
 * them from XML or writes them back. LoadComponnent takes an element whose children are "NDT",
 * "PWHT" and "Hardness" groups, builds one detail per grandchild and links each to ParentNDT.
 * GetXmlResult produces a "Root" element of the same shape, so its output can be loaded again.
 * ParentNDT must be assigned before loading.
 */
using System;
using System.Collections.ObjectModel;
using System.Linq;
using System.Xml.Linq;

namespace CMS.Core
{
    public class NDTResult
    {
        public ObservableCollection<NDTDetail> NDTList { get; private set; } = new ObservableCollection<NDTDetail>();
        public ObservableCollection<HardnessDetail> HardnessList { get; private set; } = new ObservableCollection<HardnessDetail>();

        public ObservableCollection<PWHTDetail> PWHTList { get; private set; } = new ObservableCollection<PWHTDetail>();

        /// <summary>
        /// Each loaded detail copies this value when it is read. Changing the field later does not
        /// update details already loaded.
        /// </summary>
        public NDTPWHT ParentNDT;

        public NDTResult()
        {

        }

        /// <summary>
        /// Appends without clearing, so loading the same element twice duplicates every record. A
        /// missing group is skipped. If a group name occurs more than once, only the first is read.
        /// </summary>
        public void LoadComponnent(XElement NDTResultElements)
        {
            // xmlComparer compares names only, so this is true for any direct child named "NDT",
            // whatever it contains.
            if (NDTResultElements.Elements().Contains(new XElement("NDT"), new xmlComparer()))
            {
                XElement NDTList = NDTResultElements.Element("NDT");
                // Every child is read as an NDTDetail whatever its name. A child not named
                // NDTDetail yields a record whose values stay unset.
                foreach (XElement item in NDTList.Elements())
                {
                    var NDTDetail = new NDTDetail(item);
                    NDTDetail.NDTPWHTItem = this.ParentNDT;
                    this.NDTList.Add(NDTDetail);
                }
            }

            if (NDTResultElements.Elements().Contains(new XElement("PWHT"), new xmlComparer()))
            {
                XElement PWHTList = NDTResultElements.Element("PWHT");
                foreach (XElement item in PWHTList.Elements())
                {
                    var PWHTDetail = new PWHTDetail(item);
                    PWHTDetail.NDTPWHTItem = this.ParentNDT;
                    this.PWHTList.Add(PWHTDetail);
                }
            }
            if (NDTResultElements.Elements().Contains(new XElement("Hardness"), new xmlComparer()))
            {
                XElement HardnessList = NDTResultElements.Element("Hardness");
                foreach (XElement item in HardnessList.Elements())
                {
                    var HardnessDetail = new HardnessDetail(item);
                    HardnessDetail.NDTPWHTItem = this.ParentNDT;
                    this.HardnessList.Add(HardnessDetail);
                }
            }
        }

        public XElement GetXmlResult()
        {
            // Empty lists add no group, so an empty result is a bare Root, which LoadComponnent
            // reads as nothing.
            XElement Root = new XElement("Root");
            if (NDTList.Count != 0)
            {
                XElement NDTList = new XElement("NDT");
                foreach (var item in this.NDTList)
                {
                    // Each item needs its own writer because WriteXml closes the one it gets. The
                    // element appears under the group once that close runs.
                    item.WriteXml(NDTList.CreateWriter());
                }
                Root.Add(NDTList);
            }
            if (PWHTList.Count != 0)
            {
                XElement PWHTList = new XElement("PWHT");
                foreach (var item in this.PWHTList)
                {
                    item.WriteXml(PWHTList.CreateWriter());
                }
                Root.Add(PWHTList);
            }
            if (HardnessList.Count != 0)
            {
                XElement HardnessList = new XElement("Hardness");
                foreach (var item in this.HardnessList)
                {
                    item.WriteXml(HardnessList.CreateWriter());
                }
                Root.Add(HardnessList);
            }
            return Root;
        }

    }
}

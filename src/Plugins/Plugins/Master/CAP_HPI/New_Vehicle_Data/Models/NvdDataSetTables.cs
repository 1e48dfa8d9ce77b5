/*
 * XmlSerializer shapes for three new vehicle data replies: each root class maps the
 * Returned_DataSet element, its Diffgram property selects the diffgram child by namespace, and the
 * diffgram class maps the payload under it. All three roots share one element name, so a reply
 * must be read with a serializer built for the matching root type.
 */
using System.Xml.Serialization;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Models
{
    // The DataSet replies of the new vehicle data service, as the callers read them: the nodes of
    // Returned_DataSet wrapped in a Returned_DataSet root, whose diffgram holds the data set.
    // Columns not named in the code keep their member names.

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class NvdOptionBundleTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public NvdOptionBundleDiffgram Diffgram { get; set; }
    }

    public class NvdOptionBundleDiffgram
    {
        /// <summary>
        /// Namespace = "" keeps the payload element unqualified instead of inheriting the diffgram
        /// namespace, so the plain NVDBundle element in the reply matches.
        /// </summary>
        [XmlElement(Namespace = "")]
        public NVDBundle NVDBundle { get; set; }
    }

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class NvdTechnicalDataTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public NvdTechnicalDataDiffgram Diffgram { get; set; }
    }

    public class NvdTechnicalDataDiffgram
    {
        /// <summary>
        /// A TechnicalData wrapper element holds repeated Tech elements; a reply without the
        /// wrapper leaves the array null.
        /// </summary>
        [XmlArray("TechnicalData", Namespace = ""), XmlArrayItem("Tech")]
        public TechnicalDataTech[] TechnicalData { get; set; }
    }

    [XmlType(AnonymousType = true)]
    public class TechnicalDataTech
    {
        public string Code { get; set; }
        public string Description { get; set; }
        public string Type { get; set; }
        public string Value { get; set; }
    }

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class NvdColourTrimLinksTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public NvdColourTrimLinksDiffgram Diffgram { get; set; }
    }

    public class NvdColourTrimLinksDiffgram
    {
        [XmlElement(Namespace = "")]
        public ColourTrimLinks ColourTrimLinks { get; set; }
    }

    [XmlType(AnonymousType = true)]
    public class ColourTrimLinks
    {
        /// <summary>
        /// No wrapper here: each Colours element sits directly under ColourTrimLinks and becomes
        /// one array entry.
        /// </summary>
        [XmlElement("Colours")]
        public ColourTrimLinksColours[] Colours { get; set; }
    }

    [XmlType(AnonymousType = true)]
    public class ColourTrimLinksColours
    {
        public string Code { get; set; }
        public string Description { get; set; }
    }
}

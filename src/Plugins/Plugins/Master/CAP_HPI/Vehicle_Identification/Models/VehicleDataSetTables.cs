/*
 * XmlSerializer shapes for four identification replies: manufacturers, models and derivatives read
 * NewDataSet as a list of Table rows, while the CAP code reply reads NewDataSet as one object with
 * a single Table row. The shared Returned_DataSet root name means each reply needs a serializer
 * built for its own root type.
 */
using System.Xml.Serialization;

namespace Plugins.Master.CAP_HPI.Vehicle_Identification.Models
{
    // The DataSet replies of the identification service, as the callers read them: the nodes of
    // Returned_DataSet wrapped in a Returned_DataSet root, whose diffgram holds the NewDataSet
    // rows. The schema element beside the diffgram is not read. Column names not seen in the code
    // follow the CDer_ names of VehicleDerivativesDataSetTable.

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class VehicleManufactutersTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public VehicleManufactutersDiffgram Diffgram { get; set; }
    }

    public class VehicleManufactutersDiffgram
    {
        /// <summary>
        /// Namespace = "" stops the NewDataSet element from taking the diffgram namespace; each
        /// Table child becomes one array entry, and an absent NewDataSet leaves the array null.
        /// </summary>
        [XmlArray("NewDataSet", Namespace = ""), XmlArrayItem("Table")]
        public VehicleManufactutersDataSetTable[] NewDataSet { get; set; }
    }

    [XmlType(AnonymousType = true)]
    public class VehicleManufactutersDataSetTable
    {
        /// <summary>
        /// The XmlElement name binds the CMan_ column to a shorter property name, so renaming the
        /// property does not change what is read.
        /// </summary>
        [XmlElement("CMan_Code")]
        public string Code { get; set; }

        [XmlElement("CMan_Name")]
        public string Name { get; set; }
    }

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class VehicleModelsTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public VehicleModelsDiffgram Diffgram { get; set; }
    }

    public class VehicleModelsDiffgram
    {
        [XmlArray("NewDataSet", Namespace = ""), XmlArrayItem("Table")]
        public VehicleModelsDataSetTable[] NewDataSet { get; set; }
    }

    [XmlType(AnonymousType = true)]
    public class VehicleModelsDataSetTable
    {
        [XmlElement("CMod_Code")]
        public string Code { get; set; }

        [XmlElement("CMod_Name")]
        public string Name { get; set; }

        /// <summary>
        /// Held as text, so no date parsing happens during deserialization and any format in the
        /// reply is accepted.
        /// </summary>
        [XmlElement("CMod_Introduced")]
        public string Introduced { get; set; }
    }

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class VehicleDerivativesTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public VehicleDerivativesDiffgram Diffgram { get; set; }
    }

    public class VehicleDerivativesDiffgram
    {
        [XmlArray("NewDataSet", Namespace = ""), XmlArrayItem("Table")]
        public VehicleDerivativesDataSetTable[] NewDataSet { get; set; }
    }

    [XmlRoot("Returned_DataSet", Namespace = "", IsNullable = false)]
    public class VehicleCapCodeTable
    {
        [XmlElement("diffgram", Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public VehicleCapCodeDiffgram Diffgram { get; set; }
    }

    public class VehicleCapCodeDiffgram
    {
        /// <summary>
        /// Unlike the list replies, NewDataSet is a single object here, so the reply is expected to
        /// carry one Table row.
        /// </summary>
        [XmlElement(Namespace = "")]
        public VehicleCapCodeDataSet NewDataSet { get; set; }
    }

    public class VehicleCapCodeDataSet
    {
        public VehicleCapCodeDataSetTable Table { get; set; }
    }

    public class VehicleCapCodeDataSetTable
    {
        /// <summary>
        /// Named after the column itself, so the property name must stay as it is for the element
        /// to bind.
        /// </summary>
        public string CDer_CAPcode { get; set; }
    }
}

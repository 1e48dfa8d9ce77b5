/*
 * XML serialization shape for one row of a derivatives table inside a DataSet returned in diffgram
 * form. Each element is named by XmlElementAttribute, and the two attributes in the diffgram and
 * msdata namespaces carry the row's identity and position within the DataSet.
 */
using System.Xml.Serialization;

namespace Plugins.Master.CAP_HPI.Vehicle_Identification.Models
{
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true)]
    public class VehicleDerivativesDataSetTable
    {

        /// <summary>
        /// Read as an unsigned integer, so a negative or non-numeric CDer_ID value makes
        /// deserialization fail.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("CDer_ID")]
        public uint DerivativeId { get; set; }

        [System.Xml.Serialization.XmlElementAttribute("CDer_Name")]
        public string Name { get; set; }

        [System.Xml.Serialization.XmlElementAttribute("CDer_Introduced")]
        public System.DateTime CDer_Introduced { get; set; }

        [System.Xml.Serialization.XmlElementAttribute("CDer_Discontinued")]
        public System.DateTime CDer_Discontinued { get; set; }

        /// <summary>
        /// XmlSerializer pairs this with CDer_Discontinued by name. It is set true when that
        /// element is read, and when false the element is not written. A row without the element
        /// keeps CDer_Discontinued at default(DateTime).
        /// </summary>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CDer_DiscontinuedSpecified { get; set; }

        [System.Xml.Serialization.XmlElementAttribute("LastSpecDate")]
        public System.DateTime LastSpecDate { get; set; }

        [System.Xml.Serialization.XmlElementAttribute("ModelYearRef")]
        public decimal ModelYearRef { get; set; }

        /// <summary>
        /// The diffgr:id attribute that names this row within the diffgram.
        /// </summary>
        [System.Xml.Serialization.XmlAttributeAttribute("id", Form = System.Xml.Schema.XmlSchemaForm.Qualified, Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public string Id { get; set; }

        /// <summary>
        /// The row's place in the DataSet, counted from 0.
        /// </summary>
        [System.Xml.Serialization.XmlAttributeAttribute("rowOrder", Form = System.Xml.Schema.XmlSchemaForm.Qualified, Namespace = "urn:schemas-microsoft-com:xml-msdata")]
        public int RowOrder { get; set; }
    }
}

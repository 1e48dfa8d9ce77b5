/*
 * XmlSerializer shapes for a CAP new-vehicle-data bundle whose root element NVDBundle has no
 * namespace. The repeated Options, Relationships and Packs elements sit directly under the root.
 * Descriptions renames CAP's column-style element names to readable properties. Its id and
 * rowOrder attributes belong to the diffgram and msdata namespaces used in DataSet XML.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Models
{
    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    [XmlRoot(Namespace = "", IsNullable = false)]
    public class NVDBundle
    {
        public NVDBundleDescriptions Descriptions { get; set; }


        /// <summary>
        /// With XmlElement on an array, each Options element becomes one item and there is no
        /// wrapping element.
        /// </summary>
        [XmlElement("Options")]
        public NVDBundleOptions[] Options { get; set; }


        [XmlElement("Relationships")]
        public NVDBundleRelationships[] Relationships { get; set; }


        [XmlElement("Packs")]
        public NVDBundlePacks[] Packs { get; set; }
        public NVDBundleValidDateRange ValidDateRange { get; set; }
    }

    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    public class NVDBundleDescriptions
    {
        /// <summary>
        /// No attribute, so the element name is the property name itself.
        /// </summary>
        public DateTime PR_EffectiveFrom { get; set; }


        [XmlElement("CVehicle_ManText")]
        public string Manufacturer { get; set; }


        [XmlElement("CVehicle_ShortModText")]
        public string ShortModel { get; set; }


        [XmlElement("CVehicle_ModText")]
        public string Model { get; set; }


        [XmlElement("CVehicle_DerText")]
        public string Derivatives { get; set; }
        public string CVehicle_ManTextCode { get; set; }


        /// <summary>
        /// The short-model ID and the model text code are read as int, so non-numeric or empty
        /// element text makes deserialisation throw.
        /// </summary>
        [XmlElement("CVehicle_ShortModID")]
        public int ModelId { get; set; }


        [XmlElement("CVehicle_ModTextCode")]
        public int ModelCode { get; set; }


        [XmlElement("CVehicle_ModIntroduced")]
        public int YearModelIntroduced { get; set; }
        /// <summary>
        /// Unlike YearModelIntroduced, the discontinued value stays a string, so an empty element
        /// is accepted.
        /// </summary>
        public string CVehicle_ModDiscontinued { get; set; }


        [XmlElement("CVehicle_DerIntroduced")]
        public DateTime DateDerivativeIntroduced { get; set; }


        [XmlElement("Pr_Basic")]
        public decimal Pr_Basic { get; set; }


        [XmlElement("Pr_VAT")]
        public decimal Pr_VAT { get; set; }
        /// <summary>
        /// No XmlElement attribute, so the element is read only when it is named AdditionalCosts.
        /// </summary>
        public decimal AdditionalCosts { get; set; }

        /// <summary>
        /// The attribute is read as diffgr:id, qualified by the diffgram namespace, and is not a
        /// plain id attribute.
        /// </summary>
        [XmlAttribute(Form = System.Xml.Schema.XmlSchemaForm.Qualified, Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1")]
        public string id { get; set; }
        

        /// <summary>
        /// The attribute is read as msdata:rowOrder, and the value is kept as text.
        /// </summary>
        [XmlAttribute(Form = System.Xml.Schema.XmlSchemaForm.Qualified, Namespace = "urn:schemas-microsoft-com:xml-msdata")]
        public string rowOrder { get; set; }
    }
}

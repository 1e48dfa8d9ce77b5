/*
 * Plain row classes filled by XmlSerializer when a bundle reply is read; each property binds to a
 * child element of the same name, and an element missing from a row leaves the default (0, false
 * or null).
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Models
{
    // The row types of the options bundle that NVDBundle names, with the members its callers read.

    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    public class NVDBundleOptions
    {
        public int Code { get; set; }
        public string Type { get; set; }
        public string Description { get; set; }
        /// <summary>
        /// Read as an xs:boolean, so the element must hold true, false, 1 or 0; any other text
        /// makes deserialization throw.
        /// </summary>
        public bool IsDefault { get; set; }
        public decimal NetPrice { get; set; }
        public decimal VatPrice { get; set; }
    }

    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    public class NVDBundleRelationships
    {
        public int RI_RuleCode { get; set; }
        public int RI_OptionCode { get; set; }
        /// <summary>
        /// Kept as a string, unlike IsDefault, so whatever text is sent is stored without parsing.
        /// </summary>
        public string RI_IsPrimary { get; set; }
        public string RR_RuleType { get; set; }
        public string Do_Description { get; set; }
    }

    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    public class NVDBundlePacks
    {
        public int PP_PackCode { get; set; }
        public string Do_Description { get; set; }
    }

    [Serializable()]
    [DesignerCategory("code")]
    [XmlType(AnonymousType = true)]
    public class NVDBundleValidDateRange
    {
    }
}

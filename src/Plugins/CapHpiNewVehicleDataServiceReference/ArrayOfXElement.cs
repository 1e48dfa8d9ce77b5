// Restored part of the generated client: the holder svcutil makes for a DataSet result. It keeps
// the elements of Returned_DataSet (the schema and the diffgram) as they came. It carries no
// XmlSchemaProvider(IsAny) mark: with it, Mono's XmlSerializer hands ReadXml the first child
// instead of Returned_DataSet, and the elements are lost.
namespace CapHpiNewVehicleDataServiceReference {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    public partial class ArrayOfXElement : object, System.Xml.Serialization.IXmlSerializable {
        
        private System.Collections.Generic.List<System.Xml.Linq.XElement> nodesList = new System.Collections.Generic.List<System.Xml.Linq.XElement>();
        
        public virtual System.Collections.Generic.List<System.Xml.Linq.XElement> Nodes {
            get {
                return this.nodesList;
            }
        }
        
        public virtual System.Xml.Schema.XmlSchema GetSchema() {
            return null;
        }
        
        public virtual void WriteXml(System.Xml.XmlWriter writer) {
            foreach (System.Xml.Linq.XElement node in this.nodesList) {
                node.WriteTo(writer);
            }
        }
        
        public virtual void ReadXml(System.Xml.XmlReader reader) {
            if (reader.IsEmptyElement) {
                reader.Read();
                return;
            }
            reader.ReadStartElement();
            while (reader.NodeType != System.Xml.XmlNodeType.EndElement && !reader.EOF) {
                if (reader.NodeType == System.Xml.XmlNodeType.Element) {
                    this.nodesList.Add((System.Xml.Linq.XElement)System.Xml.Linq.XNode.ReadFrom(reader));
                }
                else {
                    reader.Read();
                }
            }
            reader.ReadEndElement();
        }
    }
}

namespace CapHpiNewVehicleDataServiceReference {
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/nvd")]
    public class CAPDataSetResult {
        
        private bool successField;
        
        private string failMessageField;
        
        private ArrayOfXElement returned_DataSetField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string FailMessage {
            get {
                return this.failMessageField;
            }
            set {
                this.failMessageField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public ArrayOfXElement Returned_DataSet {
            get {
                return this.returned_DataSetField;
            }
            set {
                this.returned_DataSetField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    public class CapNvdSoapClient : System.ServiceModel.ClientBase<CapNvdSoap>, CapNvdSoap {
        
        public CapNvdSoapClient(EndpointConfiguration endpointConfiguration) : 
                base(CapNvdSoapClient.GetBindingForEndpoint(endpointConfiguration), CapNvdSoapClient.GetEndpointAddress(endpointConfiguration)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapNvdSoapClient(EndpointConfiguration endpointConfiguration, string remoteAddress) : 
                base(CapNvdSoapClient.GetBindingForEndpoint(endpointConfiguration), new System.ServiceModel.EndpointAddress(remoteAddress)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapNvdSoapClient(EndpointConfiguration endpointConfiguration, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(CapNvdSoapClient.GetBindingForEndpoint(endpointConfiguration), remoteAddress) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapNvdSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public System.Threading.Tasks.Task<string> GetHostAddressAsync() {
            return this.Channel.GetHostAddressAsync();
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetBulkTechnicalDataAsync(int subscriberId, string password, string database, string capidList, string specDateList, string techDataList, bool returnVehicleDescription, bool returnCaPcodeTechnicalItems, bool returnCostNew) {
            return this.Channel.GetBulkTechnicalDataAsync(subscriberId, password, database, capidList, specDateList, techDataList, returnVehicleDescription, returnCaPcodeTechnicalItems, returnCostNew);
        }
        
        public CAPDataSetResult GetP11DData(int subscriberId, string password, string database, int capid, int year1, int year2, int year3) {
            return base.Channel.GetP11DData(subscriberId, password, database, capid, year1, year2, year3);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetP11DDataAsync(int subscriberId, string password, string database, int capid, int year1, int year2, int year3) {
            return System.Threading.Tasks.Task.Run(() => this.GetP11DData(subscriberId, password, database, capid, year1, year2, year3));
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetNvdChangeDatesAsync(int subscriberId, string password, string database, int capid) {
            return this.Channel.GetNvdChangeDatesAsync(subscriberId, password, database, capid);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetGenericOptionsAsync(int subscriberId, string password, string database) {
            return this.Channel.GetGenericOptionsAsync(subscriberId, password, database);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetColourHoodLinksAsync(int subscriberId, string password, string database, int capid, System.DateTime chDate, bool justCurrent) {
            return this.Channel.GetColourHoodLinksAsync(subscriberId, password, database, capid, chDate, justCurrent);
        }
        
        public CAPDataSetResult GetColourTrimLinks(int subscriberId, string password, string database, int capid, System.DateTime ctDate, bool justCurrent) {
            return base.Channel.GetColourTrimLinks(subscriberId, password, database, capid, ctDate, justCurrent);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetColourTrimLinksAsync(int subscriberId, string password, string database, int capid, System.DateTime ctDate, bool justCurrent) {
            return System.Threading.Tasks.Task.Run(() => this.GetColourTrimLinks(subscriberId, password, database, capid, ctDate, justCurrent));
        }
        
        public CAPDataSetResult GetTechnicalData(int subscriberId, string password, string database, int capid, System.DateTime techDate, bool justCurrent) {
            return base.Channel.GetTechnicalData(subscriberId, password, database, capid, techDate, justCurrent);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetTechnicalDataAsync(int subscriberId, string password, string database, int capid, System.DateTime techDate, bool justCurrent) {
            return System.Threading.Tasks.Task.Run(() => this.GetTechnicalData(subscriberId, password, database, capid, techDate, justCurrent));
        }
        
        public CAPDataSetResult GetStandardEquipment(int subscriberId, string password, string database, int capid, System.DateTime seDate, bool justCurrent) {
            return base.Channel.GetStandardEquipment(subscriberId, password, database, capid, seDate, justCurrent);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetStandardEquipmentAsync(int subscriberId, string password, string database, int capid, System.DateTime seDate, bool justCurrent) {
            return System.Threading.Tasks.Task.Run(() => this.GetStandardEquipment(subscriberId, password, database, capid, seDate, justCurrent));
        }
        
        public System.Threading.Tasks.Task<System.Xml.XmlNode> GetGenericOptionLinksAsync(int subscriberId, string password, string database) {
            return this.Channel.GetGenericOptionLinksAsync(subscriberId, password, database);
        }
        
        public CAPDataSetResult GetCapOptionsBundle(int subscriberId, string password, string database, int capid, System.DateTime optionDate, bool justCurrent, bool descriptionRs, bool optionsRs, bool relationshipsRs, bool packRs, bool technicalRs) {
            return base.Channel.GetCapOptionsBundle(subscriberId, password, database, capid, optionDate, justCurrent, descriptionRs, optionsRs, relationshipsRs, packRs, technicalRs);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapOptionsBundleAsync(int subscriberId, string password, string database, int capid, System.DateTime optionDate, bool justCurrent, bool descriptionRs, bool optionsRs, bool relationshipsRs, bool packRs, bool technicalRs) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapOptionsBundle(subscriberId, password, database, capid, optionDate, justCurrent, descriptionRs, optionsRs, relationshipsRs, packRs, technicalRs));
        }
        
        public virtual System.Threading.Tasks.Task OpenAsync() {
            System.ServiceModel.ICommunicationObject communicationObject = this;
            return System.Threading.Tasks.Task.Factory.FromAsync(communicationObject.BeginOpen(null, null), new System.Action<System.IAsyncResult>(communicationObject.EndOpen));
        }
        
        public virtual System.Threading.Tasks.Task CloseAsync() {
            System.ServiceModel.ICommunicationObject communicationObject = this;
            return System.Threading.Tasks.Task.Factory.FromAsync(communicationObject.BeginClose(null, null), new System.Action<System.IAsyncResult>(communicationObject.EndClose));
        }
        
        private static System.ServiceModel.Channels.Binding GetBindingForEndpoint(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.CapNvdSoap)) {
                System.ServiceModel.BasicHttpBinding httpsBinding = new System.ServiceModel.BasicHttpBinding(Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiNewVehicleDataAddress) ? System.ServiceModel.BasicHttpSecurityMode.Transport : System.ServiceModel.BasicHttpSecurityMode.None);
                httpsBinding.MaxBufferSize = int.MaxValue;
                httpsBinding.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                httpsBinding.MaxReceivedMessageSize = int.MaxValue;
                httpsBinding.AllowCookies = true;
                return httpsBinding;
            }
            if ((endpointConfiguration == EndpointConfiguration.CapNvdSoap12)) {
                System.ServiceModel.Channels.CustomBinding customBinding = new System.ServiceModel.Channels.CustomBinding();
                System.ServiceModel.Channels.TextMessageEncodingBindingElement encodingElement = new System.ServiceModel.Channels.TextMessageEncodingBindingElement();
                encodingElement.MessageVersion = System.ServiceModel.Channels.MessageVersion.CreateVersion(System.ServiceModel.EnvelopeVersion.Soap12, System.ServiceModel.Channels.AddressingVersion.None);
                customBinding.Elements.Add(encodingElement);
                System.ServiceModel.Channels.HttpTransportBindingElement transportElement = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiNewVehicleDataAddress) ? new System.ServiceModel.Channels.HttpsTransportBindingElement() : new System.ServiceModel.Channels.HttpTransportBindingElement();
                transportElement.AllowCookies = true;
                transportElement.MaxBufferSize = int.MaxValue;
                transportElement.MaxReceivedMessageSize = int.MaxValue;
                customBinding.Elements.Add(transportElement);
                return customBinding;
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        private static System.ServiceModel.EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.CapNvdSoap)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiNewVehicleDataAddress);
            }
            if ((endpointConfiguration == EndpointConfiguration.CapNvdSoap12)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiNewVehicleDataAddress);
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        public enum EndpointConfiguration {
            
            CapNvdSoap = 0,
            
            CapNvdSoap12 = 1,
        }
    }
}

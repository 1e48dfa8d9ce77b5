namespace CapHpiIdentificationServiceReference {
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vehicles")]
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
    public class CapVehiclesSoapClient : System.ServiceModel.ClientBase<CapVehiclesSoap>, CapVehiclesSoap {
        
        public CapVehiclesSoapClient(EndpointConfiguration endpointConfiguration) : 
                base(CapVehiclesSoapClient.GetBindingForEndpoint(endpointConfiguration), CapVehiclesSoapClient.GetEndpointAddress(endpointConfiguration)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapVehiclesSoapClient(EndpointConfiguration endpointConfiguration, string remoteAddress) : 
                base(CapVehiclesSoapClient.GetBindingForEndpoint(endpointConfiguration), new System.ServiceModel.EndpointAddress(remoteAddress)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapVehiclesSoapClient(EndpointConfiguration endpointConfiguration, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(CapVehiclesSoapClient.GetBindingForEndpoint(endpointConfiguration), remoteAddress) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CapVehiclesSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public System.Threading.Tasks.Task<string> GetHostAddressAsync() {
            return this.Channel.GetHostAddressAsync();
        }
        
        public CAPDataSetResult GetCapMan(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter) {
            return base.Channel.GetCapMan(subscriberId, password, database, justCurrentManufacturers, bodyStyleFilter);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapManAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapMan(subscriberId, password, database, justCurrentManufacturers, bodyStyleFilter));
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapMan_IncludeOnRunoutAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter) {
            return this.Channel.GetCapMan_IncludeOnRunoutAsync(subscriberId, password, database, justCurrentManufacturers, bodyStyleFilter);
        }
        
        public CAPDataSetResult GetCapRange(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter) {
            return base.Channel.GetCapRange(subscriberId, password, database, manCode, justCurrentRanges, bodyStyleFilter);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapRangeAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapRange(subscriberId, password, database, manCode, justCurrentRanges, bodyStyleFilter));
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapRange_IncludeOnRunoutAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter) {
            return this.Channel.GetCapRange_IncludeOnRunoutAsync(subscriberId, password, database, manCode, justCurrentRanges, bodyStyleFilter);
        }
        
        public CAPDataSetResult GetCapMod(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter) {
            return base.Channel.GetCapMod(subscriberId, password, database, manRanCode, manRanCodeIsMan, justCurrentModels, bodyStyleFilter);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapModAsync(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapMod(subscriberId, password, database, manRanCode, manRanCodeIsMan, justCurrentModels, bodyStyleFilter));
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapMod_IncludeOnRunoutAsync(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter) {
            return this.Channel.GetCapMod_IncludeOnRunoutAsync(subscriberId, password, database, manRanCode, manRanCodeIsMan, justCurrentModels, bodyStyleFilter);
        }
        
        public CAPDataSetResult GetCapDer(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives) {
            return base.Channel.GetCapDer(subscriberId, password, database, modCode, justCurrentDerivatives);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapDerAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapDer(subscriberId, password, database, modCode, justCurrentDerivatives));
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapDer_IncludeOnRunoutAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives) {
            return this.Channel.GetCapDer_IncludeOnRunoutAsync(subscriberId, password, database, modCode, justCurrentDerivatives);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapDerFromRangeAsync(int subscriberId, string password, string database, int ranCode, bool justCurrentDerivatives) {
            return this.Channel.GetCapDerFromRangeAsync(subscriberId, password, database, ranCode, justCurrentDerivatives);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapDerFromRange_IncludeOnRunoutAsync(int subscriberId, string password, string database, int ranCode, bool justCurrentDerivatives) {
            return this.Channel.GetCapDerFromRange_IncludeOnRunoutAsync(subscriberId, password, database, ranCode, justCurrentDerivatives);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapModelYearsAsync(int subscriberId, string password, string database, int capid) {
            return this.Channel.GetCapModelYearsAsync(subscriberId, password, database, capid);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapDescriptionFromIdAsync(int subscriberId, string password, string database, int capid) {
            return this.Channel.GetCapDescriptionFromIdAsync(subscriberId, password, database, capid);
        }
        
        public CAPDataSetResult GetCapcodeFromCapid(int subscriberId, string password, string database, int capid) {
            return base.Channel.GetCapcodeFromCapid(subscriberId, password, database, capid);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapcodeFromCapidAsync(int subscriberId, string password, string database, int capid) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapcodeFromCapid(subscriberId, password, database, capid));
        }
        
        public CAPDataSetResult GetCapidFromCapcode(int subscriberId, string password, string database, string caPcode) {
            return base.Channel.GetCapidFromCapcode(subscriberId, password, database, caPcode);
        }
        
        public System.Threading.Tasks.Task<CAPDataSetResult> GetCapidFromCapcodeAsync(int subscriberId, string password, string database, string caPcode) {
            return System.Threading.Tasks.Task.Run(() => this.GetCapidFromCapcode(subscriberId, password, database, caPcode));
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
            if ((endpointConfiguration == EndpointConfiguration.CapVehiclesSoap)) {
                System.ServiceModel.BasicHttpBinding httpsBinding = new System.ServiceModel.BasicHttpBinding(Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiIdentificationAddress) ? System.ServiceModel.BasicHttpSecurityMode.Transport : System.ServiceModel.BasicHttpSecurityMode.None);
                httpsBinding.MaxBufferSize = int.MaxValue;
                httpsBinding.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                httpsBinding.MaxReceivedMessageSize = int.MaxValue;
                httpsBinding.AllowCookies = true;
                return httpsBinding;
            }
            if ((endpointConfiguration == EndpointConfiguration.CapVehiclesSoap12)) {
                System.ServiceModel.Channels.CustomBinding customBinding = new System.ServiceModel.Channels.CustomBinding();
                System.ServiceModel.Channels.TextMessageEncodingBindingElement encodingElement = new System.ServiceModel.Channels.TextMessageEncodingBindingElement();
                encodingElement.MessageVersion = System.ServiceModel.Channels.MessageVersion.CreateVersion(System.ServiceModel.EnvelopeVersion.Soap12, System.ServiceModel.Channels.AddressingVersion.None);
                customBinding.Elements.Add(encodingElement);
                System.ServiceModel.Channels.HttpTransportBindingElement transportElement = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiIdentificationAddress) ? new System.ServiceModel.Channels.HttpsTransportBindingElement() : new System.ServiceModel.Channels.HttpTransportBindingElement();
                transportElement.AllowCookies = true;
                transportElement.MaxBufferSize = int.MaxValue;
                transportElement.MaxReceivedMessageSize = int.MaxValue;
                customBinding.Elements.Add(transportElement);
                return customBinding;
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        private static System.ServiceModel.EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.CapVehiclesSoap)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiIdentificationAddress);
            }
            if ((endpointConfiguration == EndpointConfiguration.CapVehiclesSoap12)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiIdentificationAddress);
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        public enum EndpointConfiguration {
            
            CapVehiclesSoap = 0,
            
            CapVehiclesSoap12 = 1,
        }
    }
}

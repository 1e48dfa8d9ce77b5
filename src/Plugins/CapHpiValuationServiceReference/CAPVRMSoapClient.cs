using Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService;

namespace CapHpiValuationServiceReference {
    
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    public class CAPVRMSoapClient : System.ServiceModel.ClientBase<CAPVRMSoap>, CAPVRMSoap {
        
        public CAPVRMSoapClient(EndpointConfiguration endpointConfiguration) : 
                base(CAPVRMSoapClient.GetBindingForEndpoint(endpointConfiguration), CAPVRMSoapClient.GetEndpointAddress(endpointConfiguration)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CAPVRMSoapClient(EndpointConfiguration endpointConfiguration, string remoteAddress) : 
                base(CAPVRMSoapClient.GetBindingForEndpoint(endpointConfiguration), new System.ServiceModel.EndpointAddress(remoteAddress)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CAPVRMSoapClient(EndpointConfiguration endpointConfiguration, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(CAPVRMSoapClient.GetBindingForEndpoint(endpointConfiguration), remoteAddress) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public CAPVRMSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public VRMValuationResult VRMValuation(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.VRMValuation(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired);
        }
        
        public System.Threading.Tasks.Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return System.Threading.Tasks.Task.Run(() => this.VRMValuation(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired));
        }
        
        public System.Threading.Tasks.Task<VRMInternetPricesValuationResult> VRMInternetPricesValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return this.Channel.VRMInternetPricesValuationAsync(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired);
        }
        
        public CAPIDValuationResult CAPIDValuation(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.CAPIDValuation(SubscriberID, Password, Database, CAPID, RegisteredDate, Mileage, StandardEquipmentRequired);
        }
        
        public System.Threading.Tasks.Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired) {
            return System.Threading.Tasks.Task.Run(() => this.CAPIDValuation(SubscriberID, Password, Database, CAPID, RegisteredDate, Mileage, StandardEquipmentRequired));
        }
        
        public System.Threading.Tasks.Task<AuditResult> View_VRMValuation_AuditAsync(int SubscriberID, string Password, System.DateTime DateFrom, System.DateTime DateTo) {
            return this.Channel.View_VRMValuation_AuditAsync(SubscriberID, Password, DateFrom, DateTo);
        }
        
        public System.Threading.Tasks.Task<AuditResult> View_CAPIDValuation_AuditAsync(int SubscriberID, string Password, System.DateTime DateFrom, System.DateTime DateTo) {
            return this.Channel.View_CAPIDValuation_AuditAsync(SubscriberID, Password, DateFrom, DateTo);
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
            if ((endpointConfiguration == EndpointConfiguration.CAPVRMSoap)) {
                System.ServiceModel.BasicHttpBinding basicBinding = new System.ServiceModel.BasicHttpBinding();
                basicBinding.MaxBufferSize = int.MaxValue;
                basicBinding.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                basicBinding.MaxReceivedMessageSize = int.MaxValue;
                basicBinding.AllowCookies = true;
                basicBinding.Security.Mode = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiValuationAddress) ? System.ServiceModel.BasicHttpSecurityMode.Transport : System.ServiceModel.BasicHttpSecurityMode.None;
                return basicBinding;
            }
            if ((endpointConfiguration == EndpointConfiguration.CAPVRMSoap12)) {
                System.ServiceModel.Channels.CustomBinding customBinding = new System.ServiceModel.Channels.CustomBinding();
                System.ServiceModel.Channels.TextMessageEncodingBindingElement encodingElement = new System.ServiceModel.Channels.TextMessageEncodingBindingElement();
                encodingElement.MessageVersion = System.ServiceModel.Channels.MessageVersion.CreateVersion(System.ServiceModel.EnvelopeVersion.Soap12, System.ServiceModel.Channels.AddressingVersion.None);
                customBinding.Elements.Add(encodingElement);
                System.ServiceModel.Channels.HttpTransportBindingElement transportElement = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.CapHpiValuationAddress) ? new System.ServiceModel.Channels.HttpsTransportBindingElement() : new System.ServiceModel.Channels.HttpTransportBindingElement();
                transportElement.AllowCookies = true;
                transportElement.MaxBufferSize = int.MaxValue;
                transportElement.MaxReceivedMessageSize = int.MaxValue;
                customBinding.Elements.Add(transportElement);
                return customBinding;
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        private static System.ServiceModel.EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.CAPVRMSoap)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiValuationAddress);
            }
            if ((endpointConfiguration == EndpointConfiguration.CAPVRMSoap12)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.CapHpiValuationAddress);
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        public enum EndpointConfiguration {
            
            CAPVRMSoap = 0,
            
            CAPVRMSoap12 = 1,
        }
    }
}

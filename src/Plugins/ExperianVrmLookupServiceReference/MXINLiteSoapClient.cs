namespace ExperianVrmLookupServiceReference {
    using System;
    
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    public class MXINLiteSoapClient : System.ServiceModel.ClientBase<MXINLiteSoap>, MXINLiteSoap {
        
        public MXINLiteSoapClient(EndpointConfiguration endpointConfiguration) : 
                base(MXINLiteSoapClient.GetBindingForEndpoint(endpointConfiguration), MXINLiteSoapClient.GetEndpointAddress(endpointConfiguration)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public MXINLiteSoapClient(EndpointConfiguration endpointConfiguration, string remoteAddress) : 
                base(MXINLiteSoapClient.GetBindingForEndpoint(endpointConfiguration), new System.ServiceModel.EndpointAddress(remoteAddress)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public MXINLiteSoapClient(EndpointConfiguration endpointConfiguration, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(MXINLiteSoapClient.GetBindingForEndpoint(endpointConfiguration), remoteAddress) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public MXINLiteSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        ExperianVrmLookupServiceReference.GetVehicleDataResponse ExperianVrmLookupServiceReference.MXINLiteSoap.GetVehicleData(ExperianVrmLookupServiceReference.GetVehicleDataRequest request) {
            return base.Channel.GetVehicleData(request);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.GetVehicleDataResponse> ExperianVrmLookupServiceReference.MXINLiteSoap.GetVehicleDataAsync(ExperianVrmLookupServiceReference.GetVehicleDataRequest request) {
            return System.Threading.Tasks.Task.Run(() => ((MXINLiteSoap)(this)).GetVehicleData(request));
        }
        
        public System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.GetVehicleDataResponse> GetVehicleDataAsync(VehicleDataInput VehicleRegInput) {
            GetVehicleDataRequest inValue = new GetVehicleDataRequest();
            inValue.Body = new GetVehicleDataRequestBody();
            inValue.Body.VehicleRegInput = VehicleRegInput;
            return ((MXINLiteSoap)(this)).GetVehicleDataAsync(inValue);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        ExperianVrmLookupServiceReference.GetClientParametersResponse ExperianVrmLookupServiceReference.MXINLiteSoap.GetClientParameters(ExperianVrmLookupServiceReference.GetClientParametersRequest request) {
            return base.Channel.GetClientParameters(request);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.GetClientParametersResponse> ExperianVrmLookupServiceReference.MXINLiteSoap.GetClientParametersAsync(ExperianVrmLookupServiceReference.GetClientParametersRequest request) {
            return System.Threading.Tasks.Task.Run(() => ((MXINLiteSoap)(this)).GetClientParameters(request));
        }
        
        public System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.GetClientParametersResponse> GetClientParametersAsync(MXINAuthentication inputBlock) {
            GetClientParametersRequest inValue = new GetClientParametersRequest();
            inValue.Body = new GetClientParametersRequestBody();
            inValue.Body.inputBlock = inputBlock;
            return ((MXINLiteSoap)(this)).GetClientParametersAsync(inValue);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        ExperianVrmLookupServiceReference.ApprovedProgramCheckResponse ExperianVrmLookupServiceReference.MXINLiteSoap.ApprovedProgramCheck(ExperianVrmLookupServiceReference.ApprovedProgramCheckRequest request) {
            return base.Channel.ApprovedProgramCheck(request);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.ApprovedProgramCheckResponse> ExperianVrmLookupServiceReference.MXINLiteSoap.ApprovedProgramCheckAsync(ExperianVrmLookupServiceReference.ApprovedProgramCheckRequest request) {
            return System.Threading.Tasks.Task.Run(() => ((MXINLiteSoap)(this)).ApprovedProgramCheck(request));
        }
        
        public System.Threading.Tasks.Task<ExperianVrmLookupServiceReference.ApprovedProgramCheckResponse> ApprovedProgramCheckAsync(ApprovedProgramCheckInput inputBlock) {
            ApprovedProgramCheckRequest inValue = new ApprovedProgramCheckRequest();
            inValue.Body = new ApprovedProgramCheckRequestBody();
            inValue.Body.inputBlock = inputBlock;
            return ((MXINLiteSoap)(this)).ApprovedProgramCheckAsync(inValue);
        }
        
        public virtual System.Threading.Tasks.Task OpenAsync() {
            return System.Threading.Tasks.Task.Factory.FromAsync(((System.ServiceModel.ICommunicationObject)(this)).BeginOpen(null, null), new System.Action<System.IAsyncResult>(((System.ServiceModel.ICommunicationObject)(this)).EndOpen));
        }
        
        public virtual System.Threading.Tasks.Task CloseAsync() {
            return System.Threading.Tasks.Task.Factory.FromAsync(((System.ServiceModel.ICommunicationObject)(this)).BeginClose(null, null), new System.Action<System.IAsyncResult>(((System.ServiceModel.ICommunicationObject)(this)).EndClose));
        }
        
        private static System.ServiceModel.Channels.Binding GetBindingForEndpoint(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.MXINLiteSoap)) {
                System.ServiceModel.BasicHttpBinding result = new System.ServiceModel.BasicHttpBinding();
                result.MaxBufferSize = int.MaxValue;
                result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                result.MaxReceivedMessageSize = 2147483647;
                result.AllowCookies = true;
                result.Security.Mode = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.ExperianVrmLookupAddress) ? System.ServiceModel.BasicHttpSecurityMode.Transport : System.ServiceModel.BasicHttpSecurityMode.None;
                return result;
            }
            if ((endpointConfiguration == EndpointConfiguration.MXINLiteSoap12)) {
                System.ServiceModel.Channels.CustomBinding result = new System.ServiceModel.Channels.CustomBinding();
                System.ServiceModel.Channels.TextMessageEncodingBindingElement textBindingElement = new System.ServiceModel.Channels.TextMessageEncodingBindingElement();
                textBindingElement.MessageVersion = System.ServiceModel.Channels.MessageVersion.CreateVersion(System.ServiceModel.EnvelopeVersion.Soap12, System.ServiceModel.Channels.AddressingVersion.None);
                result.Elements.Add(textBindingElement);
                System.ServiceModel.Channels.HttpTransportBindingElement httpsBindingElement = Plugins.Master.Common.PluginSettings.IsHttps(Plugins.Master.Common.PluginSettings.ExperianVrmLookupAddress) ? new System.ServiceModel.Channels.HttpsTransportBindingElement() : new System.ServiceModel.Channels.HttpTransportBindingElement();
                httpsBindingElement.AllowCookies = true;
                httpsBindingElement.MaxBufferSize = int.MaxValue;
                httpsBindingElement.MaxReceivedMessageSize = 2147483647;
                result.Elements.Add(httpsBindingElement);
                return result;
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        private static System.ServiceModel.EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.MXINLiteSoap)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.ExperianVrmLookupAddress);
            }
            if ((endpointConfiguration == EndpointConfiguration.MXINLiteSoap12)) {
                return new System.ServiceModel.EndpointAddress(Plugins.Master.Common.PluginSettings.ExperianVrmLookupAddress);
            }
            throw new System.InvalidOperationException(string.Format("Could not find endpoint with name \'{0}\'.", endpointConfiguration));
        }
        
        public enum EndpointConfiguration {
            
            MXINLiteSoap,
            
            MXINLiteSoap12,
        }
    }
}

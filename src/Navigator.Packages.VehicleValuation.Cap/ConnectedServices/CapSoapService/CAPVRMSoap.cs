// Restored part of the generated CAP VRM service client: the contract and client for the two
// operations this package calls (the data types are in Reference.cs). The operations are declared
// synchronously and the client runs them on a task, because Mono's WCF client cannot carry
// Task-returning operations.
namespace Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="https://soap.cap.co.uk/vrm", ConfigurationName="Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService.CAPVRMSoap")]
    public interface CAPVRMSoap {
        
        [System.ServiceModel.OperationContractAttribute(Action="https://soap.cap.co.uk/vrm/VRMValuation", ReplyAction="*")]
        [System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults=true)]
        VRMValuationResult VRMValuation(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);
        
        System.Threading.Tasks.Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);
        
        [System.ServiceModel.OperationContractAttribute(Action="https://soap.cap.co.uk/vrm/CAPIDValuation", ReplyAction="*")]
        [System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults=true)]
        CAPIDValuationResult CAPIDValuation(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired);
        
        System.Threading.Tasks.Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired);
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    public class CAPVRMSoapClient : System.ServiceModel.ClientBase<CAPVRMSoap>, CAPVRMSoap {
        
        public CAPVRMSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public VRMValuationResult VRMValuation(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.VRMValuation(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired);
        }
        
        public System.Threading.Tasks.Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return System.Threading.Tasks.Task.Run(() => this.VRMValuation(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired));
        }
        
        public CAPIDValuationResult CAPIDValuation(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.CAPIDValuation(SubscriberID, Password, Database, CAPID, RegisteredDate, Mileage, StandardEquipmentRequired);
        }
        
        public System.Threading.Tasks.Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired) {
            return System.Threading.Tasks.Task.Run(() => this.CAPIDValuation(SubscriberID, Password, Database, CAPID, RegisteredDate, Mileage, StandardEquipmentRequired));
        }
    }
}

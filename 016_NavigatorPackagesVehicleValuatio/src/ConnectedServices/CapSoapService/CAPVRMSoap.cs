// Restored part of the generated CAP VRM service client: the contract and client for the two
// operations this package calls (the data types are in Reference.cs).
namespace Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="https://soap.cap.co.uk/vrm", ConfigurationName="Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService.CAPVRMSoap")]
    public interface CAPVRMSoap {
        
        [System.ServiceModel.OperationContractAttribute(Name="VRMValuation", Action="https://soap.cap.co.uk/vrm/VRMValuation", ReplyAction="*")]
        [System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults=true)]
        System.Threading.Tasks.Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);
        
        [System.ServiceModel.OperationContractAttribute(Name="CAPIDValuation", Action="https://soap.cap.co.uk/vrm/CAPIDValuation", ReplyAction="*")]
        [System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults=true)]
        System.Threading.Tasks.Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired);
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    public class CAPVRMSoapClient : System.ServiceModel.ClientBase<CAPVRMSoap>, CAPVRMSoap {
        
        public CAPVRMSoapClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public System.Threading.Tasks.Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.VRMValuationAsync(SubscriberID, Password, VRM, Mileage, StandardEquipmentRequired);
        }
        
        public System.Threading.Tasks.Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, System.DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired) {
            return base.Channel.CAPIDValuationAsync(SubscriberID, Password, Database, CAPID, RegisteredDate, Mileage, StandardEquipmentRequired);
        }
    }
}

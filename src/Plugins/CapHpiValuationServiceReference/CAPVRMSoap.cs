using System;
using System.CodeDom.Compiler;
using System.ServiceModel;
using System.Threading.Tasks;
using Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService;

namespace CapHpiValuationServiceReference
{
    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [ServiceContract(Namespace = "https://soap.cap.co.uk/vrm", ConfigurationName = "CapHpiValuationServiceReference.CAPVRMSoap")]
    public interface CAPVRMSoap
    {
        [OperationContract(Action = "https://soap.cap.co.uk/vrm/VRMValuation", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        VRMValuationResult VRMValuation(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);

        Task<VRMValuationResult> VRMValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);

        [OperationContract(Action = "https://soap.cap.co.uk/vrm/VRMInternetPricesValuation", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<VRMInternetPricesValuationResult> VRMInternetPricesValuationAsync(int SubscriberID, string Password, string VRM, int Mileage, bool StandardEquipmentRequired);

        [OperationContract(Action = "https://soap.cap.co.uk/vrm/CAPIDValuation", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPIDValuationResult CAPIDValuation(int SubscriberID, string Password, string Database, int CAPID, DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired);

        Task<CAPIDValuationResult> CAPIDValuationAsync(int SubscriberID, string Password, string Database, int CAPID, DateTime RegisteredDate, int Mileage, bool StandardEquipmentRequired);

        [OperationContract(Action = "https://soap.cap.co.uk/vrm/View_VRMValuation_Audit", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<AuditResult> View_VRMValuation_AuditAsync(int SubscriberID, string Password, DateTime DateFrom, DateTime DateTo);

        [OperationContract(Action = "https://soap.cap.co.uk/vrm/View_CAPIDValuation_Audit", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<AuditResult> View_CAPIDValuation_AuditAsync(int SubscriberID, string Password, DateTime DateFrom, DateTime DateTo);
    }
}

using System.CodeDom.Compiler;
using System.ServiceModel;
using System.Threading.Tasks;

namespace CapHpiIdentificationServiceReference
{
    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [ServiceContract(Namespace = "https://soap.cap.co.uk/vehicles", ConfigurationName = "CapHpiServiceReference.CapVehiclesSoap")]
    public interface CapVehiclesSoap
    {
        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetHostAddress", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<string> GetHostAddressAsync();

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapMan", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapMan(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter);

        Task<CAPDataSetResult> GetCapManAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapMan_IncludeOnRunout", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapMan_IncludeOnRunoutAsync(int subscriberId, string password, string database, bool justCurrentManufacturers, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapRange", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapRange(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter);

        Task<CAPDataSetResult> GetCapRangeAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapRange_IncludeOnRunout", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapRange_IncludeOnRunoutAsync(int subscriberId, string password, string database, int manCode, bool justCurrentRanges, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapMod", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapMod(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter);

        Task<CAPDataSetResult> GetCapModAsync(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapMod_IncludeOnRunout", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapMod_IncludeOnRunoutAsync(int subscriberId, string password, string database, int manRanCode, bool manRanCodeIsMan, bool justCurrentModels, string bodyStyleFilter);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapDer", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapDer(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives);

        Task<CAPDataSetResult> GetCapDerAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapDer_IncludeOnRunout", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapDer_IncludeOnRunoutAsync(int subscriberId, string password, string database, int modCode, bool justCurrentDerivatives);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapDerFromRange", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapDerFromRangeAsync(int subscriberId, string password, string database, int ranCode, bool justCurrentDerivatives);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapDerFromRange_IncludeOnRunout", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapDerFromRange_IncludeOnRunoutAsync(int subscriberId, string password, string database, int ranCode, bool justCurrentDerivatives);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapModelYears", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapModelYearsAsync(int subscriberId, string password, string database, int capid);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapDescriptionFromId", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetCapDescriptionFromIdAsync(int subscriberId, string password, string database, int capid);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapcodeFromCapid", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapcodeFromCapid(int subscriberId, string password, string database, int capid);

        Task<CAPDataSetResult> GetCapcodeFromCapidAsync(int subscriberId, string password, string database, int capid);

        [OperationContract(Action = "https://soap.cap.co.uk/vehicles/GetCapidFromCapcode", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapidFromCapcode(int subscriberId, string password, string database, string caPcode);

        Task<CAPDataSetResult> GetCapidFromCapcodeAsync(int subscriberId, string password, string database, string caPcode);
    }
}

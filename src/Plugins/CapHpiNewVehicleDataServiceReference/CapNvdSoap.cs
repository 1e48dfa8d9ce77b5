using System;
using System.CodeDom.Compiler;
using System.ServiceModel;
using System.Threading.Tasks;
using System.Xml;

namespace CapHpiNewVehicleDataServiceReference
{
    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [ServiceContract(Namespace = "https://soap.cap.co.uk/nvd", ConfigurationName = "CapHpiNewVehicleDataServiceReference.CapNvdSoap")]
    public interface CapNvdSoap
    {
        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetHostAddress", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<string> GetHostAddressAsync();

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetBulkTechnicalData", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetBulkTechnicalDataAsync(int subscriberId, string password, string database, string capidList, string specDateList, string techDataList, bool returnVehicleDescription, bool returnCaPcodeTechnicalItems, bool returnCostNew);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetP11DData", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetP11DData(int subscriberId, string password, string database, int capid, int year1, int year2, int year3);

        Task<CAPDataSetResult> GetP11DDataAsync(int subscriberId, string password, string database, int capid, int year1, int year2, int year3);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetNvdChangeDates", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetNvdChangeDatesAsync(int subscriberId, string password, string database, int capid);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetGenericOptions", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetGenericOptionsAsync(int subscriberId, string password, string database);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetColourHoodLinks", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<CAPDataSetResult> GetColourHoodLinksAsync(int subscriberId, string password, string database, int capid, DateTime chDate, bool justCurrent);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetColourTrimLinks", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetColourTrimLinks(int subscriberId, string password, string database, int capid, DateTime ctDate, bool justCurrent);

        Task<CAPDataSetResult> GetColourTrimLinksAsync(int subscriberId, string password, string database, int capid, DateTime ctDate, bool justCurrent);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetTechnicalData", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetTechnicalData(int subscriberId, string password, string database, int capid, DateTime techDate, bool justCurrent);

        Task<CAPDataSetResult> GetTechnicalDataAsync(int subscriberId, string password, string database, int capid, DateTime techDate, bool justCurrent);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetStandardEquipment", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetStandardEquipment(int subscriberId, string password, string database, int capid, DateTime seDate, bool justCurrent);

        Task<CAPDataSetResult> GetStandardEquipmentAsync(int subscriberId, string password, string database, int capid, DateTime seDate, bool justCurrent);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetGenericOptionLinks", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<XmlNode> GetGenericOptionLinksAsync(int subscriberId, string password, string database);

        [OperationContract(Action = "https://soap.cap.co.uk/nvd/GetCapOptionsBundle", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        CAPDataSetResult GetCapOptionsBundle(int subscriberId, string password, string database, int capid, DateTime optionDate, bool justCurrent, bool descriptionRs, bool optionsRs, bool relationshipsRs, bool packRs, bool technicalRs);

        Task<CAPDataSetResult> GetCapOptionsBundleAsync(int subscriberId, string password, string database, int capid, DateTime optionDate, bool justCurrent, bool descriptionRs, bool optionsRs, bool relationshipsRs, bool packRs, bool technicalRs);
    }
}

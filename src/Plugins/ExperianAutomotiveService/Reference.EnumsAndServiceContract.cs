using System.CodeDom.Compiler;
using System.ServiceModel;
using System.Threading.Tasks;
using System.Xml.Serialization;

namespace ExperianAutomotiveService
{
    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum ExportedValues
    {
        NotExported = 0,
        Exported = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum ImportedFromOutsideEUValues
    {
        NotFromOutsideEU = 0,
        FromOutsideEU = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum ImportedValues
    {
        NotImported = 0,
        Imported = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [ServiceContract(Namespace = "http://www.automotivemxin.com/", ConfigurationName = "ExperianAutomotiveService.MXINLiteSoap")]
    public interface MXINLiteSoap
    {
        [OperationContract(Action = "http://www.automotivemxin.com/GetVehicleData", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        [ServiceKnownType(typeof(EnumStore))]
        VehicleDataOutput GetVehicleData(VehicleDataInput VehicleRegInput);

        Task<VehicleDataOutput> GetVehicleDataAsync(VehicleDataInput VehicleRegInput);

        [OperationContract(Action = "http://www.automotivemxin.com/GetClientParameters", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        [ServiceKnownType(typeof(EnumStore))]
        GetClientParametersResponse GetClientParameters(GetClientParametersRequest request);

        Task<GetClientParametersResponse> GetClientParametersAsync(GetClientParametersRequest request);

        [OperationContract(Action = "http://www.automotivemxin.com/ApprovedProgramCheck", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        [ServiceKnownType(typeof(EnumStore))]
        ApprovedProgramCheckResponse ApprovedProgramCheck(ApprovedProgramCheckRequest request);

        Task<ApprovedProgramCheckResponse> ApprovedProgramCheckAsync(ApprovedProgramCheckRequest request);
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum MileageSequenceValues
    {
        MileageInDateOrder_OR_OnlyOneMileage = 0,
        DoNotAscendIndateOrder = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum MsgSeverityValues
    {
        Unknown = 0,
        WarningValidationFailed2 = 1,
        WarningValidationFailed3 = 2,
        WarningValidationFailed4 = 3,
        Unused5 = 4,
        Unused6 = 5,
        ProblemWithDataSent = 6,
        ESeriesProblem = 7,
        FatalErrorESeries = 8,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum ScrappedValues
    {
        NotScrapped = 0,
        Scrapped = 1,
        CertificateOfDestructionIssued = 2,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum TransferTypeValues
    {
        NotSet = 0,
        Marker = 1,
        DataMove = 2,
        TwoWayMarker = 3,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum V55FormTypeValues
    {
        Unknown = 0,
        PreCompletion = 1,
        NewRegistration = 2,
        NotApplicable = 3,
        FirstRegistration = 4,
        AutomatedFirstRegistrationAndLicensingScheme = 5,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum VICResultValues
    {
        FAIL = 0,
        PASS = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum VehicleTypeValues
    {
        Unknown = 0,
        Motorcycle = 1,
        Moped = 2,
        Tricycle = 3,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [XmlType(Namespace = "http://www.automotivemxin.com/")]
    public enum VinConfirmationFlagValues
    {
        NoMatch = 0,
        VinMatched = 1,
        PartialMatch = 2,
    }
}

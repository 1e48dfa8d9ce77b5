using System.CodeDom.Compiler;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.Threading.Tasks;

namespace ExperianVrmLookupServiceReference
{
    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "AgreementTypeValues", Namespace = "http://www.automotivemxin.com/")]
    public enum AgreementTypeValues
    {
        [EnumMember]
        UnUsed = 0,
        [EnumMember]
        HirePurchase = 1,
        [EnumMember]
        ConditionalSale = 2,
        [EnumMember]
        CreditSale = 3,
        [EnumMember]
        Lease = 4,
        [EnumMember]
        PersonalLoan = 5,
        [EnumMember]
        Miscellaneous = 6,
        [EnumMember]
        ContractHire = 7,
        [EnumMember]
        PCP_PersonalContractPurchase = 8,
        [EnumMember]
        UnitStocking = 9,
        [EnumMember]
        DemonstratorStocking = 10,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "ExportedValues", Namespace = "http://www.automotivemxin.com/")]
    public enum ExportedValues
    {
        [EnumMember]
        NotExported = 0,
        [EnumMember]
        Exported = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "ImportedFromOutsideEUValues", Namespace = "http://www.automotivemxin.com/")]
    public enum ImportedFromOutsideEUValues
    {
        [EnumMember]
        NotFromOutsideEU = 0,
        [EnumMember]
        FromOutsideEU = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "ImportedValues", Namespace = "http://www.automotivemxin.com/")]
    public enum ImportedValues
    {
        [EnumMember]
        NotImported = 0,
        [EnumMember]
        Imported = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [ServiceContract(Namespace = "http://www.automotivemxin.com/", ConfigurationName = "ExperianVrmLookupServiceReference.MXINLiteSoap")]
    public interface MXINLiteSoap
    {
        [OperationContract(Action = "http://www.automotivemxin.com/GetVehicleData", ReplyAction = "*")]
        GetVehicleDataResponse GetVehicleData(GetVehicleDataRequest request);

        Task<GetVehicleDataResponse> GetVehicleDataAsync(GetVehicleDataRequest request);

        [OperationContract(Action = "http://www.automotivemxin.com/GetClientParameters", ReplyAction = "*")]
        GetClientParametersResponse GetClientParameters(GetClientParametersRequest request);

        Task<GetClientParametersResponse> GetClientParametersAsync(GetClientParametersRequest request);

        [OperationContract(Action = "http://www.automotivemxin.com/ApprovedProgramCheck", ReplyAction = "*")]
        ApprovedProgramCheckResponse ApprovedProgramCheck(ApprovedProgramCheckRequest request);

        Task<ApprovedProgramCheckResponse> ApprovedProgramCheckAsync(ApprovedProgramCheckRequest request);
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "MileageSequenceValues", Namespace = "http://www.automotivemxin.com/")]
    public enum MileageSequenceValues
    {
        [EnumMember]
        MileageInDateOrder_OR_OnlyOneMileage = 0,
        [EnumMember]
        DoNotAscendIndateOrder = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "MsgSeverityValues", Namespace = "http://www.automotivemxin.com/")]
    public enum MsgSeverityValues
    {
        [EnumMember]
        Unknown = 0,
        [EnumMember]
        WarningValidationFailed2 = 1,
        [EnumMember]
        WarningValidationFailed3 = 2,
        [EnumMember]
        WarningValidationFailed4 = 3,
        [EnumMember]
        Unused5 = 4,
        [EnumMember]
        Unused6 = 5,
        [EnumMember]
        ProblemWithDataSent = 6,
        [EnumMember]
        ESeriesProblem = 7,
        [EnumMember]
        FatalErrorESeries = 8,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "ScrappedValues", Namespace = "http://www.automotivemxin.com/")]
    public enum ScrappedValues
    {
        [EnumMember]
        NotScrapped = 0,
        [EnumMember]
        Scrapped = 1,
        [EnumMember]
        CertificateOfDestructionIssued = 2,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "TransferTypeValues", Namespace = "http://www.automotivemxin.com/")]
    public enum TransferTypeValues
    {
        [EnumMember]
        NotSet = 0,
        [EnumMember]
        Marker = 1,
        [EnumMember]
        DataMove = 2,
        [EnumMember]
        TwoWayMarker = 3,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "V55FormTypeValues", Namespace = "http://www.automotivemxin.com/")]
    public enum V55FormTypeValues
    {
        [EnumMember]
        Unknown = 0,
        [EnumMember]
        PreCompletion = 1,
        [EnumMember]
        NewRegistration = 2,
        [EnumMember]
        NotApplicable = 3,
        [EnumMember]
        FirstRegistration = 4,
        [EnumMember]
        AutomatedFirstRegistrationAndLicensingScheme = 5,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "VICResultValues", Namespace = "http://www.automotivemxin.com/")]
    public enum VICResultValues
    {
        [EnumMember]
        FAIL = 0,
        [EnumMember]
        PASS = 1,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "VehicleTypeValues", Namespace = "http://www.automotivemxin.com/")]
    public enum VehicleTypeValues
    {
        [EnumMember]
        Unknown = 0,
        [EnumMember]
        Motorcycle = 1,
        [EnumMember]
        Moped = 2,
        [EnumMember]
        Tricycle = 3,
    }

    [GeneratedCode("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [DataContract(Name = "VinConfirmationFlagValues", Namespace = "http://www.automotivemxin.com/")]
    public enum VinConfirmationFlagValues
    {
        [EnumMember]
        NoMatch = 0,
        [EnumMember]
        VinMatched = 1,
        [EnumMember]
        PartialMatch = 2,
    }
}

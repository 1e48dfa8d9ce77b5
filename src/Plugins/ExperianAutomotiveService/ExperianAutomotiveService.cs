namespace ExperianAutomotiveService
{
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.ServiceModel;
    using System.CodeDom.Compiler;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class FinanceRecord
    {
        
        private FinanceDataItem[] financeDataRecordsField;
        
        private int financeDataRecordCountField;
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public FinanceDataItem[] FinanceDataRecords
        {
            get
            {
                return this.financeDataRecordsField;
            }
            set
            {
                this.financeDataRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int FinanceDataRecordCount
        {
            get
            {
                return this.financeDataRecordCountField;
            }
            set
            {
                this.financeDataRecordCountField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class VehicleDataOutput
    {
        
        private VehicleRegistration vehicleRegistrationField;
        
        private FinanceRecord financeField;
        
        private PlateChanges plateChangeDetailsField;
        
        private ConditionDetails conditionDataField;
        
        private Mileage mileageDetailsField;
        
        private StolenVehicle stolenVehicleDetailsField;
        
        private HighRisk highRiskRecordDetailsField;
        
        private KeeperChanges keeperChangesDetailsField;
        
        private ColourChanges colourChangesDetailsField;
        
        private GlassTradeValuation glassTradeValuationDetailsField;
        
        private PreviousSearches previousSearchesDetailsField;
        
        private DVLASMMT dVLASMMTDetailsField;
        
        private CapTradeValuation capTradeValuationDetailsField;
        
        private VehicleRegCerts vehicleRegCertDataField;
        
        private VehicleIDCheck vehicleIDCheckDataField;
        
        private MCIAMotorcycle mCIAMotorcycleDataField;
        
        private VehicleExiseDuty vehicleExiseDutyDataField;
        
        private AdditionalSmmt additionalSmmtDataField;
        
        private PerformanceAndConsumption performanceAndConsumptionDataField;
        
        private EngineAndTechnical engineAndTechnicalDataField;
        
        private WeightAndDimension weightAndDimensionDataField;
        
        private MessageList messageDetailsField;
        
        private DocumentList outputDocumentsField;
        
        private string vehicleStatusField;
        
        private VehicleStatusDetail vehicleStatusDetailField;
        
        private TVI tVIField;
        
        private Cap capCodeMultiMatchField;
        
        private KCodes kCodesField;
        
        private BoschCodes boschCodesField;
        
        private EngineCodes engineCodesField;
        
        private PersistedData persistedDataField;
        
        private BlackBookPlusRecord blackBookPlusField;
        
        private MotVedStatus motVedStatusField;
        
        private CazanaRequestOutput cazanaValuationsField;
        
        private ValuationDataRequestOutput valuationDataField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public VehicleRegistration VehicleRegistration
        {
            get
            {
                return this.vehicleRegistrationField;
            }
            set
            {
                this.vehicleRegistrationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public FinanceRecord Finance
        {
            get
            {
                return this.financeField;
            }
            set
            {
                this.financeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public PlateChanges PlateChangeDetails
        {
            get
            {
                return this.plateChangeDetailsField;
            }
            set
            {
                this.plateChangeDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public ConditionDetails ConditionData
        {
            get
            {
                return this.conditionDataField;
            }
            set
            {
                this.conditionDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Mileage MileageDetails
        {
            get
            {
                return this.mileageDetailsField;
            }
            set
            {
                this.mileageDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public StolenVehicle StolenVehicleDetails
        {
            get
            {
                return this.stolenVehicleDetailsField;
            }
            set
            {
                this.stolenVehicleDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public HighRisk HighRiskRecordDetails
        {
            get
            {
                return this.highRiskRecordDetailsField;
            }
            set
            {
                this.highRiskRecordDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public KeeperChanges KeeperChangesDetails
        {
            get
            {
                return this.keeperChangesDetailsField;
            }
            set
            {
                this.keeperChangesDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public ColourChanges ColourChangesDetails
        {
            get
            {
                return this.colourChangesDetailsField;
            }
            set
            {
                this.colourChangesDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public GlassTradeValuation GlassTradeValuationDetails
        {
            get
            {
                return this.glassTradeValuationDetailsField;
            }
            set
            {
                this.glassTradeValuationDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public PreviousSearches PreviousSearchesDetails
        {
            get
            {
                return this.previousSearchesDetailsField;
            }
            set
            {
                this.previousSearchesDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public DVLASMMT DVLASMMTDetails
        {
            get
            {
                return this.dVLASMMTDetailsField;
            }
            set
            {
                this.dVLASMMTDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public CapTradeValuation CapTradeValuationDetails
        {
            get
            {
                return this.capTradeValuationDetailsField;
            }
            set
            {
                this.capTradeValuationDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public VehicleRegCerts VehicleRegCertData
        {
            get
            {
                return this.vehicleRegCertDataField;
            }
            set
            {
                this.vehicleRegCertDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public VehicleIDCheck VehicleIDCheckData
        {
            get
            {
                return this.vehicleIDCheckDataField;
            }
            set
            {
                this.vehicleIDCheckDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public MCIAMotorcycle MCIAMotorcycleData
        {
            get
            {
                return this.mCIAMotorcycleDataField;
            }
            set
            {
                this.mCIAMotorcycleDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public VehicleExiseDuty VehicleExiseDutyData
        {
            get
            {
                return this.vehicleExiseDutyDataField;
            }
            set
            {
                this.vehicleExiseDutyDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public AdditionalSmmt AdditionalSmmtData
        {
            get
            {
                return this.additionalSmmtDataField;
            }
            set
            {
                this.additionalSmmtDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=18)]
        public PerformanceAndConsumption PerformanceAndConsumptionData
        {
            get
            {
                return this.performanceAndConsumptionDataField;
            }
            set
            {
                this.performanceAndConsumptionDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=19)]
        public EngineAndTechnical EngineAndTechnicalData
        {
            get
            {
                return this.engineAndTechnicalDataField;
            }
            set
            {
                this.engineAndTechnicalDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=20)]
        public WeightAndDimension WeightAndDimensionData
        {
            get
            {
                return this.weightAndDimensionDataField;
            }
            set
            {
                this.weightAndDimensionDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=21)]
        public MessageList MessageDetails
        {
            get
            {
                return this.messageDetailsField;
            }
            set
            {
                this.messageDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=22)]
        public DocumentList OutputDocuments
        {
            get
            {
                return this.outputDocumentsField;
            }
            set
            {
                this.outputDocumentsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=23)]
        public string VehicleStatus
        {
            get
            {
                return this.vehicleStatusField;
            }
            set
            {
                this.vehicleStatusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=24)]
        public VehicleStatusDetail VehicleStatusDetail
        {
            get
            {
                return this.vehicleStatusDetailField;
            }
            set
            {
                this.vehicleStatusDetailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=25)]
        public TVI TVI
        {
            get
            {
                return this.tVIField;
            }
            set
            {
                this.tVIField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=26)]
        public Cap CapCodeMultiMatch
        {
            get
            {
                return this.capCodeMultiMatchField;
            }
            set
            {
                this.capCodeMultiMatchField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=27)]
        public KCodes KCodes
        {
            get
            {
                return this.kCodesField;
            }
            set
            {
                this.kCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=28)]
        public BoschCodes BoschCodes
        {
            get
            {
                return this.boschCodesField;
            }
            set
            {
                this.boschCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=29)]
        public EngineCodes EngineCodes
        {
            get
            {
                return this.engineCodesField;
            }
            set
            {
                this.engineCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=30)]
        public PersistedData PersistedData
        {
            get
            {
                return this.persistedDataField;
            }
            set
            {
                this.persistedDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=31)]
        public BlackBookPlusRecord BlackBookPlus
        {
            get
            {
                return this.blackBookPlusField;
            }
            set
            {
                this.blackBookPlusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=32)]
        public MotVedStatus MotVedStatus
        {
            get
            {
                return this.motVedStatusField;
            }
            set
            {
                this.motVedStatusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=33)]
        public CazanaRequestOutput CazanaValuations
        {
            get
            {
                return this.cazanaValuationsField;
            }
            set
            {
                this.cazanaValuationsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=34)]
        public ValuationDataRequestOutput ValuationData
        {
            get
            {
                return this.valuationDataField;
            }
            set
            {
                this.valuationDataField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class CazanaRequestInput
    {
        
        private int mileageField;
        
        private bool retailField;
        
        private bool tradeField;
        
        private bool grossProfitField;
        
        private bool dealerTypeInformationField;
        
        private bool originalCostField;
        
        private bool depreciationField;
        
        private bool daysToSaleField;
        
        private bool stockingDepreciationField;
        
        private string valuationDateField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public int Mileage
        {
            get
            {
                return this.mileageField;
            }
            set
            {
                this.mileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool Retail
        {
            get
            {
                return this.retailField;
            }
            set
            {
                this.retailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public bool Trade
        {
            get
            {
                return this.tradeField;
            }
            set
            {
                this.tradeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool GrossProfit
        {
            get
            {
                return this.grossProfitField;
            }
            set
            {
                this.grossProfitField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public bool DealerTypeInformation
        {
            get
            {
                return this.dealerTypeInformationField;
            }
            set
            {
                this.dealerTypeInformationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public bool OriginalCost
        {
            get
            {
                return this.originalCostField;
            }
            set
            {
                this.originalCostField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public bool Depreciation
        {
            get
            {
                return this.depreciationField;
            }
            set
            {
                this.depreciationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public bool DaysToSale
        {
            get
            {
                return this.daysToSaleField;
            }
            set
            {
                this.daysToSaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public bool StockingDepreciation
        {
            get
            {
                return this.stockingDepreciationField;
            }
            set
            {
                this.stockingDepreciationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string ValuationDate
        {
            get
            {
                return this.valuationDateField;
            }
            set
            {
                this.valuationDateField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(MXINBase))]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(ApprovedProgramCheckInput))]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(VehicleDataInput))]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class MXINAuthentication
    {
        
        private bool isLiveField;
        
        private string usernameField;
        
        private string passwordField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool IsLive
        {
            get
            {
                return this.isLiveField;
            }
            set
            {
                this.isLiveField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Username
        {
            get
            {
                return this.usernameField;
            }
            set
            {
                this.usernameField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Password
        {
            get
            {
                return this.passwordField;
            }
            set
            {
                this.passwordField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(ApprovedProgramCheckInput))]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(VehicleDataInput))]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class MXINBase : MXINAuthentication
    {
        
        private string vRMField;
        
        private string vINField;
        
        private int currentMileageField;
        
        private bool capVehicleValuesField;
        
        private bool capLiveVehicleValuesField;
        
        private bool glassVehicleValuesField;
        
        private bool capCodeField;
        
        private bool glassModelIDField;
        
        private bool glassQualifierField;
        
        private bool capIDField;
        
        private bool mCIDataField;
        
        private bool dVLASMMTDescriptionField;
        
        private bool vEDField;
        
        private bool mileageCheckRequiredField;
        
        private bool blackBookPlusValuesField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VRM
        {
            get
            {
                return this.vRMField;
            }
            set
            {
                this.vRMField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string VIN
        {
            get
            {
                return this.vINField;
            }
            set
            {
                this.vINField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int CurrentMileage
        {
            get
            {
                return this.currentMileageField;
            }
            set
            {
                this.currentMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool CapVehicleValues
        {
            get
            {
                return this.capVehicleValuesField;
            }
            set
            {
                this.capVehicleValuesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public bool CapLiveVehicleValues
        {
            get
            {
                return this.capLiveVehicleValuesField;
            }
            set
            {
                this.capLiveVehicleValuesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public bool GlassVehicleValues
        {
            get
            {
                return this.glassVehicleValuesField;
            }
            set
            {
                this.glassVehicleValuesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public bool CapCode
        {
            get
            {
                return this.capCodeField;
            }
            set
            {
                this.capCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public bool GlassModelID
        {
            get
            {
                return this.glassModelIDField;
            }
            set
            {
                this.glassModelIDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public bool GlassQualifier
        {
            get
            {
                return this.glassQualifierField;
            }
            set
            {
                this.glassQualifierField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public bool CapID
        {
            get
            {
                return this.capIDField;
            }
            set
            {
                this.capIDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public bool MCIData
        {
            get
            {
                return this.mCIDataField;
            }
            set
            {
                this.mCIDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public bool DVLASMMTDescription
        {
            get
            {
                return this.dVLASMMTDescriptionField;
            }
            set
            {
                this.dVLASMMTDescriptionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public bool VED
        {
            get
            {
                return this.vEDField;
            }
            set
            {
                this.vEDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public bool MileageCheckRequired
        {
            get
            {
                return this.mileageCheckRequiredField;
            }
            set
            {
                this.mileageCheckRequiredField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public bool BlackBookPlusValues
        {
            get
            {
                return this.blackBookPlusValuesField;
            }
            set
            {
                this.blackBookPlusValuesField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class ApprovedProgramCheckInput : MXINBase
    {
        
        private string approvedProgramCodeField;
        
        private string tradeCertCodeField;
        
        private string emailAddressField;
        
        private string indemnityLevelField;
        
        private string indemnityTermField;

        private string documentsField;

        private bool inlineDocumentsField;
        
        private bool vehicleStatusField;
        
        private bool vehicleStatusDetailField;
        
        private PersistedData persistedDataField;
        
        private bool motVedStatusField;
        
        private bool motVedStatusFieldSpecified;
        
        private CazanaRequestInput cazanaField;
        
        private System.Nullable<bool> valuationDataField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ApprovedProgramCode
        {
            get
            {
                return this.approvedProgramCodeField;
            }
            set
            {
                this.approvedProgramCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TradeCertCode
        {
            get
            {
                return this.tradeCertCodeField;
            }
            set
            {
                this.tradeCertCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string EmailAddress
        {
            get
            {
                return this.emailAddressField;
            }
            set
            {
                this.emailAddressField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string IndemnityLevel
        {
            get
            {
                return this.indemnityLevelField;
            }
            set
            {
                this.indemnityLevelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string IndemnityTerm
        {
            get
            {
                return this.indemnityTermField;
            }
            set
            {
                this.indemnityTermField = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string Documents
        {
            get
            {
                return this.documentsField;
            }
            set
            {
                this.documentsField = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public bool InlineDocuments
        {
            get
            {
                return this.inlineDocumentsField;
            }
            set
            {
                this.inlineDocumentsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public bool VehicleStatus
        {
            get
            {
                return this.vehicleStatusField;
            }
            set
            {
                this.vehicleStatusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public bool VehicleStatusDetail
        {
            get
            {
                return this.vehicleStatusDetailField;
            }
            set
            {
                this.vehicleStatusDetailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public PersistedData PersistedData
        {
            get
            {
                return this.persistedDataField;
            }
            set
            {
                this.persistedDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public bool MotVedStatus
        {
            get
            {
                return this.motVedStatusField;
            }
            set
            {
                this.motVedStatusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool MotVedStatusSpecified
        {
            get
            {
                return this.motVedStatusFieldSpecified;
            }
            set
            {
                this.motVedStatusFieldSpecified = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public CazanaRequestInput Cazana
        {
            get
            {
                return this.cazanaField;
            }
            set
            {
                this.cazanaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=12)]
        public System.Nullable<bool> ValuationData
        {
            get
            {
                return this.valuationDataField;
            }
            set
            {
                this.valuationDataField = value;
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [MessageContractAttribute(WrapperName="GetClientParameters", WrapperNamespace="http://www.automotivemxin.com/", IsWrapped=true)]
    public class GetClientParametersRequest
    {
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        [MessageBodyMemberAttribute(Namespace="http://www.automotivemxin.com/", Order=0)]
        public MXINAuthentication inputBlock;
        
        public GetClientParametersRequest()
        {
        }
        
        public GetClientParametersRequest(MXINAuthentication inputBlock)
        {
            this.inputBlock = inputBlock;
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [MessageContractAttribute(WrapperName="GetClientParametersResponse", WrapperNamespace="http://www.automotivemxin.com/", IsWrapped=true)]
    public class GetClientParametersResponse
    {
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        [MessageBodyMemberAttribute(Namespace="http://www.automotivemxin.com/", Order=0)]
        public ApprovedProgramCheckOutput GetClientParametersResult;
        
        public GetClientParametersResponse()
        {
        }
        
        public GetClientParametersResponse(ApprovedProgramCheckOutput GetClientParametersResult)
        {
            this.GetClientParametersResult = GetClientParametersResult;
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [MessageContractAttribute(WrapperName="ApprovedProgramCheck", WrapperNamespace="http://www.automotivemxin.com/", IsWrapped=true)]
    public class ApprovedProgramCheckRequest
    {
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)]
        [MessageBodyMemberAttribute(Namespace="http://www.automotivemxin.com/", Order=0)]
        public ApprovedProgramCheckInput inputBlock;

        public ApprovedProgramCheckRequest()
        {
        }
        
        public ApprovedProgramCheckRequest(ApprovedProgramCheckInput inputBlock)
        {
            this.inputBlock = inputBlock;
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    [MessageContractAttribute(WrapperName="ApprovedProgramCheckResponse", WrapperNamespace="http://www.automotivemxin.com/", IsWrapped=true)]
    public class ApprovedProgramCheckResponse
    {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Namespace="http://www.automotivemxin.com/", Order=0)]
        public VehicleDataOutput ApprovedProgramCheckResult;
        
        public ApprovedProgramCheckResponse()
        {
        }
        
        public ApprovedProgramCheckResponse(VehicleDataOutput ApprovedProgramCheckResult)
        {
            this.ApprovedProgramCheckResult = ApprovedProgramCheckResult;
        }
    }
}

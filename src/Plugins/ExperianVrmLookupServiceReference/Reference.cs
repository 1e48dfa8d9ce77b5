namespace ExperianVrmLookupServiceReference {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MXINAuthentication", Namespace="http://www.automotivemxin.com/")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(MXINBase))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ApprovedProgramCheckInput))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(VehicleDataInput))]
    public partial class MXINAuthentication : object {
        
        private bool IsLiveField;
        
        private string UsernameField;
        
        private string PasswordField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public bool IsLive {
            get {
                return this.IsLiveField;
            }
            set {
                this.IsLiveField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string Username {
            get {
                return this.UsernameField;
            }
            set {
                this.UsernameField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string Password {
            get {
                return this.PasswordField;
            }
            set {
                this.PasswordField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MXINBase", Namespace="http://www.automotivemxin.com/")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ApprovedProgramCheckInput))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(VehicleDataInput))]
    public partial class MXINBase : MXINAuthentication {
        
        private string VRMField;
        
        private string VINField;
        
        private int CurrentMileageField;
        
        private bool CapVehicleValuesField;
        
        private bool GlassVehicleValuesField;
        
        private bool CapCodeField;
        
        private bool GlassModelIDField;
        
        private bool CapIDField;
        
        private bool MCIDataField;
        
        private bool DVLASMMTDescriptionField;
        
        private bool VEDField;
        
        private bool MileageCheckRequiredField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VRM {
            get {
                return this.VRMField;
            }
            set {
                this.VRMField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string VIN {
            get {
                return this.VINField;
            }
            set {
                this.VINField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public int CurrentMileage {
            get {
                return this.CurrentMileageField;
            }
            set {
                this.CurrentMileageField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=3)]
        public bool CapVehicleValues {
            get {
                return this.CapVehicleValuesField;
            }
            set {
                this.CapVehicleValuesField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public bool GlassVehicleValues {
            get {
                return this.GlassVehicleValuesField;
            }
            set {
                this.GlassVehicleValuesField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public bool CapCode {
            get {
                return this.CapCodeField;
            }
            set {
                this.CapCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=6)]
        public bool GlassModelID {
            get {
                return this.GlassModelIDField;
            }
            set {
                this.GlassModelIDField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public bool CapID {
            get {
                return this.CapIDField;
            }
            set {
                this.CapIDField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=8)]
        public bool MCIData {
            get {
                return this.MCIDataField;
            }
            set {
                this.MCIDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=9)]
        public bool DVLASMMTDescription {
            get {
                return this.DVLASMMTDescriptionField;
            }
            set {
                this.DVLASMMTDescriptionField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=10)]
        public bool VED {
            get {
                return this.VEDField;
            }
            set {
                this.VEDField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=11)]
        public bool MileageCheckRequired {
            get {
                return this.MileageCheckRequiredField;
            }
            set {
                this.MileageCheckRequiredField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApprovedProgramCheckInput", Namespace="http://www.automotivemxin.com/")]
    public partial class ApprovedProgramCheckInput : MXINBase {
        
        private string ApprovedProgramCodeField;
        
        private string TradeCertCodeField;
        
        private string EmailAddressField;
        
        private string IndemnityLevelField;
        
        private string IndemnityTermField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string ApprovedProgramCode {
            get {
                return this.ApprovedProgramCodeField;
            }
            set {
                this.ApprovedProgramCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string TradeCertCode {
            get {
                return this.TradeCertCodeField;
            }
            set {
                this.TradeCertCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string EmailAddress {
            get {
                return this.EmailAddressField;
            }
            set {
                this.EmailAddressField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string IndemnityLevel {
            get {
                return this.IndemnityLevelField;
            }
            set {
                this.IndemnityLevelField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string IndemnityTerm {
            get {
                return this.IndemnityTermField;
            }
            set {
                this.IndemnityTermField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleDataInput", Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleDataInput : MXINBase {
        
        private bool PreviousSearchRecordsField;
        
        private bool HighRiskRecordsField;
        
        private bool StolenVehicleRecordsField;
        
        private bool ConditionRecordsField;
        
        private bool PlateChangesField;
        
        private bool FinanceRecordsField;
        
        private bool ColourChangesField;
        
        private bool KeeperChangesField;
        
        private bool PerformanceAndConsumptionDataField;
        
        private bool EngineAndTechnicalDataField;
        
        private bool WeightAndDimensionsDataField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public bool PreviousSearchRecords {
            get {
                return this.PreviousSearchRecordsField;
            }
            set {
                this.PreviousSearchRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public bool HighRiskRecords {
            get {
                return this.HighRiskRecordsField;
            }
            set {
                this.HighRiskRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public bool StolenVehicleRecords {
            get {
                return this.StolenVehicleRecordsField;
            }
            set {
                this.StolenVehicleRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=3)]
        public bool ConditionRecords {
            get {
                return this.ConditionRecordsField;
            }
            set {
                this.ConditionRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public bool PlateChanges {
            get {
                return this.PlateChangesField;
            }
            set {
                this.PlateChangesField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public bool FinanceRecords {
            get {
                return this.FinanceRecordsField;
            }
            set {
                this.FinanceRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=6)]
        public bool ColourChanges {
            get {
                return this.ColourChangesField;
            }
            set {
                this.ColourChangesField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public bool KeeperChanges {
            get {
                return this.KeeperChangesField;
            }
            set {
                this.KeeperChangesField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=8)]
        public bool PerformanceAndConsumptionData {
            get {
                return this.PerformanceAndConsumptionDataField;
            }
            set {
                this.PerformanceAndConsumptionDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=9)]
        public bool EngineAndTechnicalData {
            get {
                return this.EngineAndTechnicalDataField;
            }
            set {
                this.EngineAndTechnicalDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=10)]
        public bool WeightAndDimensionsData {
            get {
                return this.WeightAndDimensionsDataField;
            }
            set {
                this.WeightAndDimensionsDataField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleDataOutput", Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleDataOutput : object {
        
        private VehicleRegistration VehicleRegistrationField;
        
        private FinanceRecord FinanceField;
        
        private PlateChanges PlateChangeDetailsField;
        
        private ConditionDetails ConditionDataField;
        
        private Mileage MileageDetailsField;
        
        private StolenVehicle StolenVehicleDetailsField;
        
        private HighRisk HighRiskRecordDetailsField;
        
        private KeeperChanges KeeperChangesDetailsField;
        
        private ColourChanges ColourChangesDetailsField;
        
        private GlassTradeValuation GlassTradeValuationDetailsField;
        
        private PreviousSearches PreviousSearchesDetailsField;
        
        private DVLASMMT DVLASMMTDetailsField;
        
        private CapTradeValuation CapTradeValuationDetailsField;
        
        private VehicleRegCerts VehicleRegCertDataField;
        
        private VehicleIDCheck VehicleIDCheckDataField;
        
        private MCIAMotorcycle MCIAMotorcycleDataField;
        
        private VehicleExiseDuty VehicleExiseDutyDataField;
        
        private AdditionalSmmt AdditionalSmmtDataField;
        
        private PerformanceAndConsumption PerformanceAndConsumptionDataField;
        
        private EngineAndTechnical EngineAndTechnicalDataField;
        
        private WeightAndDimension WeightAndDimensionDataField;
        
        private MessageList MessageDetailsField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public VehicleRegistration VehicleRegistration {
            get {
                return this.VehicleRegistrationField;
            }
            set {
                this.VehicleRegistrationField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public FinanceRecord Finance {
            get {
                return this.FinanceField;
            }
            set {
                this.FinanceField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public PlateChanges PlateChangeDetails {
            get {
                return this.PlateChangeDetailsField;
            }
            set {
                this.PlateChangeDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public ConditionDetails ConditionData {
            get {
                return this.ConditionDataField;
            }
            set {
                this.ConditionDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public Mileage MileageDetails {
            get {
                return this.MileageDetailsField;
            }
            set {
                this.MileageDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public StolenVehicle StolenVehicleDetails {
            get {
                return this.StolenVehicleDetailsField;
            }
            set {
                this.StolenVehicleDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public HighRisk HighRiskRecordDetails {
            get {
                return this.HighRiskRecordDetailsField;
            }
            set {
                this.HighRiskRecordDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public KeeperChanges KeeperChangesDetails {
            get {
                return this.KeeperChangesDetailsField;
            }
            set {
                this.KeeperChangesDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public ColourChanges ColourChangesDetails {
            get {
                return this.ColourChangesDetailsField;
            }
            set {
                this.ColourChangesDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public GlassTradeValuation GlassTradeValuationDetails {
            get {
                return this.GlassTradeValuationDetailsField;
            }
            set {
                this.GlassTradeValuationDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public PreviousSearches PreviousSearchesDetails {
            get {
                return this.PreviousSearchesDetailsField;
            }
            set {
                this.PreviousSearchesDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public DVLASMMT DVLASMMTDetails {
            get {
                return this.DVLASMMTDetailsField;
            }
            set {
                this.DVLASMMTDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public CapTradeValuation CapTradeValuationDetails {
            get {
                return this.CapTradeValuationDetailsField;
            }
            set {
                this.CapTradeValuationDetailsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public VehicleRegCerts VehicleRegCertData {
            get {
                return this.VehicleRegCertDataField;
            }
            set {
                this.VehicleRegCertDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public VehicleIDCheck VehicleIDCheckData {
            get {
                return this.VehicleIDCheckDataField;
            }
            set {
                this.VehicleIDCheckDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public MCIAMotorcycle MCIAMotorcycleData {
            get {
                return this.MCIAMotorcycleDataField;
            }
            set {
                this.MCIAMotorcycleDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public VehicleExiseDuty VehicleExiseDutyData {
            get {
                return this.VehicleExiseDutyDataField;
            }
            set {
                this.VehicleExiseDutyDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=17)]
        public AdditionalSmmt AdditionalSmmtData {
            get {
                return this.AdditionalSmmtDataField;
            }
            set {
                this.AdditionalSmmtDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=18)]
        public PerformanceAndConsumption PerformanceAndConsumptionData {
            get {
                return this.PerformanceAndConsumptionDataField;
            }
            set {
                this.PerformanceAndConsumptionDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=19)]
        public EngineAndTechnical EngineAndTechnicalData {
            get {
                return this.EngineAndTechnicalDataField;
            }
            set {
                this.EngineAndTechnicalDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=20)]
        public WeightAndDimension WeightAndDimensionData {
            get {
                return this.WeightAndDimensionDataField;
            }
            set {
                this.WeightAndDimensionDataField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=21)]
        public MessageList MessageDetails {
            get {
                return this.MessageDetailsField;
            }
            set {
                this.MessageDetailsField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleRegistration", Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleRegistration : EnumStore {
        
        private string VRMField;
        
        private string VehicleCategoryField;
        
        private int SeatingCapacityField;
        
        private int MaxPermissibleMassField;
        
        private System.DateTime UKDateFirstRegisteredField;
        
        private string GBVRMField;
        
        private string NIVRMField;
        
        private bool VehicleUsedBeforeFirstRegistrationField;
        
        private string CO2EmissionsField;
        
        private string FuelField;
        
        private int GearsField;
        
        private string TransmissionCodeField;
        
        private string DTPModelCodeField;
        
        private string DTPMakeCodeField;
        
        private string MVRISModelCodeField;
        
        private ImportedFromOutsideEUValues ImportNonEUField;
        
        private string MVRISmakeCodeField;
        
        private string DoorPlanLiteralField;
        
        private string WheelPlanField;
        
        private int GrossWeightField;
        
        private System.DateTime DateExportedField;
        
        private System.DateTime DateScrappedField;
        
        private VinConfirmationFlagValues VINConfirmationFlagField;
        
        private string VINSerialNumberField;
        
        private string ABIBrokerNetCodeField;
        
        private string EngineNumberField;
        
        private string TransmissionField;
        
        private string ColourField;
        
        private string ModelField;
        
        private string MakeModelField;
        
        private string MakeField;
        
        private ImportedValues ImportedField;
        
        private ExportedValues ExportedField;
        
        private ScrappedValues ScrappedField;
        
        private int YearOfManufactureField;
        
        private System.DateTime DateFirstRegisteredField;
        
        private string DoorPlanField;
        
        private int EngineCapacityField;
        
        private System.DateTime DateOfTransactionField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VRM {
            get {
                return this.VRMField;
            }
            set {
                this.VRMField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VehicleCategory {
            get {
                return this.VehicleCategoryField;
            }
            set {
                this.VehicleCategoryField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public int SeatingCapacity {
            get {
                return this.SeatingCapacityField;
            }
            set {
                this.SeatingCapacityField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=3)]
        public int MaxPermissibleMass {
            get {
                return this.MaxPermissibleMassField;
            }
            set {
                this.MaxPermissibleMassField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public System.DateTime UKDateFirstRegistered {
            get {
                return this.UKDateFirstRegisteredField;
            }
            set {
                this.UKDateFirstRegisteredField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string GBVRM {
            get {
                return this.GBVRMField;
            }
            set {
                this.GBVRMField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string NIVRM {
            get {
                return this.NIVRMField;
            }
            set {
                this.NIVRMField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public bool VehicleUsedBeforeFirstRegistration {
            get {
                return this.VehicleUsedBeforeFirstRegistrationField;
            }
            set {
                this.VehicleUsedBeforeFirstRegistrationField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string CO2Emissions {
            get {
                return this.CO2EmissionsField;
            }
            set {
                this.CO2EmissionsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string Fuel {
            get {
                return this.FuelField;
            }
            set {
                this.FuelField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=10)]
        public int Gears {
            get {
                return this.GearsField;
            }
            set {
                this.GearsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string TransmissionCode {
            get {
                return this.TransmissionCodeField;
            }
            set {
                this.TransmissionCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string DTPModelCode {
            get {
                return this.DTPModelCodeField;
            }
            set {
                this.DTPModelCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string DTPMakeCode {
            get {
                return this.DTPMakeCodeField;
            }
            set {
                this.DTPMakeCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string MVRISModelCode {
            get {
                return this.MVRISModelCodeField;
            }
            set {
                this.MVRISModelCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=15)]
        public ImportedFromOutsideEUValues ImportNonEU {
            get {
                return this.ImportNonEUField;
            }
            set {
                this.ImportNonEUField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public string MVRISmakeCode {
            get {
                return this.MVRISmakeCodeField;
            }
            set {
                this.MVRISmakeCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=17)]
        public string DoorPlanLiteral {
            get {
                return this.DoorPlanLiteralField;
            }
            set {
                this.DoorPlanLiteralField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=18)]
        public string WheelPlan {
            get {
                return this.WheelPlanField;
            }
            set {
                this.WheelPlanField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=19)]
        public int GrossWeight {
            get {
                return this.GrossWeightField;
            }
            set {
                this.GrossWeightField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=20)]
        public System.DateTime DateExported {
            get {
                return this.DateExportedField;
            }
            set {
                this.DateExportedField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=21)]
        public System.DateTime DateScrapped {
            get {
                return this.DateScrappedField;
            }
            set {
                this.DateScrappedField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=22)]
        public VinConfirmationFlagValues VINConfirmationFlag {
            get {
                return this.VINConfirmationFlagField;
            }
            set {
                this.VINConfirmationFlagField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=23)]
        public string VINSerialNumber {
            get {
                return this.VINSerialNumberField;
            }
            set {
                this.VINSerialNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=24)]
        public string ABIBrokerNetCode {
            get {
                return this.ABIBrokerNetCodeField;
            }
            set {
                this.ABIBrokerNetCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=25)]
        public string EngineNumber {
            get {
                return this.EngineNumberField;
            }
            set {
                this.EngineNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=26)]
        public string Transmission {
            get {
                return this.TransmissionField;
            }
            set {
                this.TransmissionField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=27)]
        public string Colour {
            get {
                return this.ColourField;
            }
            set {
                this.ColourField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=28)]
        public string Model {
            get {
                return this.ModelField;
            }
            set {
                this.ModelField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=29)]
        public string MakeModel {
            get {
                return this.MakeModelField;
            }
            set {
                this.MakeModelField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=30)]
        public string Make {
            get {
                return this.MakeField;
            }
            set {
                this.MakeField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=31)]
        public ImportedValues Imported {
            get {
                return this.ImportedField;
            }
            set {
                this.ImportedField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=32)]
        public ExportedValues Exported {
            get {
                return this.ExportedField;
            }
            set {
                this.ExportedField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=33)]
        public ScrappedValues Scrapped {
            get {
                return this.ScrappedField;
            }
            set {
                this.ScrappedField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=34)]
        public int YearOfManufacture {
            get {
                return this.YearOfManufactureField;
            }
            set {
                this.YearOfManufactureField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=35)]
        public System.DateTime DateFirstRegistered {
            get {
                return this.DateFirstRegisteredField;
            }
            set {
                this.DateFirstRegisteredField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=36)]
        public string DoorPlan {
            get {
                return this.DoorPlanField;
            }
            set {
                this.DoorPlanField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=37)]
        public int EngineCapacity {
            get {
                return this.EngineCapacityField;
            }
            set {
                this.EngineCapacityField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=38)]
        public System.DateTime DateOfTransaction {
            get {
                return this.DateOfTransactionField;
            }
            set {
                this.DateOfTransactionField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FinanceRecord", Namespace="http://www.automotivemxin.com/")]
    public partial class FinanceRecord : object {
        
        private System.Collections.Generic.List<FinanceDataItem> FinanceDataRecordsField;
        
        private int FinanceDataRecordCountField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public System.Collections.Generic.List<FinanceDataItem> FinanceDataRecords {
            get {
                return this.FinanceDataRecordsField;
            }
            set {
                this.FinanceDataRecordsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int FinanceDataRecordCount {
            get {
                return this.FinanceDataRecordCountField;
            }
            set {
                this.FinanceDataRecordCountField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PlateChanges", Namespace="http://www.automotivemxin.com/")]
    public partial class PlateChanges : object {
        
        private System.Collections.Generic.List<PlateChangeItem> PlateChangesMemberField;
        
        private int PlateChangeCountField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(Name="PlateChanges", EmitDefaultValue=false)]
        public System.Collections.Generic.List<PlateChangeItem> PlateChangesMember {
            get {
                return this.PlateChangesMemberField;
            }
            set {
                this.PlateChangesMemberField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int PlateChangeCount {
            get {
                return this.PlateChangeCountField;
            }
            set {
                this.PlateChangeCountField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConditionDetails", Namespace="http://www.automotivemxin.com/")]
    public partial class ConditionDetails : object {
        
        private System.Collections.Generic.List<ConditionDetailsItem> ConditionDetailsItemsField;
        
        private int ConditionDetailsItemsCountField;
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public System.Collections.Generic.List<ConditionDetailsItem> ConditionDetailsItems {
            get {
                return this.ConditionDetailsItemsField;
            }
            set {
                this.ConditionDetailsItemsField = value;
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int ConditionDetailsItemsCount {
            get {
                return this.ConditionDetailsItemsCountField;
            }
            set {
                this.ConditionDetailsItemsCountField = value;
            }
        }
    }
}

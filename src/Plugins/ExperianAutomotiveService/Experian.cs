namespace ExperianAutomotiveService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class CapTradeValuation : EnumStore {
        
        private int inputMileageField;
        
        private string newRetailPriceCodeField;
        
        private string modelDetailsField;
        
        private string trimDetailsField;
        
        private int nearestMileageField;
        
        private int valueCleanField;
        
        private int valueAvgField;
        
        private int valueBelowAvgField;
        
        private string insuranceGroupField;
        
        private string messageField;
        
        private int cAPInfoReturnFlagField;
        
        private string cAPIDField;
        
        private string blackBookLiveRetailField;
        
        private string blackBookLiveCleanField;
        
        private string blackBookLiveAvgField;
        
        private string blackBookLiveBelowAvgField;
        
        private string blackBookLiveCommentaryField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public int InputMileage {
            get {
                return this.inputMileageField;
            }
            set {
                this.inputMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NewRetailPriceCode {
            get {
                return this.newRetailPriceCodeField;
            }
            set {
                this.newRetailPriceCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string ModelDetails {
            get {
                return this.modelDetailsField;
            }
            set {
                this.modelDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string TrimDetails {
            get {
                return this.trimDetailsField;
            }
            set {
                this.trimDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public int NearestMileage {
            get {
                return this.nearestMileageField;
            }
            set {
                this.nearestMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public int ValueClean {
            get {
                return this.valueCleanField;
            }
            set {
                this.valueCleanField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public int ValueAvg {
            get {
                return this.valueAvgField;
            }
            set {
                this.valueAvgField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public int ValueBelowAvg {
            get {
                return this.valueBelowAvgField;
            }
            set {
                this.valueBelowAvgField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string InsuranceGroup {
            get {
                return this.insuranceGroupField;
            }
            set {
                this.insuranceGroupField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string Message {
            get {
                return this.messageField;
            }
            set {
                this.messageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public int CAPInfoReturnFlag {
            get {
                return this.cAPInfoReturnFlagField;
            }
            set {
                this.cAPInfoReturnFlagField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string CAPID {
            get {
                return this.cAPIDField;
            }
            set {
                this.cAPIDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string BlackBookLiveRetail {
            get {
                return this.blackBookLiveRetailField;
            }
            set {
                this.blackBookLiveRetailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string BlackBookLiveClean {
            get {
                return this.blackBookLiveCleanField;
            }
            set {
                this.blackBookLiveCleanField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string BlackBookLiveAvg {
            get {
                return this.blackBookLiveAvgField;
            }
            set {
                this.blackBookLiveAvgField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string BlackBookLiveBelowAvg {
            get {
                return this.blackBookLiveBelowAvgField;
            }
            set {
                this.blackBookLiveBelowAvgField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string BlackBookLiveCommentary {
            get {
                return this.blackBookLiveCommentaryField;
            }
            set {
                this.blackBookLiveCommentaryField = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class VICDataItems : EnumStore {
        
        private System.DateTime vICDateField;
        
        private VICResultValues vICResultField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime VICDate {
            get {
                return this.vICDateField;
            }
            set {
                this.vICDateField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public VICResultValues VICResult {
            get {
                return this.vICResultField;
            }
            set {
                this.vICResultField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class MCIAMotorcycle : EnumStore {
        
        private string vRMField;
        
        private string vINField;
        
        private ushort assignedVINField;
        
        private string mCRISMakeCodeField;
        
        private string mCRISModelCodeField;
        
        private string dTPMakeCodeField;
        
        private string dTPModelCodeField;
        
        private System.DateTime dateOf1stRegField;
        
        private string makeField;
        
        private string modelField;
        
        private string styleCodeField;
        
        private string styleLiteralShortField;
        
        private string styleLiteralField;
        
        private string engineSizeField;
        
        private string transmissionField;
        
        private string fuelField;
        
        private string colourCodeField;
        
        private string colourLiteralField;
        
        private V55FormTypeValues v55FormTypeCodeField;
        
        private string v55FormTypeLiteralField;
        
        private int yearOfManufactureField;
        
        private string engineNoField;
        
        private VehicleTypeValues vehicleTypeField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VRM {
            get {
                return this.vRMField;
            }
            set {
                this.vRMField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string VIN {
            get {
                return this.vINField;
            }
            set {
                this.vINField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public ushort AssignedVIN {
            get {
                return this.assignedVINField;
            }
            set {
                this.assignedVINField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string MCRISMakeCode {
            get {
                return this.mCRISMakeCodeField;
            }
            set {
                this.mCRISMakeCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string MCRISModelCode {
            get {
                return this.mCRISModelCodeField;
            }
            set {
                this.mCRISModelCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string DTPMakeCode {
            get {
                return this.dTPMakeCodeField;
            }
            set {
                this.dTPMakeCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string DTPModelCode {
            get {
                return this.dTPModelCodeField;
            }
            set {
                this.dTPModelCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public System.DateTime DateOf1stReg {
            get {
                return this.dateOf1stRegField;
            }
            set {
                this.dateOf1stRegField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string Make {
            get {
                return this.makeField;
            }
            set {
                this.makeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string Model {
            get {
                return this.modelField;
            }
            set {
                this.modelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string StyleCode {
            get {
                return this.styleCodeField;
            }
            set {
                this.styleCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string StyleLiteralShort {
            get {
                return this.styleLiteralShortField;
            }
            set {
                this.styleLiteralShortField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string StyleLiteral {
            get {
                return this.styleLiteralField;
            }
            set {
                this.styleLiteralField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string EngineSize {
            get {
                return this.engineSizeField;
            }
            set {
                this.engineSizeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string Transmission {
            get {
                return this.transmissionField;
            }
            set {
                this.transmissionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string Fuel {
            get {
                return this.fuelField;
            }
            set {
                this.fuelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string ColourCode {
            get {
                return this.colourCodeField;
            }
            set {
                this.colourCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string ColourLiteral {
            get {
                return this.colourLiteralField;
            }
            set {
                this.colourLiteralField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=18)]
        public V55FormTypeValues V55FormTypeCode {
            get {
                return this.v55FormTypeCodeField;
            }
            set {
                this.v55FormTypeCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=19)]
        public string V55FormTypeLiteral {
            get {
                return this.v55FormTypeLiteralField;
            }
            set {
                this.v55FormTypeLiteralField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=20)]
        public int YearOfManufacture {
            get {
                return this.yearOfManufactureField;
            }
            set {
                this.yearOfManufactureField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=21)]
        public string EngineNo {
            get {
                return this.engineNoField;
            }
            set {
                this.engineNoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=22)]
        public VehicleTypeValues VehicleType {
            get {
                return this.vehicleTypeField;
            }
            set {
                this.vehicleTypeField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleRegistration : EnumStore {
        
        private string vRMField;
        
        private string vehicleCategoryField;
        
        private int seatingCapacityField;
        
        private int maxPermissibleMassField;
        
        private System.DateTime uKDateFirstRegisteredField;
        
        private string gBVRMField;
        
        private string nIVRMField;
        
        private bool vehicleUsedBeforeFirstRegistrationField;
        
        private string cO2EmissionsField;
        
        private string fuelField;
        
        private int gearsField;
        
        private string transmissionCodeField;
        
        private string dTPModelCodeField;
        
        private string dTPMakeCodeField;
        
        private string mVRISModelCodeField;
        
        private ImportedFromOutsideEUValues importNonEUField;
        
        private string mVRISmakeCodeField;
        
        private string doorPlanLiteralField;
        
        private string wheelPlanField;
        
        private int grossWeightField;
        
        private System.DateTime dateExportedField;
        
        private System.DateTime dateScrappedField;
        
        private VinConfirmationFlagValues vINConfirmationFlagField;
        
        private string vINSerialNumberField;
        
        private string aBIBrokerNetCodeField;
        
        private string engineNumberField;
        
        private string transmissionField;
        
        private string colourField;
        
        private string modelField;
        
        private string makeModelField;
        
        private string makeField;
        
        private ImportedValues importedField;
        
        private ExportedValues exportedField;
        
        private ScrappedValues scrappedField;
        
        private int yearOfManufactureField;
        
        private System.DateTime dateFirstRegisteredField;
        
        private string doorPlanField;
        
        private int engineCapacityField;
        
        private System.DateTime dateOfTransactionField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VRM {
            get {
                return this.vRMField;
            }
            set {
                this.vRMField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string VehicleCategory {
            get {
                return this.vehicleCategoryField;
            }
            set {
                this.vehicleCategoryField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int SeatingCapacity {
            get {
                return this.seatingCapacityField;
            }
            set {
                this.seatingCapacityField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int MaxPermissibleMass {
            get {
                return this.maxPermissibleMassField;
            }
            set {
                this.maxPermissibleMassField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public System.DateTime UKDateFirstRegistered {
            get {
                return this.uKDateFirstRegisteredField;
            }
            set {
                this.uKDateFirstRegisteredField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string GBVRM {
            get {
                return this.gBVRMField;
            }
            set {
                this.gBVRMField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string NIVRM {
            get {
                return this.nIVRMField;
            }
            set {
                this.nIVRMField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public bool VehicleUsedBeforeFirstRegistration {
            get {
                return this.vehicleUsedBeforeFirstRegistrationField;
            }
            set {
                this.vehicleUsedBeforeFirstRegistrationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string CO2Emissions {
            get {
                return this.cO2EmissionsField;
            }
            set {
                this.cO2EmissionsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string Fuel {
            get {
                return this.fuelField;
            }
            set {
                this.fuelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public int Gears {
            get {
                return this.gearsField;
            }
            set {
                this.gearsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string TransmissionCode {
            get {
                return this.transmissionCodeField;
            }
            set {
                this.transmissionCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string DTPModelCode {
            get {
                return this.dTPModelCodeField;
            }
            set {
                this.dTPModelCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string DTPMakeCode {
            get {
                return this.dTPMakeCodeField;
            }
            set {
                this.dTPMakeCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string MVRISModelCode {
            get {
                return this.mVRISModelCodeField;
            }
            set {
                this.mVRISModelCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public ImportedFromOutsideEUValues ImportNonEU {
            get {
                return this.importNonEUField;
            }
            set {
                this.importNonEUField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string MVRISmakeCode {
            get {
                return this.mVRISmakeCodeField;
            }
            set {
                this.mVRISmakeCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string DoorPlanLiteral {
            get {
                return this.doorPlanLiteralField;
            }
            set {
                this.doorPlanLiteralField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=18)]
        public string WheelPlan {
            get {
                return this.wheelPlanField;
            }
            set {
                this.wheelPlanField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=19)]
        public int GrossWeight {
            get {
                return this.grossWeightField;
            }
            set {
                this.grossWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=20)]
        public System.DateTime DateExported {
            get {
                return this.dateExportedField;
            }
            set {
                this.dateExportedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=21)]
        public System.DateTime DateScrapped {
            get {
                return this.dateScrappedField;
            }
            set {
                this.dateScrappedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=22)]
        public VinConfirmationFlagValues VINConfirmationFlag {
            get {
                return this.vINConfirmationFlagField;
            }
            set {
                this.vINConfirmationFlagField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=23)]
        public string VINSerialNumber {
            get {
                return this.vINSerialNumberField;
            }
            set {
                this.vINSerialNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=24)]
        public string ABIBrokerNetCode {
            get {
                return this.aBIBrokerNetCodeField;
            }
            set {
                this.aBIBrokerNetCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=25)]
        public string EngineNumber {
            get {
                return this.engineNumberField;
            }
            set {
                this.engineNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=26)]
        public string Transmission {
            get {
                return this.transmissionField;
            }
            set {
                this.transmissionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=27)]
        public string Colour {
            get {
                return this.colourField;
            }
            set {
                this.colourField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=28)]
        public string Model {
            get {
                return this.modelField;
            }
            set {
                this.modelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=29)]
        public string MakeModel {
            get {
                return this.makeModelField;
            }
            set {
                this.makeModelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=30)]
        public string Make {
            get {
                return this.makeField;
            }
            set {
                this.makeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=31)]
        public ImportedValues Imported {
            get {
                return this.importedField;
            }
            set {
                this.importedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=32)]
        public ExportedValues Exported {
            get {
                return this.exportedField;
            }
            set {
                this.exportedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=33)]
        public ScrappedValues Scrapped {
            get {
                return this.scrappedField;
            }
            set {
                this.scrappedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=34)]
        public int YearOfManufacture {
            get {
                return this.yearOfManufactureField;
            }
            set {
                this.yearOfManufactureField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=35)]
        public System.DateTime DateFirstRegistered {
            get {
                return this.dateFirstRegisteredField;
            }
            set {
                this.dateFirstRegisteredField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=36)]
        public string DoorPlan {
            get {
                return this.doorPlanField;
            }
            set {
                this.doorPlanField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=37)]
        public int EngineCapacity {
            get {
                return this.engineCapacityField;
            }
            set {
                this.engineCapacityField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=38)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class WeightAndDimension {
        
        private string versionNumberField;
        
        private string bodyShapeField;
        
        private string grossCombinedWeightField;
        
        private string grossTrainWeightField;
        
        private string grossVehicleWeightField;
        
        private string heightField;
        
        private string kerbWeightField;
        
        private string carLengthField;
        
        private string loadLengthField;
        
        private string numberOfAxlesField;
        
        private string numberOfSeatsField;
        
        private string payloadVolumeField;
        
        private string payloadWeightField;
        
        private string rigidArticField;
        
        private string unladenWeightField;
        
        private string wheelBaseField;
        
        private string widthField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VersionNumber {
            get {
                return this.versionNumberField;
            }
            set {
                this.versionNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string BodyShape {
            get {
                return this.bodyShapeField;
            }
            set {
                this.bodyShapeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string GrossCombinedWeight {
            get {
                return this.grossCombinedWeightField;
            }
            set {
                this.grossCombinedWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string GrossTrainWeight {
            get {
                return this.grossTrainWeightField;
            }
            set {
                this.grossTrainWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string GrossVehicleWeight {
            get {
                return this.grossVehicleWeightField;
            }
            set {
                this.grossVehicleWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string Height {
            get {
                return this.heightField;
            }
            set {
                this.heightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string KerbWeight {
            get {
                return this.kerbWeightField;
            }
            set {
                this.kerbWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string CarLength {
            get {
                return this.carLengthField;
            }
            set {
                this.carLengthField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string LoadLength {
            get {
                return this.loadLengthField;
            }
            set {
                this.loadLengthField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string NumberOfAxles {
            get {
                return this.numberOfAxlesField;
            }
            set {
                this.numberOfAxlesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string NumberOfSeats {
            get {
                return this.numberOfSeatsField;
            }
            set {
                this.numberOfSeatsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string PayloadVolume {
            get {
                return this.payloadVolumeField;
            }
            set {
                this.payloadVolumeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string PayloadWeight {
            get {
                return this.payloadWeightField;
            }
            set {
                this.payloadWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string RigidArtic {
            get {
                return this.rigidArticField;
            }
            set {
                this.rigidArticField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string UnladenWeight {
            get {
                return this.unladenWeightField;
            }
            set {
                this.unladenWeightField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string WheelBase {
            get {
                return this.wheelBaseField;
            }
            set {
                this.wheelBaseField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string Width {
            get {
                return this.widthField;
            }
            set {
                this.widthField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThrough()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class EngineAndTechnical {
        
        private string versionNumberField;
        
        private string drivingAxleField;
        
        private string powerDeliveryField;
        
        private string typeApprovalCategoryField;
        
        private string primaryFuelFlagField;
        
        private string engineDescriptionField;
        
        private string engineLocationField;
        
        private string engineMakeField;
        
        private string euroStatusField;
        
        private string boreField;
        
        private string strokeField;
        
        private string aspirationField;
        
        private string cylinderArrangementField;
        
        private string numberOfCylindersField;
        
        private string valvesPerCylinderField;
        
        private string valveGearField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VersionNumber {
            get {
                return this.versionNumberField;
            }
            set {
                this.versionNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string DrivingAxle {
            get {
                return this.drivingAxleField;
            }
            set {
                this.drivingAxleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string PowerDelivery {
            get {
                return this.powerDeliveryField;
            }
            set {
                this.powerDeliveryField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string TypeApprovalCategory {
            get {
                return this.typeApprovalCategoryField;
            }
            set {
                this.typeApprovalCategoryField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string PrimaryFuelFlag {
            get {
                return this.primaryFuelFlagField;
            }
            set {
                this.primaryFuelFlagField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string EngineDescription {
            get {
                return this.engineDescriptionField;
            }
            set {
                this.engineDescriptionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string EngineLocation {
            get {
                return this.engineLocationField;
            }
            set {
                this.engineLocationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string EngineMake {
            get {
                return this.engineMakeField;
            }
            set {
                this.engineMakeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string EuroStatus {
            get {
                return this.euroStatusField;
            }
            set {
                this.euroStatusField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string Bore {
            get {
                return this.boreField;
            }
            set {
                this.boreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string Stroke {
            get {
                return this.strokeField;
            }
            set {
                this.strokeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string Aspiration {
            get {
                return this.aspirationField;
            }
            set {
                this.aspirationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string CylinderArrangement {
            get {
                return this.cylinderArrangementField;
            }
            set {
                this.cylinderArrangementField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string NumberOfCylinders {
            get {
                return this.numberOfCylindersField;
            }
            set {
                this.numberOfCylindersField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string ValvesPerCylinder {
            get {
                return this.valvesPerCylinderField;
            }
            set {
                this.valvesPerCylinderField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string ValveGear {
            get {
                return this.valveGearField;
            }
            set {
                this.valveGearField = value;
            }
        }
    }
}

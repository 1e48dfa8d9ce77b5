namespace ExperianAutomotiveService {

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class PerformanceAndConsumption {
        
        private string versionNumberField;
        
        private string powerBhpField;
        
        private string powerKwField;
        
        private string powerRpmField;
        
        private string torqueFtField;
        
        private string torqueNmField;
        
        private string torqueRpmField;
        
        private string co2Field;
        
        private string urbanColdMpgField;
        
        private string extraUrbanMpgField;
        
        private string combinedMpgField;
        
        private string urbanColdLkmField;
        
        private string extraUrbanLkmField;
        
        private string combinedLkmField;
        
        private string maxSpeedMphField;
        
        private string maxSpeedKphField;
        
        private string accelerationMphField;
        
        private string accelerationKphField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VersionNumber {
            get {
                return this.versionNumberField;
            }
            set {
                this.versionNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string PowerBhp {
            get {
                return this.powerBhpField;
            }
            set {
                this.powerBhpField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string PowerKw {
            get {
                return this.powerKwField;
            }
            set {
                this.powerKwField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string PowerRpm {
            get {
                return this.powerRpmField;
            }
            set {
                this.powerRpmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string TorqueFt {
            get {
                return this.torqueFtField;
            }
            set {
                this.torqueFtField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string TorqueNm {
            get {
                return this.torqueNmField;
            }
            set {
                this.torqueNmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string TorqueRpm {
            get {
                return this.torqueRpmField;
            }
            set {
                this.torqueRpmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string Co2 {
            get {
                return this.co2Field;
            }
            set {
                this.co2Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string UrbanColdMpg {
            get {
                return this.urbanColdMpgField;
            }
            set {
                this.urbanColdMpgField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string ExtraUrbanMpg {
            get {
                return this.extraUrbanMpgField;
            }
            set {
                this.extraUrbanMpgField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string CombinedMpg {
            get {
                return this.combinedMpgField;
            }
            set {
                this.combinedMpgField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string UrbanColdLkm {
            get {
                return this.urbanColdLkmField;
            }
            set {
                this.urbanColdLkmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string ExtraUrbanLkm {
            get {
                return this.extraUrbanLkmField;
            }
            set {
                this.extraUrbanLkmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string CombinedLkm {
            get {
                return this.combinedLkmField;
            }
            set {
                this.combinedLkmField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string MaxSpeedMph {
            get {
                return this.maxSpeedMphField;
            }
            set {
                this.maxSpeedMphField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string MaxSpeedKph {
            get {
                return this.maxSpeedKphField;
            }
            set {
                this.maxSpeedKphField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string AccelerationMph {
            get {
                return this.accelerationMphField;
            }
            set {
                this.accelerationMphField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string AccelerationKph {
            get {
                return this.accelerationKphField;
            }
            set {
                this.accelerationKphField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class AdditionalSmmt {
        
        private string versionNumberField;
        
        private string marketSectorCodeField;
        
        private string marqueField;
        
        private string rangeField;
        
        private string seriesField;
        
        private string nominalEngineCapacityField;
        
        private string modelVariantField;
        
        private string countryOfOriginField;
        
        private string numberOfDoorsField;
        
        private string bodyStyleField;
        
        private string cabTypeField;
        
        private string transmissionField;
        
        private string numberOfGearsField;
        
        private string fuelTypeField;
        
        private string marqueCodeField;
        
        private string modelCodeField;
        
        private string driveTypeField;
        
        private string sysSetupDateField;
        
        private string terminateDateField;
        
        private string engineCapacityField;
        
        private string visibilityDateField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string VersionNumber {
            get {
                return this.versionNumberField;
            }
            set {
                this.versionNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string MarketSectorCode {
            get {
                return this.marketSectorCodeField;
            }
            set {
                this.marketSectorCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Marque {
            get {
                return this.marqueField;
            }
            set {
                this.marqueField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string Range {
            get {
                return this.rangeField;
            }
            set {
                this.rangeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Series {
            get {
                return this.seriesField;
            }
            set {
                this.seriesField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string NominalEngineCapacity {
            get {
                return this.nominalEngineCapacityField;
            }
            set {
                this.nominalEngineCapacityField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string ModelVariant {
            get {
                return this.modelVariantField;
            }
            set {
                this.modelVariantField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string CountryOfOrigin {
            get {
                return this.countryOfOriginField;
            }
            set {
                this.countryOfOriginField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string NumberOfDoors {
            get {
                return this.numberOfDoorsField;
            }
            set {
                this.numberOfDoorsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string BodyStyle {
            get {
                return this.bodyStyleField;
            }
            set {
                this.bodyStyleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string CabType {
            get {
                return this.cabTypeField;
            }
            set {
                this.cabTypeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string Transmission {
            get {
                return this.transmissionField;
            }
            set {
                this.transmissionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string NumberOfGears {
            get {
                return this.numberOfGearsField;
            }
            set {
                this.numberOfGearsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string FuelType {
            get {
                return this.fuelTypeField;
            }
            set {
                this.fuelTypeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string MarqueCode {
            get {
                return this.marqueCodeField;
            }
            set {
                this.marqueCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string ModelCode {
            get {
                return this.modelCodeField;
            }
            set {
                this.modelCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string DriveType {
            get {
                return this.driveTypeField;
            }
            set {
                this.driveTypeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string SysSetupDate {
            get {
                return this.sysSetupDateField;
            }
            set {
                this.sysSetupDateField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=18)]
        public string TerminateDate {
            get {
                return this.terminateDateField;
            }
            set {
                this.terminateDateField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=19)]
        public string EngineCapacity {
            get {
                return this.engineCapacityField;
            }
            set {
                this.engineCapacityField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=20)]
        public string VisibilityDate {
            get {
                return this.visibilityDateField;
            }
            set {
                this.visibilityDateField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleExiseDuty {
        
        private string cO2BandField;
        
        private string cO2EmissionsField;
        
        private string vEDBandField;
        
        private string vED12MonthsField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CO2Band {
            get {
                return this.cO2BandField;
            }
            set {
                this.cO2BandField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CO2Emissions {
            get {
                return this.cO2EmissionsField;
            }
            set {
                this.cO2EmissionsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string VEDBand {
            get {
                return this.vEDBandField;
            }
            set {
                this.vEDBandField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string VED12Months {
            get {
                return this.vED12MonthsField;
            }
            set {
                this.vED12MonthsField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleIDCheck {
        
        private VICDataItems[] vehicleIDCheck1Field;
        
        private int vICCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute("VehicleIDCheck", Order=0)]
        public VICDataItems[] VehicleIDCheck1 {
            get {
                return this.vehicleIDCheck1Field;
            }
            set {
                this.vehicleIDCheck1Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int VICCount {
            get {
                return this.vICCountField;
            }
            set {
                this.vICCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class V5CCertificate {
        
        private System.DateTime certificateDateField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime CertificateDate {
            get {
                return this.certificateDateField;
            }
            set {
                this.certificateDateField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class VehicleRegCerts {
        
        private V5CCertificate[] vehicleRegCerts1Field;
        
        private int vehicleRegCertCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute("VehicleRegCerts", Order=0)]
        public V5CCertificate[] VehicleRegCerts1 {
            get {
                return this.vehicleRegCerts1Field;
            }
            set {
                this.vehicleRegCerts1Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int VehicleRegCertCount {
            get {
                return this.vehicleRegCertCountField;
            }
            set {
                this.vehicleRegCertCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class DVLASMMT {
        
        private string sMMTMakeField;
        
        private string sMMTRangeField;
        
        private string sMMTMVRISMakeCodeField;
        
        private string sMMTMVRISModelCodeField;
        
        private string sMMTTrimField;
        
        private string dVLAMakeField;
        
        private string dVLAModelField;
        
        private string dVLAMakeCodeField;
        
        private string dVLAModelCodeField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string SMMTMake {
            get {
                return this.sMMTMakeField;
            }
            set {
                this.sMMTMakeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string SMMTRange {
            get {
                return this.sMMTRangeField;
            }
            set {
                this.sMMTRangeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string SMMTMVRISMakeCode {
            get {
                return this.sMMTMVRISMakeCodeField;
            }
            set {
                this.sMMTMVRISMakeCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string SMMTMVRISModelCode {
            get {
                return this.sMMTMVRISModelCodeField;
            }
            set {
                this.sMMTMVRISModelCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string SMMTTrim {
            get {
                return this.sMMTTrimField;
            }
            set {
                this.sMMTTrimField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string DVLAMake {
            get {
                return this.dVLAMakeField;
            }
            set {
                this.dVLAMakeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string DVLAModel {
            get {
                return this.dVLAModelField;
            }
            set {
                this.dVLAModelField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string DVLAMakeCode {
            get {
                return this.dVLAMakeCodeField;
            }
            set {
                this.dVLAMakeCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string DVLAModelCode {
            get {
                return this.dVLAModelCodeField;
            }
            set {
                this.dVLAModelCodeField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class PreviousSearchItem {
        
        private System.DateTime dateOfTransactionField;
        
        private string timeOfTransactionField;
        
        private string typeOfBusinessField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TimeOfTransaction {
            get {
                return this.timeOfTransactionField;
            }
            set {
                this.timeOfTransactionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string TypeOfBusiness {
            get {
                return this.typeOfBusinessField;
            }
            set {
                this.typeOfBusinessField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class PreviousSearches {
        
        private PreviousSearchItem[] searchItemsField;
        
        private int searchItemsCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public PreviousSearchItem[] SearchItems {
            get {
                return this.searchItemsField;
            }
            set {
                this.searchItemsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int SearchItemsCount {
            get {
                return this.searchItemsCountField;
            }
            set {
                this.searchItemsCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ColourChangesDataItem {
        
        private System.DateTime dateOfTransactionField;
        
        private int numberOfPreviousColoursField;
        
        private System.DateTime dateOfLastColourChangeField;
        
        private string lastColourField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int NumberOfPreviousColours {
            get {
                return this.numberOfPreviousColoursField;
            }
            set {
                this.numberOfPreviousColoursField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public System.DateTime DateOfLastColourChange {
            get {
                return this.dateOfLastColourChangeField;
            }
            set {
                this.dateOfLastColourChangeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string LastColour {
            get {
                return this.lastColourField;
            }
            set {
                this.lastColourField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ColourChanges {
        
        private ColourChangesDataItem[] colourChanges1Field;
        
        private int colourChangeCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute("ColourChanges", Order=0)]
        public ColourChangesDataItem[] ColourChanges1 {
            get {
                return this.colourChanges1Field;
            }
            set {
                this.colourChanges1Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int ColourChangeCount {
            get {
                return this.colourChangeCountField;
            }
            set {
                this.colourChangeCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class KeeperChangesDataItem {
        
        private System.DateTime dateOfTransactionField;
        
        private int numberOfPreviousKeepersField;
        
        private System.DateTime dateOfLastKeeperChangeField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int NumberOfPreviousKeepers {
            get {
                return this.numberOfPreviousKeepersField;
            }
            set {
                this.numberOfPreviousKeepersField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public System.DateTime DateOfLastKeeperChange {
            get {
                return this.dateOfLastKeeperChangeField;
            }
            set {
                this.dateOfLastKeeperChangeField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class KeeperChanges {
        
        private KeeperChangesDataItem[] keeperChanges1Field;
        
        private int keeperChangesCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute("KeeperChanges", Order=0)]
        public KeeperChangesDataItem[] KeeperChanges1 {
            get {
                return this.keeperChanges1Field;
            }
            set {
                this.keeperChanges1Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int KeeperChangesCount {
            get {
                return this.keeperChangesCountField;
            }
            set {
                this.keeperChangesCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class HighRiskDataItem {
        
        private System.DateTime dateOfTransactionField;
        
        private System.DateTime dateOfInterestField;
        
        private int registrationPeriodField;
        
        private string highRiskTypeField;
        
        private string extraInfoField;
        
        private string companyNameField;
        
        private string contactNumberField;
        
        private string contactReferenceField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public System.DateTime DateOfInterest {
            get {
                return this.dateOfInterestField;
            }
            set {
                this.dateOfInterestField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int RegistrationPeriod {
            get {
                return this.registrationPeriodField;
            }
            set {
                this.registrationPeriodField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string HighRiskType {
            get {
                return this.highRiskTypeField;
            }
            set {
                this.highRiskTypeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string ExtraInfo {
            get {
                return this.extraInfoField;
            }
            set {
                this.extraInfoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string CompanyName {
            get {
                return this.companyNameField;
            }
            set {
                this.companyNameField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string ContactNumber {
            get {
                return this.contactNumberField;
            }
            set {
                this.contactNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string ContactReference {
            get {
                return this.contactReferenceField;
            }
            set {
                this.contactReferenceField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class HighRisk {
        
        private HighRiskDataItem[] highRiskItemsField;
        
        private int highRiskCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public HighRiskDataItem[] HighRiskItems {
            get {
                return this.highRiskItemsField;
            }
            set {
                this.highRiskItemsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int HighRiskCount {
            get {
                return this.highRiskCountField;
            }
            set {
                this.highRiskCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class StolenVehicle {
        
        private string contactNumberField;
        
        private string forceField;
        
        private string statusField;
        
        private System.DateTime creationdateField;
        
        private System.DateTime dateOfTransactionField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ContactNumber {
            get {
                return this.contactNumberField;
            }
            set {
                this.contactNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Force {
            get {
                return this.forceField;
            }
            set {
                this.forceField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Status {
            get {
                return this.statusField;
            }
            set {
                this.statusField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public System.DateTime Creationdate {
            get {
                return this.creationdateField;
            }
            set {
                this.creationdateField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ConditionDetailsItem {
        
        private System.DateTime dateRemovedField;
        
        private ushort theftIndicatorField;
        
        private string insurerBranchField;
        
        private string insurerCodeField;
        
        private string modelField;
        
        private string makeField;
        
        private ushort lossTypeField;
        
        private string claimNumberField;
        
        private string contactNumberField;
        
        private string insurerNameField;
        
        private System.DateTime mIAFTRENTRYDATEField;
        
        private string theftIndicatorLiteralField;
        
        private string statusField;
        
        private System.DateTime lossDateField;
        
        private System.DateTime dateOfTransactionField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateRemoved {
            get {
                return this.dateRemovedField;
            }
            set {
                this.dateRemovedField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public ushort TheftIndicator {
            get {
                return this.theftIndicatorField;
            }
            set {
                this.theftIndicatorField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string InsurerBranch {
            get {
                return this.insurerBranchField;
            }
            set {
                this.insurerBranchField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string InsurerCode {
            get {
                return this.insurerCodeField;
            }
            set {
                this.insurerCodeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Model {
            get {
                return this.modelField;
            }
            set {
                this.modelField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string Make {
            get {
                return this.makeField;
            }
            set {
                this.makeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public ushort LossType {
            get {
                return this.lossTypeField;
            }
            set {
                this.lossTypeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string ClaimNumber {
            get {
                return this.claimNumberField;
            }
            set {
                this.claimNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string ContactNumber {
            get {
                return this.contactNumberField;
            }
            set {
                this.contactNumberField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string InsurerName {
            get {
                return this.insurerNameField;
            }
            set {
                this.insurerNameField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public System.DateTime MIAFTRENTRYDATE {
            get {
                return this.mIAFTRENTRYDATEField;
            }
            set {
                this.mIAFTRENTRYDATEField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string TheftIndicatorLiteral {
            get {
                return this.theftIndicatorLiteralField;
            }
            set {
                this.theftIndicatorLiteralField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string Status {
            get {
                return this.statusField;
            }
            set {
                this.statusField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public System.DateTime LossDate {
            get {
                return this.lossDateField;
            }
            set {
                this.lossDateField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public System.DateTime DateOfTransaction {
            get {
                return this.dateOfTransactionField;
            }
            set {
                this.dateOfTransactionField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ConditionDetails {
        
        private ConditionDetailsItem[] conditionDetailsItemsField;
        
        private int conditionDetailsItemsCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public ConditionDetailsItem[] ConditionDetailsItems {
            get {
                return this.conditionDetailsItemsField;
            }
            set {
                this.conditionDetailsItemsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int ConditionDetailsItemsCount {
            get {
                return this.conditionDetailsItemsCountField;
            }
            set {
                this.conditionDetailsItemsCountField = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class PlateChanges {
        
        private PlateChangeItem[] plateChanges1Field;
        
        private int plateChangeCountField;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlArrayAttribute("PlateChanges", Order=0)]
        public PlateChangeItem[] PlateChanges1 {
            get {
                return this.plateChanges1Field;
            }
            set {
                this.plateChanges1Field = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int PlateChangeCount {
            get {
                return this.plateChangeCountField;
            }
            set {
                this.plateChangeCountField = value;
            }
        }
    }
}

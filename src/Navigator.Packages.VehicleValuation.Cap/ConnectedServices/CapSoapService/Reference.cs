namespace Navigator.Packages.VehicleValuation.Cap.ConnectedServices.CapSoapService {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class VRMValuationResult {
        
        private bool successField;
        
        private VRMLookupResult vRMLookupField;
        
        private ValuationResult valuationField;
        
        private bool mileageOutOfBoundsField;
        
        private SEResult standardEquipmentField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public VRMLookupResult VRMLookup {
            get {
                return this.vRMLookupField;
            }
            set {
                this.vRMLookupField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public ValuationResult Valuation {
            get {
                return this.valuationField;
            }
            set {
                this.valuationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool MileageOutOfBounds {
            get {
                return this.mileageOutOfBoundsField;
            }
            set {
                this.mileageOutOfBoundsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public SEResult StandardEquipment {
            get {
                return this.standardEquipmentField;
            }
            set {
                this.standardEquipmentField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class VRMLookupResult {
        
        private bool successField;
        
        private bool vehicleFoundField;
        
        private string databaseField;
        
        private int cAPIDField;
        
        private string cAPcodeField;
        
        private string cAPManField;
        
        private string cAPRangeField;
        
        private string cAPModField;
        
        private string cAPDerField;
        
        private int modIntroducedField;
        
        private int modDiscontinuedField;
        
        private System.DateTime derIntroducedField;
        
        private System.DateTime derDiscontinuedField;
        
        private string failReasonField;
        
        private System.DateTime registeredDateField;
        
        private string vinNumberField;
        
        private string engineNumberField;
        
        private string colourField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool VehicleFound {
            get {
                return this.vehicleFoundField;
            }
            set {
                this.vehicleFoundField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Database {
            get {
                return this.databaseField;
            }
            set {
                this.databaseField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int CAPID {
            get {
                return this.cAPIDField;
            }
            set {
                this.cAPIDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string CAPcode {
            get {
                return this.cAPcodeField;
            }
            set {
                this.cAPcodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string CAPMan {
            get {
                return this.cAPManField;
            }
            set {
                this.cAPManField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string CAPRange {
            get {
                return this.cAPRangeField;
            }
            set {
                this.cAPRangeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string CAPMod {
            get {
                return this.cAPModField;
            }
            set {
                this.cAPModField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string CAPDer {
            get {
                return this.cAPDerField;
            }
            set {
                this.cAPDerField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public int ModIntroduced {
            get {
                return this.modIntroducedField;
            }
            set {
                this.modIntroducedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public int ModDiscontinued {
            get {
                return this.modDiscontinuedField;
            }
            set {
                this.modDiscontinuedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public System.DateTime DerIntroduced {
            get {
                return this.derIntroducedField;
            }
            set {
                this.derIntroducedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public System.DateTime DerDiscontinued {
            get {
                return this.derDiscontinuedField;
            }
            set {
                this.derDiscontinuedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public System.DateTime RegisteredDate {
            get {
                return this.registeredDateField;
            }
            set {
                this.registeredDateField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string VinNumber {
            get {
                return this.vinNumberField;
            }
            set {
                this.vinNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string EngineNumber {
            get {
                return this.engineNumberField;
            }
            set {
                this.engineNumberField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string Colour {
            get {
                return this.colourField;
            }
            set {
                this.colourField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class AuditMonth {
        
        private System.DateTime dateFromField;
        
        private System.DateTime dateToField;
        
        private int valuations_ReturnedField;
        
        private int sE_ReturnedField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public System.DateTime DateFrom {
            get {
                return this.dateFromField;
            }
            set {
                this.dateFromField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public System.DateTime DateTo {
            get {
                return this.dateToField;
            }
            set {
                this.dateToField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int Valuations_Returned {
            get {
                return this.valuations_ReturnedField;
            }
            set {
                this.valuations_ReturnedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int SE_Returned {
            get {
                return this.sE_ReturnedField;
            }
            set {
                this.sE_ReturnedField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class AuditResult {
        
        private bool successField;
        
        private System.DateTime dateFromField;
        
        private System.DateTime dateToField;
        
        private int total_Valuations_ReturnedField;
        
        private int total_SE_ReturnedField;
        
        private AuditMonth[] monthDataField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public System.DateTime DateFrom {
            get {
                return this.dateFromField;
            }
            set {
                this.dateFromField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public System.DateTime DateTo {
            get {
                return this.dateToField;
            }
            set {
                this.dateToField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int Total_Valuations_Returned {
            get {
                return this.total_Valuations_ReturnedField;
            }
            set {
                this.total_Valuations_ReturnedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public int Total_SE_Returned {
            get {
                return this.total_SE_ReturnedField;
            }
            set {
                this.total_SE_ReturnedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=5)]
        public AuditMonth[] MonthData {
            get {
                return this.monthDataField;
            }
            set {
                this.monthDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class CAPIDLookupResult {
        
        private bool successField;
        
        private bool iDFoundField;
        
        private string databaseField;
        
        private int cAPIDField;
        
        private string cAPcodeField;
        
        private string cAPManField;
        
        private string cAPRangeField;
        
        private string cAPModField;
        
        private string cAPDerField;
        
        private int modIntroducedField;
        
        private int modDiscontinuedField;
        
        private System.DateTime derIntroducedField;
        
        private System.DateTime derDiscontinuedField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool IDFound {
            get {
                return this.iDFoundField;
            }
            set {
                this.iDFoundField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Database {
            get {
                return this.databaseField;
            }
            set {
                this.databaseField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int CAPID {
            get {
                return this.cAPIDField;
            }
            set {
                this.cAPIDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string CAPcode {
            get {
                return this.cAPcodeField;
            }
            set {
                this.cAPcodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string CAPMan {
            get {
                return this.cAPManField;
            }
            set {
                this.cAPManField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string CAPRange {
            get {
                return this.cAPRangeField;
            }
            set {
                this.cAPRangeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string CAPMod {
            get {
                return this.cAPModField;
            }
            set {
                this.cAPModField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string CAPDer {
            get {
                return this.cAPDerField;
            }
            set {
                this.cAPDerField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public int ModIntroduced {
            get {
                return this.modIntroducedField;
            }
            set {
                this.modIntroducedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public int ModDiscontinued {
            get {
                return this.modDiscontinuedField;
            }
            set {
                this.modDiscontinuedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public System.DateTime DerIntroduced {
            get {
                return this.derIntroducedField;
            }
            set {
                this.derIntroducedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public System.DateTime DerDiscontinued {
            get {
                return this.derDiscontinuedField;
            }
            set {
                this.derDiscontinuedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class CAPIDValuationResult {
        
        private bool successField;
        
        private CAPIDLookupResult cAPIDLookupField;
        
        private ValuationResult valuationField;
        
        private bool mileageOutOfBoundsField;
        
        private SEResult standardEquipmentField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public CAPIDLookupResult CAPIDLookup {
            get {
                return this.cAPIDLookupField;
            }
            set {
                this.cAPIDLookupField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public ValuationResult Valuation {
            get {
                return this.valuationField;
            }
            set {
                this.valuationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool MileageOutOfBounds {
            get {
                return this.mileageOutOfBoundsField;
            }
            set {
                this.mileageOutOfBoundsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public SEResult StandardEquipment {
            get {
                return this.standardEquipmentField;
            }
            set {
                this.standardEquipmentField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class ValuationResult {
        
        private bool successField;
        
        private bool valuationDateMatchField;
        
        private int valuationMileageField;
        
        private int retailField;
        
        private int cleanField;
        
        private int averageField;
        
        private int belowField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool ValuationDateMatch {
            get {
                return this.valuationDateMatchField;
            }
            set {
                this.valuationDateMatchField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int ValuationMileage {
            get {
                return this.valuationMileageField;
            }
            set {
                this.valuationMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int Retail {
            get {
                return this.retailField;
            }
            set {
                this.retailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public int Clean {
            get {
                return this.cleanField;
            }
            set {
                this.cleanField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public int Average {
            get {
                return this.averageField;
            }
            set {
                this.averageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public int Below {
            get {
                return this.belowField;
            }
            set {
                this.belowField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class SEResult {
        
        private bool successField;
        
        private bool equipmentDateMatchField;
        
        private SEDataItem[] sEDataField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool EquipmentDateMatch {
            get {
                return this.equipmentDateMatchField;
            }
            set {
                this.equipmentDateMatchField = value;
            }
        }
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=2)]
        public SEDataItem[] SEData {
            get {
                return this.sEDataField;
            }
            set {
                this.sEDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class SEDataItem {
        
        private int sECodeField;
        
        private string sEDescriptionField;
        
        private string sECategoryField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public int SECode {
            get {
                return this.sECodeField;
            }
            set {
                this.sECodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string SEDescription {
            get {
                return this.sEDescriptionField;
            }
            set {
                this.sEDescriptionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string SECategory {
            get {
                return this.sECategoryField;
            }
            set {
                this.sECategoryField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class InternetValuationResult {
        
        private bool successField;
        
        private bool valuationDateMatchField;
        
        private int valuationMileageField;
        
        private int retailHighField;
        
        private int retailLowField;
        
        private int cleanHighField;
        
        private int cleanLowField;
        
        private int averageHighField;
        
        private int averageLowField;
        
        private int belowHighField;
        
        private int belowLowField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool ValuationDateMatch {
            get {
                return this.valuationDateMatchField;
            }
            set {
                this.valuationDateMatchField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public int ValuationMileage {
            get {
                return this.valuationMileageField;
            }
            set {
                this.valuationMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public int RetailHigh {
            get {
                return this.retailHighField;
            }
            set {
                this.retailHighField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public int RetailLow {
            get {
                return this.retailLowField;
            }
            set {
                this.retailLowField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public int CleanHigh {
            get {
                return this.cleanHighField;
            }
            set {
                this.cleanHighField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public int CleanLow {
            get {
                return this.cleanLowField;
            }
            set {
                this.cleanLowField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public int AverageHigh {
            get {
                return this.averageHighField;
            }
            set {
                this.averageHighField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public int AverageLow {
            get {
                return this.averageLowField;
            }
            set {
                this.averageLowField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public int BelowHigh {
            get {
                return this.belowHighField;
            }
            set {
                this.belowHighField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public int BelowLow {
            get {
                return this.belowLowField;
            }
            set {
                this.belowLowField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1-preview-30422-0661")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://soap.cap.co.uk/vrm")]
    public class VRMInternetPricesValuationResult {
        
        private bool successField;
        
        private VRMLookupResult vRMLookupField;
        
        private InternetValuationResult valuationField;
        
        private bool mileageOutOfBoundsField;
        
        private SEResult standardEquipmentField;
        
        private string failReasonField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool Success {
            get {
                return this.successField;
            }
            set {
                this.successField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public VRMLookupResult VRMLookup {
            get {
                return this.vRMLookupField;
            }
            set {
                this.vRMLookupField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public InternetValuationResult Valuation {
            get {
                return this.valuationField;
            }
            set {
                this.valuationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool MileageOutOfBounds {
            get {
                return this.mileageOutOfBoundsField;
            }
            set {
                this.mileageOutOfBoundsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public SEResult StandardEquipment {
            get {
                return this.standardEquipmentField;
            }
            set {
                this.standardEquipmentField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string FailReason {
            get {
                return this.failReasonField;
            }
            set {
                this.failReasonField = value;
            }
        }
    }
}

namespace ExperianAutomotiveService {
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class VehicleDataInput : MXINBase {
        
        private bool previousSearchRecordsField;
        
        private bool highRiskRecordsField;
        
        private bool stolenVehicleRecordsField;
        
        private bool conditionRecordsField;
        
        private bool plateChangesField;
        
        private bool financeRecordsField;
        
        private bool colourChangesField;
        
        private bool keeperChangesField;
        
        private bool performanceAndConsumptionDataField;
        
        private bool engineAndTechnicalDataField;
        
        private bool weightAndDimensionsDataField;
        
        private string documentsField;
        
        private bool inlineDocumentsField;
        
        private bool tVIField;
        
        private bool capCodeMultiMatchField;
        
        private bool kCodesField;
        
        private bool boschCodesField;
        
        private bool engineCodesField;
        
        private bool glassShortCodeField;
        
        private PersistedData persistedDataField;
        
        private bool motVedStatusField;

        private bool motVedStatusFieldSpecified;

        private CazanaRequestInput cazanaField;

        private System.Nullable<bool> valuationDataField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public bool PreviousSearchRecords {
            get {
                return this.previousSearchRecordsField;
            }
            set {
                this.previousSearchRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool HighRiskRecords {
            get {
                return this.highRiskRecordsField;
            }
            set {
                this.highRiskRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public bool StolenVehicleRecords {
            get {
                return this.stolenVehicleRecordsField;
            }
            set {
                this.stolenVehicleRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool ConditionRecords {
            get {
                return this.conditionRecordsField;
            }
            set {
                this.conditionRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public bool PlateChanges {
            get {
                return this.plateChangesField;
            }
            set {
                this.plateChangesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public bool FinanceRecords {
            get {
                return this.financeRecordsField;
            }
            set {
                this.financeRecordsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public bool ColourChanges {
            get {
                return this.colourChangesField;
            }
            set {
                this.colourChangesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public bool KeeperChanges {
            get {
                return this.keeperChangesField;
            }
            set {
                this.keeperChangesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public bool PerformanceAndConsumptionData {
            get {
                return this.performanceAndConsumptionDataField;
            }
            set {
                this.performanceAndConsumptionDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public bool EngineAndTechnicalData {
            get {
                return this.engineAndTechnicalDataField;
            }
            set {
                this.engineAndTechnicalDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public bool WeightAndDimensionsData {
            get {
                return this.weightAndDimensionsDataField;
            }
            set {
                this.weightAndDimensionsDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string Documents {
            get {
                return this.documentsField;
            }
            set {
                this.documentsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public bool InlineDocuments {
            get {
                return this.inlineDocumentsField;
            }
            set {
                this.inlineDocumentsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public bool TVI {
            get {
                return this.tVIField;
            }
            set {
                this.tVIField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public bool CapCodeMultiMatch {
            get {
                return this.capCodeMultiMatchField;
            }
            set {
                this.capCodeMultiMatchField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public bool KCodes {
            get {
                return this.kCodesField;
            }
            set {
                this.kCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public bool BoschCodes {
            get {
                return this.boschCodesField;
            }
            set {
                this.boschCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public bool EngineCodes {
            get {
                return this.engineCodesField;
            }
            set {
                this.engineCodesField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=18)]
        public bool GlassShortCode {
            get {
                return this.glassShortCodeField;
            }
            set {
                this.glassShortCodeField = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=19)]
        public PersistedData PersistedData {
            get {
                return this.persistedDataField;
            }
            set {
                this.persistedDataField = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=20)]
        public bool MotVedStatus {
            get {
                return this.motVedStatusField;
            }
            set {
                this.motVedStatusField = value;
            }
        }

        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool MotVedStatusSpecified {
            get {
                return this.motVedStatusFieldSpecified;
            }
            set {
                this.motVedStatusFieldSpecified = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Order=21)]
        public CazanaRequestInput Cazana {
            get {
                return this.cazanaField;
            }
            set {
                this.cazanaField = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=22)]
        public System.Nullable<bool> ValuationData {
            get {
                return this.valuationDataField;
            }
            set {
                this.valuationDataField = value;
            }
        }
    }
}

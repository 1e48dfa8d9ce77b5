namespace ExperianVrmLookupServiceReference {
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Mileage", Namespace="http://www.automotivemxin.com/")]
    public class Mileage : EnumStore {
        
        private System.Collections.Generic.List<MileageDataItem> MileageItemsField;
        
        private int MileageItemsCountField;
        
        private int InputMileageField;
        
        private MileageSequenceValues MileageSequenceFlagField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public System.Collections.Generic.List<MileageDataItem> MileageItems {
            get {
                return this.MileageItemsField;
            }
            set {
                this.MileageItemsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int MileageItemsCount {
            get {
                return this.MileageItemsCountField;
            }
            set {
                this.MileageItemsCountField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public int InputMileage {
            get {
                return this.InputMileageField;
            }
            set {
                this.InputMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=3)]
        public MileageSequenceValues MileageSequenceFlag {
            get {
                return this.MileageSequenceFlagField;
            }
            set {
                this.MileageSequenceFlagField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="StolenVehicle", Namespace="http://www.automotivemxin.com/")]
    public class StolenVehicle {
        
        private string ContactNumberField;
        
        private string ForceField;
        
        private string StatusField;
        
        private System.DateTime CreationdateField;
        
        private System.DateTime DateOfTransactionField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string ContactNumber {
            get {
                return this.ContactNumberField;
            }
            set {
                this.ContactNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string Force {
            get {
                return this.ForceField;
            }
            set {
                this.ForceField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string Status {
            get {
                return this.StatusField;
            }
            set {
                this.StatusField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=3)]
        public System.DateTime Creationdate {
            get {
                return this.CreationdateField;
            }
            set {
                this.CreationdateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public System.DateTime DateOfTransaction {
            get {
                return this.DateOfTransactionField;
            }
            set {
                this.DateOfTransactionField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HighRisk", Namespace="http://www.automotivemxin.com/")]
    public class HighRisk {
        
        private System.Collections.Generic.List<HighRiskDataItem> HighRiskItemsField;
        
        private int HighRiskCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public System.Collections.Generic.List<HighRiskDataItem> HighRiskItems {
            get {
                return this.HighRiskItemsField;
            }
            set {
                this.HighRiskItemsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int HighRiskCount {
            get {
                return this.HighRiskCountField;
            }
            set {
                this.HighRiskCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="KeeperChanges", Namespace="http://www.automotivemxin.com/")]
    public class KeeperChanges {
        
        private System.Collections.Generic.List<KeeperChangesDataItem> KeeperChangesMemberField;
        
        private int KeeperChangesCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(Name="KeeperChanges", EmitDefaultValue=false)]
        public System.Collections.Generic.List<KeeperChangesDataItem> KeeperChangesMember {
            get {
                return this.KeeperChangesMemberField;
            }
            set {
                this.KeeperChangesMemberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int KeeperChangesCount {
            get {
                return this.KeeperChangesCountField;
            }
            set {
                this.KeeperChangesCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ColourChanges", Namespace="http://www.automotivemxin.com/")]
    public class ColourChanges {
        
        private System.Collections.Generic.List<ColourChangesDataItem> ColourChangesMemberField;
        
        private int ColourChangeCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(Name="ColourChanges", EmitDefaultValue=false)]
        public System.Collections.Generic.List<ColourChangesDataItem> ColourChangesMember {
            get {
                return this.ColourChangesMemberField;
            }
            set {
                this.ColourChangesMemberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int ColourChangeCount {
            get {
                return this.ColourChangeCountField;
            }
            set {
                this.ColourChangeCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GlassTradeValuation", Namespace="http://www.automotivemxin.com/")]
    public class GlassTradeValuation : EnumStore {
        
        private int InputMileageField;
        
        private string RetailPriceCodeField;
        
        private string ModelDetailsField;
        
        private string TrimDetailsField;
        
        private int AverageMileageField;
        
        private int ValueBasicTradeField;
        
        private int AdjustedValueField;
        
        private string InsuranceGroupField;
        
        private string ValuationIDField;
        
        private string ValueReturnFlagField;
        
        private int GlassInfoReturnedFlagField;
        
        private string CapCodeField;
        
        private string ModelIDField;
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int InputMileage {
            get {
                return this.InputMileageField;
            }
            set {
                this.InputMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string RetailPriceCode {
            get {
                return this.RetailPriceCodeField;
            }
            set {
                this.RetailPriceCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string ModelDetails {
            get {
                return this.ModelDetailsField;
            }
            set {
                this.ModelDetailsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string TrimDetails {
            get {
                return this.TrimDetailsField;
            }
            set {
                this.TrimDetailsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public int AverageMileage {
            get {
                return this.AverageMileageField;
            }
            set {
                this.AverageMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public int ValueBasicTrade {
            get {
                return this.ValueBasicTradeField;
            }
            set {
                this.ValueBasicTradeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=6)]
        public int AdjustedValue {
            get {
                return this.AdjustedValueField;
            }
            set {
                this.AdjustedValueField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string InsuranceGroup {
            get {
                return this.InsuranceGroupField;
            }
            set {
                this.InsuranceGroupField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string ValuationID {
            get {
                return this.ValuationIDField;
            }
            set {
                this.ValuationIDField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string ValueReturnFlag {
            get {
                return this.ValueReturnFlagField;
            }
            set {
                this.ValueReturnFlagField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=10)]
        public int GlassInfoReturnedFlag {
            get {
                return this.GlassInfoReturnedFlagField;
            }
            set {
                this.GlassInfoReturnedFlagField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string CapCode {
            get {
                return this.CapCodeField;
            }
            set {
                this.CapCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string ModelID {
            get {
                return this.ModelIDField;
            }
            set {
                this.ModelIDField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PreviousSearches", Namespace="http://www.automotivemxin.com/")]
    public class PreviousSearches {
        
        private System.Collections.Generic.List<PreviousSearchItem> SearchItemsField;
        
        private int SearchItemsCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public System.Collections.Generic.List<PreviousSearchItem> SearchItems {
            get {
                return this.SearchItemsField;
            }
            set {
                this.SearchItemsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int SearchItemsCount {
            get {
                return this.SearchItemsCountField;
            }
            set {
                this.SearchItemsCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DVLASMMT", Namespace="http://www.automotivemxin.com/")]
    public class DVLASMMT {
        
        private string SMMTMakeField;
        
        private string SMMTRangeField;
        
        private string SMMTMVRISMakeCodeField;
        
        private string SMMTMVRISModelCodeField;
        
        private string SMMTTrimField;
        
        private string DVLAMakeField;
        
        private string DVLAModelField;
        
        private string DVLAMakeCodeField;
        
        private string DVLAModelCodeField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string SMMTMake {
            get {
                return this.SMMTMakeField;
            }
            set {
                this.SMMTMakeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string SMMTRange {
            get {
                return this.SMMTRangeField;
            }
            set {
                this.SMMTRangeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string SMMTMVRISMakeCode {
            get {
                return this.SMMTMVRISMakeCodeField;
            }
            set {
                this.SMMTMVRISMakeCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string SMMTMVRISModelCode {
            get {
                return this.SMMTMVRISModelCodeField;
            }
            set {
                this.SMMTMVRISModelCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string SMMTTrim {
            get {
                return this.SMMTTrimField;
            }
            set {
                this.SMMTTrimField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string DVLAMake {
            get {
                return this.DVLAMakeField;
            }
            set {
                this.DVLAMakeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string DVLAModel {
            get {
                return this.DVLAModelField;
            }
            set {
                this.DVLAModelField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string DVLAMakeCode {
            get {
                return this.DVLAMakeCodeField;
            }
            set {
                this.DVLAMakeCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string DVLAModelCode {
            get {
                return this.DVLAModelCodeField;
            }
            set {
                this.DVLAModelCodeField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CapTradeValuation", Namespace="http://www.automotivemxin.com/")]
    public class CapTradeValuation : EnumStore {
        
        private int InputMileageField;
        
        private string NewRetailPriceCodeField;
        
        private string ModelDetailsField;
        
        private string TrimDetailsField;
        
        private int NearestMileageField;
        
        private int ValueCleanField;
        
        private int ValueAvgField;
        
        private int ValueBelowAvgField;
        
        private string InsuranceGroupField;
        
        private string MessageField;
        
        private int CAPInfoReturnFlagField;
        
        private string CAPIDField;
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int InputMileage {
            get {
                return this.InputMileageField;
            }
            set {
                this.InputMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string NewRetailPriceCode {
            get {
                return this.NewRetailPriceCodeField;
            }
            set {
                this.NewRetailPriceCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string ModelDetails {
            get {
                return this.ModelDetailsField;
            }
            set {
                this.ModelDetailsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string TrimDetails {
            get {
                return this.TrimDetailsField;
            }
            set {
                this.TrimDetailsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public int NearestMileage {
            get {
                return this.NearestMileageField;
            }
            set {
                this.NearestMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public int ValueClean {
            get {
                return this.ValueCleanField;
            }
            set {
                this.ValueCleanField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=6)]
        public int ValueAvg {
            get {
                return this.ValueAvgField;
            }
            set {
                this.ValueAvgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public int ValueBelowAvg {
            get {
                return this.ValueBelowAvgField;
            }
            set {
                this.ValueBelowAvgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string InsuranceGroup {
            get {
                return this.InsuranceGroupField;
            }
            set {
                this.InsuranceGroupField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string Message {
            get {
                return this.MessageField;
            }
            set {
                this.MessageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=10)]
        public int CAPInfoReturnFlag {
            get {
                return this.CAPInfoReturnFlagField;
            }
            set {
                this.CAPInfoReturnFlagField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string CAPID {
            get {
                return this.CAPIDField;
            }
            set {
                this.CAPIDField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleRegCerts", Namespace="http://www.automotivemxin.com/")]
    public class VehicleRegCerts {
        
        private System.Collections.Generic.List<V5CCertificate> VehicleRegCertsMemberField;
        
        private int VehicleRegCertCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(Name="VehicleRegCerts", EmitDefaultValue=false)]
        public System.Collections.Generic.List<V5CCertificate> VehicleRegCertsMember {
            get {
                return this.VehicleRegCertsMemberField;
            }
            set {
                this.VehicleRegCertsMemberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int VehicleRegCertCount {
            get {
                return this.VehicleRegCertCountField;
            }
            set {
                this.VehicleRegCertCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleIDCheck", Namespace="http://www.automotivemxin.com/")]
    public class VehicleIDCheck {
        
        private System.Collections.Generic.List<VICDataItems> VehicleIDCheckMemberField;
        
        private int VICCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(Name="VehicleIDCheck", EmitDefaultValue=false)]
        public System.Collections.Generic.List<VICDataItems> VehicleIDCheckMember {
            get {
                return this.VehicleIDCheckMemberField;
            }
            set {
                this.VehicleIDCheckMemberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int VICCount {
            get {
                return this.VICCountField;
            }
            set {
                this.VICCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MCIAMotorcycle", Namespace="http://www.automotivemxin.com/")]
    public class MCIAMotorcycle : EnumStore {
        
        private string VRMField;
        
        private string VINField;
        
        private ushort AssignedVINField;
        
        private string MCRISMakeCodeField;
        
        private string MCRISModelCodeField;
        
        private string DTPMakeCodeField;
        
        private string DTPModelCodeField;
        
        private System.DateTime DateOf1stRegField;
        
        private string MakeField;
        
        private string ModelField;
        
        private string StyleCodeField;
        
        private string StyleLiteralShortField;
        
        private string StyleLiteralField;
        
        private string EngineSizeField;
        
        private string TransmissionField;
        
        private string FuelField;
        
        private ushort ColourCodeField;
        
        private string ColourLiteralField;
        
        private V55FormTypeValues V55FormTypeCodeField;
        
        private string V55FormTypeLiteralField;
        
        private int YearOfManufactureField;
        
        private string EngineNoField;
        
        private VehicleTypeValues VehicleTypeField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VRM {
            get {
                return this.VRMField;
            }
            set {
                this.VRMField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string VIN {
            get {
                return this.VINField;
            }
            set {
                this.VINField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public ushort AssignedVIN {
            get {
                return this.AssignedVINField;
            }
            set {
                this.AssignedVINField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string MCRISMakeCode {
            get {
                return this.MCRISMakeCodeField;
            }
            set {
                this.MCRISMakeCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string MCRISModelCode {
            get {
                return this.MCRISModelCodeField;
            }
            set {
                this.MCRISModelCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string DTPMakeCode {
            get {
                return this.DTPMakeCodeField;
            }
            set {
                this.DTPMakeCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string DTPModelCode {
            get {
                return this.DTPModelCodeField;
            }
            set {
                this.DTPModelCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public System.DateTime DateOf1stReg {
            get {
                return this.DateOf1stRegField;
            }
            set {
                this.DateOf1stRegField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string Make {
            get {
                return this.MakeField;
            }
            set {
                this.MakeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string Model {
            get {
                return this.ModelField;
            }
            set {
                this.ModelField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string StyleCode {
            get {
                return this.StyleCodeField;
            }
            set {
                this.StyleCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string StyleLiteralShort {
            get {
                return this.StyleLiteralShortField;
            }
            set {
                this.StyleLiteralShortField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string StyleLiteral {
            get {
                return this.StyleLiteralField;
            }
            set {
                this.StyleLiteralField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string EngineSize {
            get {
                return this.EngineSizeField;
            }
            set {
                this.EngineSizeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string Transmission {
            get {
                return this.TransmissionField;
            }
            set {
                this.TransmissionField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string Fuel {
            get {
                return this.FuelField;
            }
            set {
                this.FuelField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=16)]
        public ushort ColourCode {
            get {
                return this.ColourCodeField;
            }
            set {
                this.ColourCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=17)]
        public string ColourLiteral {
            get {
                return this.ColourLiteralField;
            }
            set {
                this.ColourLiteralField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=18)]
        public V55FormTypeValues V55FormTypeCode {
            get {
                return this.V55FormTypeCodeField;
            }
            set {
                this.V55FormTypeCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=19)]
        public string V55FormTypeLiteral {
            get {
                return this.V55FormTypeLiteralField;
            }
            set {
                this.V55FormTypeLiteralField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=20)]
        public int YearOfManufacture {
            get {
                return this.YearOfManufactureField;
            }
            set {
                this.YearOfManufactureField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=21)]
        public string EngineNo {
            get {
                return this.EngineNoField;
            }
            set {
                this.EngineNoField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=22)]
        public VehicleTypeValues VehicleType {
            get {
                return this.VehicleTypeField;
            }
            set {
                this.VehicleTypeField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VehicleExiseDuty", Namespace="http://www.automotivemxin.com/")]
    public class VehicleExiseDuty {
        
        private string CO2BandField;
        
        private string CO2EmissionsField;
        
        private string VEDBandField;
        
        private string VED6MonthsField;
        
        private string VED12MonthsField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string CO2Band {
            get {
                return this.CO2BandField;
            }
            set {
                this.CO2BandField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string CO2Emissions {
            get {
                return this.CO2EmissionsField;
            }
            set {
                this.CO2EmissionsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VEDBand {
            get {
                return this.VEDBandField;
            }
            set {
                this.VEDBandField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string VED6Months {
            get {
                return this.VED6MonthsField;
            }
            set {
                this.VED6MonthsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string VED12Months {
            get {
                return this.VED12MonthsField;
            }
            set {
                this.VED12MonthsField = value;
            }
        }
    }
}

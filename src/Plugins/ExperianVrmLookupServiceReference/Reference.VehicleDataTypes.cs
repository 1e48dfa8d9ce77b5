namespace ExperianVrmLookupServiceReference {

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AdditionalSmmt", Namespace="http://www.automotivemxin.com/")]
    public partial class AdditionalSmmt : object {
        
        private string VersionNumberField;
        
        private string MarketSectorCodeField;
        
        private string MarqueField;
        
        private string RangeField;
        
        private string SeriesField;
        
        private string NominalEngineCapacityField;
        
        private string ModelVariantField;
        
        private string CountryOfOriginField;
        
        private string NumberOfDoorsField;
        
        private string BodyStyleField;
        
        private string CabTypeField;
        
        private string TransmissionField;
        
        private string NumberOfGearsField;
        
        private string FuelTypeField;
        
        private string MarqueCodeField;
        
        private string ModelCodeField;
        
        private string DriveTypeField;
        
        private string SysSetupDateField;
        
        private string TerminateDateField;
        
        private string EngineCapacityField;
        
        private string VisibilityDateField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VersionNumber {
            get {
                return this.VersionNumberField;
            }
            set {
                this.VersionNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string MarketSectorCode {
            get {
                return this.MarketSectorCodeField;
            }
            set {
                this.MarketSectorCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string Marque {
            get {
                return this.MarqueField;
            }
            set {
                this.MarqueField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string Range {
            get {
                return this.RangeField;
            }
            set {
                this.RangeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string Series {
            get {
                return this.SeriesField;
            }
            set {
                this.SeriesField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string NominalEngineCapacity {
            get {
                return this.NominalEngineCapacityField;
            }
            set {
                this.NominalEngineCapacityField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string ModelVariant {
            get {
                return this.ModelVariantField;
            }
            set {
                this.ModelVariantField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string CountryOfOrigin {
            get {
                return this.CountryOfOriginField;
            }
            set {
                this.CountryOfOriginField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string NumberOfDoors {
            get {
                return this.NumberOfDoorsField;
            }
            set {
                this.NumberOfDoorsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string BodyStyle {
            get {
                return this.BodyStyleField;
            }
            set {
                this.BodyStyleField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string CabType {
            get {
                return this.CabTypeField;
            }
            set {
                this.CabTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string Transmission {
            get {
                return this.TransmissionField;
            }
            set {
                this.TransmissionField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string NumberOfGears {
            get {
                return this.NumberOfGearsField;
            }
            set {
                this.NumberOfGearsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string FuelType {
            get {
                return this.FuelTypeField;
            }
            set {
                this.FuelTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string MarqueCode {
            get {
                return this.MarqueCodeField;
            }
            set {
                this.MarqueCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string ModelCode {
            get {
                return this.ModelCodeField;
            }
            set {
                this.ModelCodeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public string DriveType {
            get {
                return this.DriveTypeField;
            }
            set {
                this.DriveTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=17)]
        public string SysSetupDate {
            get {
                return this.SysSetupDateField;
            }
            set {
                this.SysSetupDateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=18)]
        public string TerminateDate {
            get {
                return this.TerminateDateField;
            }
            set {
                this.TerminateDateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=19)]
        public string EngineCapacity {
            get {
                return this.EngineCapacityField;
            }
            set {
                this.EngineCapacityField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=20)]
        public string VisibilityDate {
            get {
                return this.VisibilityDateField;
            }
            set {
                this.VisibilityDateField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PerformanceAndConsumption", Namespace="http://www.automotivemxin.com/")]
    public partial class PerformanceAndConsumption : object {
        
        private string VersionNumberField;
        
        private string PowerBhpField;
        
        private string PowerKwField;
        
        private string PowerRpmField;
        
        private string TorqueFtField;
        
        private string TorqueNmField;
        
        private string TorqueRpmField;
        
        private string Co2Field;
        
        private string UrbanColdMpgField;
        
        private string ExtraUrbanMpgField;
        
        private string CombinedMpgField;
        
        private string UrbanColdLkmField;
        
        private string ExtraUrbanLkmField;
        
        private string CombinedLkmField;
        
        private string MaxSpeedMphField;
        
        private string MaxSpeedKphField;
        
        private string AccelerationMphField;
        
        private string AccelerationKphField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VersionNumber {
            get {
                return this.VersionNumberField;
            }
            set {
                this.VersionNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string PowerBhp {
            get {
                return this.PowerBhpField;
            }
            set {
                this.PowerBhpField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string PowerKw {
            get {
                return this.PowerKwField;
            }
            set {
                this.PowerKwField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string PowerRpm {
            get {
                return this.PowerRpmField;
            }
            set {
                this.PowerRpmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string TorqueFt {
            get {
                return this.TorqueFtField;
            }
            set {
                this.TorqueFtField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string TorqueNm {
            get {
                return this.TorqueNmField;
            }
            set {
                this.TorqueNmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string TorqueRpm {
            get {
                return this.TorqueRpmField;
            }
            set {
                this.TorqueRpmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string Co2 {
            get {
                return this.Co2Field;
            }
            set {
                this.Co2Field = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string UrbanColdMpg {
            get {
                return this.UrbanColdMpgField;
            }
            set {
                this.UrbanColdMpgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string ExtraUrbanMpg {
            get {
                return this.ExtraUrbanMpgField;
            }
            set {
                this.ExtraUrbanMpgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string CombinedMpg {
            get {
                return this.CombinedMpgField;
            }
            set {
                this.CombinedMpgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string UrbanColdLkm {
            get {
                return this.UrbanColdLkmField;
            }
            set {
                this.UrbanColdLkmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string ExtraUrbanLkm {
            get {
                return this.ExtraUrbanLkmField;
            }
            set {
                this.ExtraUrbanLkmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string CombinedLkm {
            get {
                return this.CombinedLkmField;
            }
            set {
                this.CombinedLkmField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string MaxSpeedMph {
            get {
                return this.MaxSpeedMphField;
            }
            set {
                this.MaxSpeedMphField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string MaxSpeedKph {
            get {
                return this.MaxSpeedKphField;
            }
            set {
                this.MaxSpeedKphField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public string AccelerationMph {
            get {
                return this.AccelerationMphField;
            }
            set {
                this.AccelerationMphField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=17)]
        public string AccelerationKph {
            get {
                return this.AccelerationKphField;
            }
            set {
                this.AccelerationKphField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EngineAndTechnical", Namespace="http://www.automotivemxin.com/")]
    public partial class EngineAndTechnical : object {
        
        private string VersionNumberField;
        
        private string DrivingAxleField;
        
        private string PowerDeliveryField;
        
        private string TypeApprovalCategoryField;
        
        private string PrimaryFuelFlagField;
        
        private string EngineDescriptionField;
        
        private string EngineLocationField;
        
        private string EngineMakeField;
        
        private string EuroStatusField;
        
        private string BoreField;
        
        private string StrokeField;
        
        private string AspirationField;
        
        private string CylinderArrangementField;
        
        private string NumberOfCylindersField;
        
        private string ValvesPerCylinderField;
        
        private string ValveGearField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VersionNumber {
            get {
                return this.VersionNumberField;
            }
            set {
                this.VersionNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string DrivingAxle {
            get {
                return this.DrivingAxleField;
            }
            set {
                this.DrivingAxleField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string PowerDelivery {
            get {
                return this.PowerDeliveryField;
            }
            set {
                this.PowerDeliveryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string TypeApprovalCategory {
            get {
                return this.TypeApprovalCategoryField;
            }
            set {
                this.TypeApprovalCategoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string PrimaryFuelFlag {
            get {
                return this.PrimaryFuelFlagField;
            }
            set {
                this.PrimaryFuelFlagField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string EngineDescription {
            get {
                return this.EngineDescriptionField;
            }
            set {
                this.EngineDescriptionField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string EngineLocation {
            get {
                return this.EngineLocationField;
            }
            set {
                this.EngineLocationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string EngineMake {
            get {
                return this.EngineMakeField;
            }
            set {
                this.EngineMakeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string EuroStatus {
            get {
                return this.EuroStatusField;
            }
            set {
                this.EuroStatusField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string Bore {
            get {
                return this.BoreField;
            }
            set {
                this.BoreField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string Stroke {
            get {
                return this.StrokeField;
            }
            set {
                this.StrokeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string Aspiration {
            get {
                return this.AspirationField;
            }
            set {
                this.AspirationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string CylinderArrangement {
            get {
                return this.CylinderArrangementField;
            }
            set {
                this.CylinderArrangementField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string NumberOfCylinders {
            get {
                return this.NumberOfCylindersField;
            }
            set {
                this.NumberOfCylindersField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string ValvesPerCylinder {
            get {
                return this.ValvesPerCylinderField;
            }
            set {
                this.ValvesPerCylinderField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string ValveGear {
            get {
                return this.ValveGearField;
            }
            set {
                this.ValveGearField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WeightAndDimension", Namespace="http://www.automotivemxin.com/")]
    public partial class WeightAndDimension : object {
        
        private string VersionNumberField;
        
        private string BodyShapeField;
        
        private string GrossCombinedWeightField;
        
        private string GrossTrainWeightField;
        
        private string GrossVehicleWeightField;
        
        private string HeightField;
        
        private string KerbWeightField;
        
        private string CarLengthField;
        
        private string LoadLengthField;
        
        private string NumberOfAxlesField;
        
        private string NumberOfSeatsField;
        
        private string PayloadVolumeField;
        
        private string PayloadWeightField;
        
        private string RigidArticField;
        
        private string UnladenWeightField;
        
        private string WheelBaseField;
        
        private string WidthField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VersionNumber {
            get {
                return this.VersionNumberField;
            }
            set {
                this.VersionNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string BodyShape {
            get {
                return this.BodyShapeField;
            }
            set {
                this.BodyShapeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string GrossCombinedWeight {
            get {
                return this.GrossCombinedWeightField;
            }
            set {
                this.GrossCombinedWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string GrossTrainWeight {
            get {
                return this.GrossTrainWeightField;
            }
            set {
                this.GrossTrainWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string GrossVehicleWeight {
            get {
                return this.GrossVehicleWeightField;
            }
            set {
                this.GrossVehicleWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string Height {
            get {
                return this.HeightField;
            }
            set {
                this.HeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=6)]
        public string KerbWeight {
            get {
                return this.KerbWeightField;
            }
            set {
                this.KerbWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=7)]
        public string CarLength {
            get {
                return this.CarLengthField;
            }
            set {
                this.CarLengthField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=8)]
        public string LoadLength {
            get {
                return this.LoadLengthField;
            }
            set {
                this.LoadLengthField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=9)]
        public string NumberOfAxles {
            get {
                return this.NumberOfAxlesField;
            }
            set {
                this.NumberOfAxlesField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=10)]
        public string NumberOfSeats {
            get {
                return this.NumberOfSeatsField;
            }
            set {
                this.NumberOfSeatsField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=11)]
        public string PayloadVolume {
            get {
                return this.PayloadVolumeField;
            }
            set {
                this.PayloadVolumeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=12)]
        public string PayloadWeight {
            get {
                return this.PayloadWeightField;
            }
            set {
                this.PayloadWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=13)]
        public string RigidArtic {
            get {
                return this.RigidArticField;
            }
            set {
                this.RigidArticField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=14)]
        public string UnladenWeight {
            get {
                return this.UnladenWeightField;
            }
            set {
                this.UnladenWeightField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=15)]
        public string WheelBase {
            get {
                return this.WheelBaseField;
            }
            set {
                this.WheelBaseField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=16)]
        public string Width {
            get {
                return this.WidthField;
            }
            set {
                this.WidthField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MessageList", Namespace="http://www.automotivemxin.com/")]
    public partial class MessageList : object {
        
        private System.Collections.Generic.List<Message> MessageListMemberField;
        
        private int MessageCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute(Name="MessageList", EmitDefaultValue=false)]
        public System.Collections.Generic.List<Message> MessageListMember {
            get {
                return this.MessageListMemberField;
            }
            set {
                this.MessageListMemberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public int MessageCount {
            get {
                return this.MessageCountField;
            }
            set {
                this.MessageCountField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EnumStore", Namespace="http://www.automotivemxin.com/")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Message))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(MCIAMotorcycle))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(VICDataItems))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(CapTradeValuation))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(GlassTradeValuation))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Mileage))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(PlateChangeItem))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(FinanceDataItem))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(VehicleRegistration))]
    public partial class EnumStore : object {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Message", Namespace="http://www.automotivemxin.com/")]
    public partial class Message : EnumStore {
        
        private string IDField;
        
        private MsgSeverityValues SeverityField;
        
        private string MsgLine1Field;
        
        private string MsgLine2Field;
        
        private string MsgLine3Field;
        
        private string MsgLine4Field;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string ID {
            get {
                return this.IDField;
            }
            set {
                this.IDField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public MsgSeverityValues Severity {
            get {
                return this.SeverityField;
            }
            set {
                this.SeverityField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string MsgLine1 {
            get {
                return this.MsgLine1Field;
            }
            set {
                this.MsgLine1Field = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string MsgLine2 {
            get {
                return this.MsgLine2Field;
            }
            set {
                this.MsgLine2Field = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=4)]
        public string MsgLine3 {
            get {
                return this.MsgLine3Field;
            }
            set {
                this.MsgLine3Field = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=5)]
        public string MsgLine4 {
            get {
                return this.MsgLine4Field;
            }
            set {
                this.MsgLine4Field = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="VICDataItems", Namespace="http://www.automotivemxin.com/")]
    public partial class VICDataItems : EnumStore {
        
        private System.DateTime VICDateField;
        
        private VICResultValues VICResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public System.DateTime VICDate {
            get {
                return this.VICDateField;
            }
            set {
                this.VICDateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public VICResultValues VICResult {
            get {
                return this.VICResultField;
            }
            set {
                this.VICResultField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PlateChangeItem", Namespace="http://www.automotivemxin.com/")]
    public partial class PlateChangeItem : EnumStore {
        
        private string CurrentVRMField;
        
        private TransferTypeValues TransferTypeField;
        
        private System.DateTime DateOfReceiptField;
        
        private string PreviousVRMField;
        
        private System.DateTime DateOfTransactionField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string CurrentVRM {
            get {
                return this.CurrentVRMField;
            }
            set {
                this.CurrentVRMField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public TransferTypeValues TransferType {
            get {
                return this.TransferTypeField;
            }
            set {
                this.TransferTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=2)]
        public System.DateTime DateOfReceipt {
            get {
                return this.DateOfReceiptField;
            }
            set {
                this.DateOfReceiptField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string PreviousVRM {
            get {
                return this.PreviousVRMField;
            }
            set {
                this.PreviousVRMField = value;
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FinanceDataItem", Namespace="http://www.automotivemxin.com/")]
    public partial class FinanceDataItem : EnumStore {
        
        private string VehicleDescriptionField;
        
        private string AgreementNumberField;
        
        private string ContactNumberField;
        
        private string FinanceCompanyField;
        
        private AgreementTypeValues AgreementTypeField;
        
        private int AgreementTermField;
        
        private System.DateTime AgreementDateField;
        
        private System.DateTime DateOfTransactionField;
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false)]
        public string VehicleDescription {
            get {
                return this.VehicleDescriptionField;
            }
            set {
                this.VehicleDescriptionField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=1)]
        public string AgreementNumber {
            get {
                return this.AgreementNumberField;
            }
            set {
                this.AgreementNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string ContactNumber {
            get {
                return this.ContactNumberField;
            }
            set {
                this.ContactNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string FinanceCompany {
            get {
                return this.FinanceCompanyField;
            }
            set {
                this.FinanceCompanyField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=4)]
        public AgreementTypeValues AgreementType {
            get {
                return this.AgreementTypeField;
            }
            set {
                this.AgreementTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=5)]
        public int AgreementTerm {
            get {
                return this.AgreementTermField;
            }
            set {
                this.AgreementTermField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=6)]
        public System.DateTime AgreementDate {
            get {
                return this.AgreementDateField;
            }
            set {
                this.AgreementDateField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=7)]
        public System.DateTime DateOfTransaction {
            get {
                return this.DateOfTransactionField;
            }
            set {
                this.DateOfTransactionField = value;
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MileageDataItem", Namespace="http://www.automotivemxin.com/")]
    public partial class MileageDataItem : object {
        
        private int MileageField;
        
        private System.DateTime DateOfInformationField;
        
        private string SubSourceOfMileageField;
        
        private string SourceOfMileageField;
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true)]
        public int Mileage {
            get {
                return this.MileageField;
            }
            set {
                this.MileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(IsRequired=true, Order=1)]
        public System.DateTime DateOfInformation {
            get {
                return this.DateOfInformationField;
            }
            set {
                this.DateOfInformationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=2)]
        public string SubSourceOfMileage {
            get {
                return this.SubSourceOfMileageField;
            }
            set {
                this.SubSourceOfMileageField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=3)]
        public string SourceOfMileage {
            get {
                return this.SourceOfMileageField;
            }
            set {
                this.SourceOfMileageField = value;
            }
        }
    }
}

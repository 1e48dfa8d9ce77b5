// Restored part of the generated Experian VRM look-up client: the message contracts of the three
// operations and the data types the other Reference pieces name but no piece holds, with only the
// members this code reads.
namespace ExperianVrmLookupServiceReference {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HighRiskDataItem", Namespace="http://www.automotivemxin.com/")]
    public partial class HighRiskDataItem : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="KeeperChangesDataItem", Namespace="http://www.automotivemxin.com/")]
    public partial class KeeperChangesDataItem : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ColourChangesDataItem", Namespace="http://www.automotivemxin.com/")]
    public partial class ColourChangesDataItem : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PreviousSearchItem", Namespace="http://www.automotivemxin.com/")]
    public partial class PreviousSearchItem : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="V5CCertificate", Namespace="http://www.automotivemxin.com/")]
    public partial class V5CCertificate : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConditionDetailsItem", Namespace="http://www.automotivemxin.com/")]
    public partial class ConditionDetailsItem : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApprovedProgramCheckOutput", Namespace="http://www.automotivemxin.com/")]
    public partial class ApprovedProgramCheckOutput : object {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetVehicleDataRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetVehicleData", Namespace="http://www.automotivemxin.com/", Order=0)]
        public GetVehicleDataRequestBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class GetVehicleDataRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public VehicleDataInput VehicleRegInput;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetVehicleDataResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetVehicleDataResponse", Namespace="http://www.automotivemxin.com/", Order=0)]
        public GetVehicleDataResponseBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class GetVehicleDataResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public VehicleDataOutput GetVehicleDataResult;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetClientParametersRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetClientParameters", Namespace="http://www.automotivemxin.com/", Order=0)]
        public GetClientParametersRequestBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class GetClientParametersRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public MXINAuthentication inputBlock;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class GetClientParametersResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="GetClientParametersResponse", Namespace="http://www.automotivemxin.com/", Order=0)]
        public GetClientParametersResponseBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class GetClientParametersResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public ApprovedProgramCheckOutput GetClientParametersResult;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class ApprovedProgramCheckRequest {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="ApprovedProgramCheck", Namespace="http://www.automotivemxin.com/", Order=0)]
        public ApprovedProgramCheckRequestBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ApprovedProgramCheckRequestBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public ApprovedProgramCheckInput inputBlock;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.ServiceModel.MessageContractAttribute(IsWrapped=false)]
    public partial class ApprovedProgramCheckResponse {
        
        [System.ServiceModel.MessageBodyMemberAttribute(Name="ApprovedProgramCheckResponse", Namespace="http://www.automotivemxin.com/", Order=0)]
        public ApprovedProgramCheckResponseBody Body;
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.2")]
    [System.Runtime.Serialization.DataContractAttribute(Namespace="http://www.automotivemxin.com/")]
    public partial class ApprovedProgramCheckResponseBody {
        
        [System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue=false, Order=0)]
        public VehicleDataOutput ApprovedProgramCheckResult;
    }
}

namespace ExperianAutomotiveService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class ApprovedProgram {
        
        private string approvedProgramCodeField;
        
        private string approvedProgramDescField;
        
        private bool mandatoryVINField;
        
        private bool mandatoryMileageField;
        
        private bool mandatoryTradeCertField;
        
        private int defaultIndemnityLevelField;
        
        private int defaultIndemnityTermField;
        
        private string indemnityLevelsField;
        
        private string indemnityTermsField;
        
        private string vMCMembershipNoField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ApprovedProgramCode {
            get {
                return this.approvedProgramCodeField;
            }
            set {
                this.approvedProgramCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ApprovedProgramDesc {
            get {
                return this.approvedProgramDescField;
            }
            set {
                this.approvedProgramDescField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public bool MandatoryVIN {
            get {
                return this.mandatoryVINField;
            }
            set {
                this.mandatoryVINField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool MandatoryMileage {
            get {
                return this.mandatoryMileageField;
            }
            set {
                this.mandatoryMileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public bool MandatoryTradeCert {
            get {
                return this.mandatoryTradeCertField;
            }
            set {
                this.mandatoryTradeCertField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public int DefaultIndemnityLevel {
            get {
                return this.defaultIndemnityLevelField;
            }
            set {
                this.defaultIndemnityLevelField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public int DefaultIndemnityTerm {
            get {
                return this.defaultIndemnityTermField;
            }
            set {
                this.defaultIndemnityTermField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string IndemnityLevels {
            get {
                return this.indemnityLevelsField;
            }
            set {
                this.indemnityLevelsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string IndemnityTerms {
            get {
                return this.indemnityTermsField;
            }
            set {
                this.indemnityTermsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string VMCMembershipNo {
            get {
                return this.vMCMembershipNoField;
            }
            set {
                this.vMCMembershipNoField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class ApprovedProgramList {
        
        private ApprovedProgram[] programListField;
        
        private int programCountField;
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public ApprovedProgram[] ProgramList {
            get {
                return this.programListField;
            }
            set {
                this.programListField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int ProgramCount {
            get {
                return this.programCountField;
            }
            set {
                this.programCountField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class ApprovedProgramCheckOutput {
        
        private ApprovedProgramList approvedProgramDetailsField;
        
        private TradeCertList tradeCertDetailsField;
        
        private EmailAddressList emailAddressDetailsField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public ApprovedProgramList ApprovedProgramDetails {
            get {
                return this.approvedProgramDetailsField;
            }
            set {
                this.approvedProgramDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public TradeCertList TradeCertDetails {
            get {
                return this.tradeCertDetailsField;
            }
            set {
                this.tradeCertDetailsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public EmailAddressList EmailAddressDetails {
            get {
                return this.emailAddressDetailsField;
            }
            set {
                this.emailAddressDetailsField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class EmailAddress {
        
        private string emailAddress1Field;
        
        private bool opt1Field;
        
        private bool opt2Field;
        
        private bool opt3Field;
        
        [System.Xml.Serialization.XmlElementAttribute("EmailAddress", Order=0)]
        public string EmailAddress1 {
            get {
                return this.emailAddress1Field;
            }
            set {
                this.emailAddress1Field = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public bool Opt1 {
            get {
                return this.opt1Field;
            }
            set {
                this.opt1Field = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public bool Opt2 {
            get {
                return this.opt2Field;
            }
            set {
                this.opt2Field = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public bool Opt3 {
            get {
                return this.opt3Field;
            }
            set {
                this.opt3Field = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class EmailAddressList {
        
        private EmailAddress[] messageListField;
        
        private int emailAddressCountField;
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public EmailAddress[] MessageList {
            get {
                return this.messageListField;
            }
            set {
                this.messageListField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int EmailAddressCount {
            get {
                return this.emailAddressCountField;
            }
            set {
                this.emailAddressCountField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class ValuationDataRequestOutput {
        
        private string tokenField;
        
        private string errorMessageField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Token {
            get {
                return this.tokenField;
            }
            set {
                this.tokenField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ErrorMessage {
            get {
                return this.errorMessageField;
            }
            set {
                this.errorMessageField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class PersistedData {
        
        private PersistedDataElement[] persistedDataItemsField;
        
        private int persistedDataItemsCountField;
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public PersistedDataElement[] PersistedDataItems {
            get {
                return this.persistedDataItemsField;
            }
            set {
                this.persistedDataItemsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int PersistedDataItemsCount {
            get {
                return this.persistedDataItemsCountField;
            }
            set {
                this.persistedDataItemsCountField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class PersistedDataElement {
        
        private string nameField;
        
        private string valueField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Name {
            get {
                return this.nameField;
            }
            set {
                this.nameField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Value {
            get {
                return this.valueField;
            }
            set {
                this.valueField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class TradeCert {
        
        private string approvedProgramCodeField;
        
        private string tradeCertCodeField;
        
        private string tradeCertDescField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ApprovedProgramCode {
            get {
                return this.approvedProgramCodeField;
            }
            set {
                this.approvedProgramCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TradeCertCode {
            get {
                return this.tradeCertCodeField;
            }
            set {
                this.tradeCertCodeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string TradeCertDesc {
            get {
                return this.tradeCertDescField;
            }
            set {
                this.tradeCertDescField = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class TradeCertList {
        
        private TradeCert[] tradeCertsField;
        
        private int tradeCertCountField;
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=0)]
        public TradeCert[] TradeCerts {
            get {
                return this.tradeCertsField;
            }
            set {
                this.tradeCertsField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public int TradeCertCount {
            get {
                return this.tradeCertCountField;
            }
            set {
                this.tradeCertCountField = value;
            }
        }
    }
}

/*
 * Data shapes for a finance proposal: a Proposal bundles the main applicant, the asset and the
 * requested finance terms with dealer and quote identifiers, and a provider takes it as IProposal
 * and answers with a ProposalResponse. Most models are an interface paired with a settable class,
 * and most nested members are typed as the concrete classes rather than their interfaces. The
 * types carry no validation or behaviour, so formats, units and allowed values are left to the
 * code that fills and reads them.
 */
using System;
using System.Collections.Generic;

namespace Navigator.Plugins.Finance
{

    /// <summary>
    /// Three independent values with lower-case names, so error can be false while message or code
    /// is still set.
    /// </summary>
    public class EvoFundingError {
        public bool error { get; set;}
        public string message { get; set;}
        public string code { get; set;}
    }

    /// <summary>
    /// Contact fields with lower-case names; dob is a DateTime, while MainApplicant.DOB is a
    /// string, so copying a date between them needs parsing or formatting.
    /// </summary>
    public interface IMccs {
        string email { get; set;}
        string mobtel { get; set;}
        string forename { get; set;}
        string surname { get; set;}
        DateTime dob { get; set;}
        string vrm { get; set;}
    }





    public class ProposalRequest{
    }
    /// <summary>
    /// Status and ApplicationID default to 0, and Error and ProposalToken default to null, so a 0
    /// left by a provider cannot be told apart from a real 0.
    /// </summary>
    public class ProposalResponse{
        public int Status { get; set; }
        public int ApplicationID{ get;set;}
        public string Error{get;set;}
        public string ProposalToken{get;set;}
    }
    

    public interface  IAddress{
        string StreetName {get;set;}
        string Town { get;set; }
        string Postcode { get; set; }
    }
    public  class Address:IAddress{
        public string StreetName {get;set;}
        public string Town { get;set; }
        public string Postcode { get; set; }
    }
    /// <summary>
    /// Years and Months are separate ints with no range check, so two years three months is
    /// Years=2, Months=3, and nothing stops Months from going above 11.
    /// </summary>
    public class AddressHistory:IAddressHistory{
        public string SubBuilding { get; set; }
        public string BuildingNumber { get; set; }
        public string BuildingName { get; set; }
        public string StreetName { get; set; }
        public string Town { get; set; }
        public string County { get; set; }
        public string Postcode { get; set; }
        public int Years { get; set; }
        public int Months { get; set; }
    }

    public interface IAddressHistory{
        string SubBuilding { get; set; }
        string BuildingNumber { get; set; }
        string BuildingName { get; set; }
        string StreetName { get; set; }
        string Town { get; set; }
        string County { get; set; }
        string Postcode { get; set; }
        int Years { get; set; }
        int Months { get; set; }
    }

    /// <summary>
    /// NetPrice is a float, so a price such as 123456.78 cannot be held exactly and reads back as
    /// 123456.78125; IsNew is a string rather than a bool.
    /// </summary>
    public interface IAsset{
        string Make { get; set; }
        string Model { get; set; }
        string Derivative { get; set; }
        string CapCode { get; set; }
        DateTime RegistrationDate { get; set; }
        string IsNew { get; set; }
        bool IsCommercial { get; set; }
        bool IsCommercialVatable { get; set; }
        float NetPrice { get; set; }
        int AnnualMileage { get; set; }
        int CurrentMileage { get; set; }
        string VRM { get; set; }
    }
    public class Asset:IAsset{
        public string Make { get; set; }
        public string Model { get; set; }
        public string Derivative { get; set; }
        public string CapCode { get; set; }
        public System.DateTime RegistrationDate { get; set; }
        public string IsNew { get; set; }
        public bool IsCommercial { get; set; }
        public bool IsCommercialVatable { get; set; }
        public float NetPrice { get; set; }
        public int AnnualMileage { get; set; }
        public int CurrentMileage { get; set; }
        public string VRM { get; set; }
    }

    /// <summary>
    /// AccountNumber and SortCode are strings, so leading zeros are kept, as in sort code 01-02-03.
    /// </summary>
    public interface  IBankAccount{
        string AccountNumber { get; set; }
        string SortCode { get; set; }
        int Years { get; set; }
        int Months { get; set; }
    }
    public class BankAccount:IBankAccount{
        public string AccountNumber { get; set; }
        public string SortCode { get; set; }
        public int Years { get; set; }
        public int Months { get; set; }
    }
    /// <summary>
    /// Here AccountNumber, Phone, VatNo and CompanyNo are ints, so a leading zero is not kept
    /// (01234567 becomes 1234567), and values above 2147483647, such as an eleven-digit phone
    /// number, cannot be held.
    /// </summary>
    public  interface IBusiness{
        int CompanyNo { get; set; }
        string Name { get; set; }
        int Type { get; set; }
        string NatureOfBusiness { get; set; }
        int Phone { get; set; }
        int VatReg { get; set; }
        int VatNo { get; set; }
        int EstablishedYear { get; set; }
        int EstablishedMonth { get; set; }
        int AccountNumber { get; set; }
        string SortCode { get; set; }
        string BankName { get; set; }
        string BankTown { get; set; }
    }
    public class Business:IBusiness{
      public int CompanyNo { get; set; }
        public string Name { get; set; }
        public int Type { get; set; }
        public string NatureOfBusiness { get; set; }
        public int Phone { get; set; }
        public int VatReg { get; set; }
        public int VatNo { get; set; }
        public int EstablishedYear { get; set; }
        public int EstablishedMonth { get; set; }
        public int AccountNumber { get; set; }
        public string SortCode { get; set; }
        public string BankName { get; set; }
        public string BankTown { get; set; }
    }

    public class DecisionRequest{
        public IDecision Decision { get; set; }
    }
    /// <summary>
    /// Address is the concrete Address class, not IAddress, so another IAddress implementation
    /// cannot be assigned here.
    /// </summary>
    public interface IEmploymentHistory{
        string EmployerName { get; set; }
        string EmployerPhoneNumber { get; set; }
        string JobTitle { get; set; }
        Address Address { get; set; }
        int Years { get; set; }
        int Months { get; set; }
    }
    
    public class EmploymentHistory: IEmploymentHistory{
        public string EmployerName { get; set; }
        public string EmployerPhoneNumber { get; set; }
        public string JobTitle { get; set; }
        public Address Address { get; set; }
        public int Years { get; set; }
        public int Months { get; set; }
    }
    
    /// <summary>
    /// Every term, including amounts, rate, APR and term, is a string, so number format and units
    /// are left to whichever provider parses them.
    /// </summary>
    public interface  IFinance{
        string CashDeposit { get; set; }
        string PartExchange { get; set; }
        string Settlement { get; set; }
        string Rate { get; set; }
        string APR { get; set; }
        string Term { get; set; }
        string Type { get; set; }
        string TypeID { get; set; }
        string ResidualValue { get; set; }
        string NoFees { get; set; }
    }
    
    public class Finance: IFinance{
        public string CashDeposit { get; set; }
        public string PartExchange { get; set; }
        public string Settlement { get; set; }
        public string Rate { get; set; }
        public string APR { get; set; }
        public string Term { get; set; }
        public string Type { get; set; }
        public string TypeID { get; set; }
        public string ResidualValue { get; set; }
        public string NoFees { get; set; }
    }
    /// <summary>
    /// Shape returned by IConfigRepository.GetConfig; it has the same members as IConfig, but the
    /// two interfaces are unrelated, so a Config is not an IFinanceConfig.
    /// </summary>
    public interface IFinanceConfig{
        string Id { get; set; }
        string Password { get; set; }
    }
    
    public class FinanceConfig: IFinanceConfig{
        public string Id { get; set; }
        public string Password { get; set; }
    }

    public interface IMainApplicant{
        string Title { get; set; }
        string Forename { get; set; }
        string Surname { get; set; }
        string DOB { get; set; }        
        string PhoneNumber{ get; set; }
        string MobileNumber { get; set; }
        string EmailAddress { get; set; }
        int GrossAnnualIncome{ get; set; }
        int Affordability { get; set; }
        string AffordabilityReason { get; set; }
        bool UKlicense { get; set; }
        string MaritalStatus{ get; set; }
        string EmploymentStatus { get; set; }
        int OccupationType { get; set; }
        string ResidentialStatus { get; set; }
        List<AddressHistory> AddressHistory { get; set; }
        List<EmploymentHistory> EmploymentHistory { get; set; }
        BankAccount BankAccount { get; set; }
        Business Business { get; set; }
    }

    /// <summary>
    /// The two history lists, BankAccount and Business have no initialisers and start null, so
    /// callers must create them before adding entries or reading nested fields.
    /// </summary>
    public class MainApplicant:IMainApplicant{
        public string Title { get; set; }
        public string Forename { get; set; }
        public string Surname { get; set; }
        public string DOB { get; set; }        
        public string PhoneNumber{ get; set; }
        public string MobileNumber { get; set; }
        public string EmailAddress { get; set; }
        public int GrossAnnualIncome{ get; set; }
        public int Affordability { get; set; }
        public string AffordabilityReason { get; set; }
        public bool UKlicense { get; set; }
        public string MaritalStatus{ get; set; }
        public string EmploymentStatus { get; set; }
        public int OccupationType { get; set; }
        public string ResidentialStatus { get; set; }
        public List<AddressHistory> AddressHistory { get; set; }
        public List<EmploymentHistory> EmploymentHistory { get; set; }
        public BankAccount BankAccount { get; set; }
        public Business Business { get; set; }
    }

    /// <summary>
    /// Members are concrete classes, so an IMainApplicant that is not a MainApplicant cannot be
    /// assigned; test is a plain bool whose effect is up to each provider.
    /// </summary>
    public interface IProposal{
        bool test { get; set; }
        MainApplicant MainApplicant { get; set; }
        Asset Asset { get; set; }
        Finance Finance { get; set; }
        int DealerId { get; set; }
        int Contact { get; set; }
        string QuoteId { get; set; }
    }
    
        /// <summary>
        /// A new Proposal starts with MainApplicant, Asset and Finance null and DealerId and
        /// Contact at 0.
        /// </summary>
        public class Proposal: IProposal{
            public bool test { get; set; }
            public MainApplicant MainApplicant { get; set; }
                public Asset Asset { get; set; }
                public Finance Finance { get; set; }
                public int DealerId { get; set; }
                public int Contact { get; set; }
                public string QuoteId { get; set; }
        }
}

namespace ExperianAutomotiveService {
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.0.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.automotivemxin.com/")]
    public class CazanaRequestOutput {
        
        private System.Nullable<int> valuationIdField;
        
        private System.Nullable<System.DateTime> requestedDateField;
        
        private string messageField;
        
        private System.Nullable<float> originalCostNewField;
        
        private System.Nullable<float> originalCostPercentageField;
        
        private System.Nullable<float> retailField;
        
        private System.Nullable<float> tradeField;
        
        private System.Nullable<float> daysToSaleField;
        
        private System.Nullable<float> mileageField;
        
        private bool mileageEstimatedField;
        
        private System.Nullable<float> grossProfitField;
        
        private System.Nullable<float> grossProfitPercentageField;
        
        private System.Nullable<float> supermarketField;
        
        private System.Nullable<float> independentField;
        
        private System.Nullable<float> franchiseField;
        
        private string stockingDepreciationField;
        
        private System.Nullable<float> historicalRetailField;
        
        private System.Nullable<float> historicalTradeField;
        
        private System.Nullable<float> historicalGrossProfitField;
        
        private System.Nullable<float> historicalGrossProfitPercentField;
        
        private System.Nullable<float> futureRetailField;
        
        private System.Nullable<float> futureTradeField;
        
        private System.Nullable<float> futureGrossProfitField;
        
        private System.Nullable<float> futureGrossProfitPercentField;
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=0)]
        public System.Nullable<int> ValuationId {
            get {
                return this.valuationIdField;
            }
            set {
                this.valuationIdField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=1)]
        public System.Nullable<System.DateTime> RequestedDate {
            get {
                return this.requestedDateField;
            }
            set {
                this.requestedDateField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Message {
            get {
                return this.messageField;
            }
            set {
                this.messageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=3)]
        public System.Nullable<float> OriginalCostNew {
            get {
                return this.originalCostNewField;
            }
            set {
                this.originalCostNewField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=4)]
        public System.Nullable<float> OriginalCostPercentage {
            get {
                return this.originalCostPercentageField;
            }
            set {
                this.originalCostPercentageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=5)]
        public System.Nullable<float> Retail {
            get {
                return this.retailField;
            }
            set {
                this.retailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=6)]
        public System.Nullable<float> Trade {
            get {
                return this.tradeField;
            }
            set {
                this.tradeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=7)]
        public System.Nullable<float> DaysToSale {
            get {
                return this.daysToSaleField;
            }
            set {
                this.daysToSaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=8)]
        public System.Nullable<float> Mileage {
            get {
                return this.mileageField;
            }
            set {
                this.mileageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public bool MileageEstimated {
            get {
                return this.mileageEstimatedField;
            }
            set {
                this.mileageEstimatedField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=10)]
        public System.Nullable<float> GrossProfit {
            get {
                return this.grossProfitField;
            }
            set {
                this.grossProfitField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=11)]
        public System.Nullable<float> GrossProfitPercentage {
            get {
                return this.grossProfitPercentageField;
            }
            set {
                this.grossProfitPercentageField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=12)]
        public System.Nullable<float> Supermarket {
            get {
                return this.supermarketField;
            }
            set {
                this.supermarketField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=13)]
        public System.Nullable<float> Independent {
            get {
                return this.independentField;
            }
            set {
                this.independentField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=14)]
        public System.Nullable<float> Franchise {
            get {
                return this.franchiseField;
            }
            set {
                this.franchiseField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string StockingDepreciation {
            get {
                return this.stockingDepreciationField;
            }
            set {
                this.stockingDepreciationField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=16)]
        public System.Nullable<float> HistoricalRetail {
            get {
                return this.historicalRetailField;
            }
            set {
                this.historicalRetailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=17)]
        public System.Nullable<float> HistoricalTrade {
            get {
                return this.historicalTradeField;
            }
            set {
                this.historicalTradeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=18)]
        public System.Nullable<float> HistoricalGrossProfit {
            get {
                return this.historicalGrossProfitField;
            }
            set {
                this.historicalGrossProfitField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=19)]
        public System.Nullable<float> HistoricalGrossProfitPercent {
            get {
                return this.historicalGrossProfitPercentField;
            }
            set {
                this.historicalGrossProfitPercentField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=20)]
        public System.Nullable<float> FutureRetail {
            get {
                return this.futureRetailField;
            }
            set {
                this.futureRetailField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=21)]
        public System.Nullable<float> FutureTrade {
            get {
                return this.futureTradeField;
            }
            set {
                this.futureTradeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=22)]
        public System.Nullable<float> FutureGrossProfit {
            get {
                return this.futureGrossProfitField;
            }
            set {
                this.futureGrossProfitField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(IsNullable=true, Order=23)]
        public System.Nullable<float> FutureGrossProfitPercent {
            get {
                return this.futureGrossProfitPercentField;
            }
            set {
                this.futureGrossProfitPercentField = value;
            }
        }
    }
}

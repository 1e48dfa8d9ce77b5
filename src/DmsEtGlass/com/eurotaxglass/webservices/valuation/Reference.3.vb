' Holds the plain data classes that XmlSerializer writes to and reads from the XML elements of a
' vehicle valuation web service, all placed in one XML namespace by their XmlTypeAttribute.
' ValuationAmountType, a set of trade, retail and B2B amounts, is the shared building block. It is
' the Valuation of each item and adjustment class, the total of each ArrayOf class and of
' AdjustmentType, and appears four times in ConsumerValuationAmountType. AdjustmentType gathers
' one object per adjustment kind plus a repeated list of additional adjustments. No member
' computes anything: each property only stores and returns its own backing field, so totals and
' per-item valuations arrive exactly as the caller or the incoming message supplied them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.valuation
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ConsumerValuationAmountType
        
        ''' <summary>
        ''' Each of the four consumer amounts is a separate ValuationAmountType reference.
        ''' XmlSerializer leaves a Nothing reference out of the written XML, and a missing element
        ''' leaves the field Nothing after reading, so callers must test for Nothing before reaching
        ''' the nested trade, retail or B2B figures.
        ''' </summary>
        Private excellentVehicleAmountField As ValuationAmountType
        
        ''' <summary>
        ''' Same handling as the field above: this stays Nothing unless it is assigned or the
        ''' element is present in the message being read.
        ''' </summary>
        Private averageVehicleAmountField As ValuationAmountType
        
        ''' <summary>
        ''' Stays Nothing, and is omitted on write, until it is assigned.
        ''' </summary>
        Private roughVehicleAmountField As ValuationAmountType
        
        ''' <summary>
        ''' Independent of the other three amounts; nothing here requires all four to be present
        ''' together or checks any ordering between their values.
        ''' </summary>
        Private privateConsumerAmountField As ValuationAmountType
        
        '''<remarks/>
        Public Property ExcellentVehicleAmount() As ValuationAmountType
            Get
                ' DebuggerStepThroughAttribute on the class makes the debugger step over this and
                ' every other accessor here, so breakpoints belong in the calling code.
                Return Me.excellentVehicleAmountField
            End Get
            Set
                Me.excellentVehicleAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AverageVehicleAmount() As ValuationAmountType
            Get
                Return Me.averageVehicleAmountField
            End Get
            Set
                Me.averageVehicleAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoughVehicleAmount() As ValuationAmountType
            Get
                Return Me.roughVehicleAmountField
            End Get
            Set
                Me.roughVehicleAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrivateConsumerAmount() As ValuationAmountType
            Get
                Return Me.privateConsumerAmountField
            End Get
            Set
                Me.privateConsumerAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ValuationAmountType
        
        ''' <summary>
        ''' The 0 initializer pairs with the DefaultValueAttribute of 0 on TradeAmount.
        ''' XmlSerializer skips the element while the value equals 0, and when a message lacks it
        ''' the field keeps this 0, so a zero amount round-trips as an absent element. If only one
        ''' of the two were changed, a dropped element would read back as a different number than
        ''' was written.
        ''' </summary>
        Private tradeAmountField As Double = 0
        
        ''' <summary>
        ''' Same initializer and DefaultValue pairing as TradeAmount: a RetailAmount of 0 is not
        ''' written, and a missing RetailAmount element reads as 0.
        ''' </summary>
        Private retailAmountField As Double = 0
        
        ''' <summary>
        ''' Same pairing for the B2B figure. For example, with TradeAmount 1200, RetailAmount 0 and
        ''' B2Bamount 0, only the TradeAmount element is written; reading it back restores 1200, 0
        ''' and 0.
        ''' </summary>
        Private b2BamountField As Double = 0
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(CDbl(0))>  _
        Public Property TradeAmount() As Double
            Get
                ' Double keeps fractional amounts as written, with no rounding to currency units
                ' anywhere in this class.
                Return Me.tradeAmountField
            End Get
            Set
                Me.tradeAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(CDbl(0))>  _
        Public Property RetailAmount() As Double
            Get
                Return Me.retailAmountField
            End Get
            Set
                Me.retailAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(CDbl(0))>  _
        Public Property B2Bamount() As Double
            Get
                Return Me.b2BamountField
            End Get
            Set
                Me.b2BamountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ETGpriceType
        
        ''' <summary>
        ''' Unlike ValuationAmountType, Amount here has no DefaultValueAttribute, so the element is
        ''' always written, even while it still holds this initial 0.
        ''' </summary>
        Private amountField As Double = 0
        
        Private iSOcurrencyCodeField As ISOcurrencyType
        
        ''' <summary>
        ''' AmountDate uses the three-part ETGdateType. When Nothing it is omitted on write and
        ''' stays Nothing on read.
        ''' </summary>
        Private amountDateField As ETGdateType
        
        ''' <summary>
        ''' A Nothing Indicator is omitted from the XML, while an empty string is written as an
        ''' empty element, so the two cases can be told apart after a round trip.
        ''' </summary>
        Private indicatorField As String
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ISOcurrencyCode() As ISOcurrencyType
            Get
                Return Me.iSOcurrencyCodeField
            End Get
            Set
                Me.iSOcurrencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AmountDate() As ETGdateType
            Get
                Return Me.amountDateField
            End Get
            Set
                Me.amountDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Indicator() As String
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ETGdateType
        
        ''' <summary>
        ''' The date is split into three strings whose schema types are gDay, gMonth and gYear. A
        ''' date therefore travels as three elements rather than one xs:date, and nothing in this
        ''' class checks that the parts form a real calendar date or that all three are present.
        ''' </summary>
        Private dayField As String
        
        Private monthField As String
        
        Private yearField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gDay")>  _
        Public Property Day() As String
            Get
                ' Under the XML Schema lexical form for gDay, the fifth day of a month is written
                ' "---05", so the string carries those leading hyphens rather than a bare number.
                Return Me.dayField
            End Get
            Set
                Me.dayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gMonth")>  _
        Public Property Month() As String
            Get
                ' In gMonth lexical form, March is "--03". Code that builds or parses this string
                ' must handle the leading hyphens.
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
        Public Property Year() As String
            Get
                ' gYear is a plain year such as "2015". As a String it is not bounded by any CLR
                ' integer range.
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class DevaluationItemType
        
        ''' <summary>
        ''' The type of CorrectionCode is declared elsewhere; this class only stores and returns it.
        ''' </summary>
        Private correctionCodeField As ETGdevaluationCodeType
        
        ''' <summary>
        ''' DevaluationAmount has no DefaultValueAttribute, so the element is always written,
        ''' including when it is 0.
        ''' </summary>
        Private devaluationAmountField As Double
        
        ''' <summary>
        ''' The True initializer matches DefaultValueAttribute(True) on SubtractInRetail. Leaving it
        ''' True omits the element, and a message without the element reads back as True. Only an
        ''' explicit False is ever written, and an absent element can never mean False.
        ''' </summary>
        Private subtractInRetailField As Boolean = True
        
        ''' <summary>
        ''' Per-item valuation in trade, retail and B2B terms. It is stored separately from
        ''' DevaluationAmount and is not derived from it here.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        ''' <summary>
        ''' An ItemID of Nothing is omitted on write. Nothing in this class checks that IDs are
        ''' unique across items in the same array.
        ''' </summary>
        Private itemIDField As String
        
        '''<remarks/>
        Public Property CorrectionCode() As ETGdevaluationCodeType
            Get
                Return Me.correctionCodeField
            End Get
            Set
                Me.correctionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DevaluationAmount() As Double
            Get
                Return Me.devaluationAmountField
            End Get
            Set
                Me.devaluationAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property SubtractInRetail() As Boolean
            Get
                Return Me.subtractInRetailField
            End Get
            Set
                Me.subtractInRetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemID() As String
            Get
                Return Me.itemIDField
            End Get
            Set
                Me.itemIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ArrayOfDevaluationItem
        
        ''' <summary>
        ''' With XmlElementAttribute on the array property, each item becomes its own
        ''' DevaluationItem element placed directly inside the parent, with no wrapping container.
        ''' For example, two items produce two DevaluationItem elements followed by
        ''' TotalDevaluationItemValuation.
        ''' </summary>
        Private devaluationItemField() As DevaluationItemType
        
        ''' <summary>
        ''' The total is carried as given. Nothing here adds up the items' valuations, so it can
        ''' disagree with the array if callers fill the two in separately.
        ''' </summary>
        Private totalDevaluationItemValuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DevaluationItem")>  _
        Public Property DevaluationItem() As DevaluationItemType()
            Get
                ' Returns the stored array reference itself. Changing its elements changes what
                ' this object will serialize.
                Return Me.devaluationItemField
            End Get
            Set
                Me.devaluationItemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDevaluationItemValuation() As ValuationAmountType
            Get
                Return Me.totalDevaluationItemValuationField
            End Get
            Set
                Me.totalDevaluationItemValuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ValueAddedItemType
        
        ''' <summary>
        ''' The type of CorrectionCode is declared elsewhere; it is stored unchanged.
        ''' </summary>
        Private correctionCodeField As ETGvalueAddedCodeType
        
        ''' <summary>
        ''' NewPrice has no DefaultValueAttribute or Specified companion, so it is always written,
        ''' even as 0.
        ''' </summary>
        Private newPriceField As Double
        
        ''' <summary>
        ''' Reuses the three-part ETGdateType. It is omitted when Nothing.
        ''' </summary>
        Private installationDateField As ETGdateType
        
        ''' <summary>
        ''' The schema type is positiveInteger, which requires a whole number of 1 or more, but the
        ''' value is kept as a String. Nothing in this class checks the text, so "0" or non-digits
        ''' would not be rejected before sending.
        ''' </summary>
        Private mileageField As String
        
        ''' <summary>
        ''' Valuation effect of this one value-added item. It is independent of NewPrice and is not
        ''' computed from it.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        ''' <summary>
        ''' Item identifier, omitted from the XML when Nothing.
        ''' </summary>
        Private itemIDField As String
        
        '''<remarks/>
        Public Property CorrectionCode() As ETGvalueAddedCodeType
            Get
                Return Me.correctionCodeField
            End Get
            Set
                Me.correctionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NewPrice() As Double
            Get
                Return Me.newPriceField
            End Get
            Set
                Me.newPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InstallationDate() As ETGdateType
            Get
                Return Me.installationDateField
            End Get
            Set
                Me.installationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Mileage() As String
            Get
                Return Me.mileageField
            End Get
            Set
                Me.mileageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemID() As String
            Get
                Return Me.itemIDField
            End Get
            Set
                Me.itemIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ArrayOfValueAddedItem
        
        ''' <summary>
        ''' Items are written as repeated ValueAddedItem elements directly under the parent, in
        ''' array order, because the array property carries an XmlElementAttribute with that name.
        ''' </summary>
        Private valueAddedItemField() As ValueAddedItemType
        
        ''' <summary>
        ''' Assigned, not computed: nothing here sums the item valuations into this total.
        ''' </summary>
        Private totalValueAddedItemValuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ValueAddedItem")>  _
        Public Property ValueAddedItem() As ValueAddedItemType()
            Get
                Return Me.valueAddedItemField
            End Get
            Set
                Me.valueAddedItemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalValueAddedItemValuation() As ValuationAmountType
            Get
                Return Me.totalValueAddedItemValuationField
            End Get
            Set
                Me.totalValueAddedItemValuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class OptionType
        
        ''' <summary>
        ''' Code and MarketCode are plain Integers with no Specified companion, so both are always
        ''' written and an unset value goes out as 0.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Always written, like Code, so an unset price is sent as 0 rather than left out.
        ''' </summary>
        Private newPriceField As Double
        
        ''' <summary>
        ''' Default 0 is written when never assigned, and it cannot be told apart from a real code
        ''' of 0.
        ''' </summary>
        Private marketCodeField As Integer
        
        ''' <summary>
        ''' GroupCode is only written when GroupCodeSpecified is True, by the XmlSerializer naming
        ''' convention for a Boolean property called GroupCode plus Specified. For example, setting
        ''' GroupCode to 5 while leaving GroupCodeSpecified False sends no GroupCode element at all.
        ''' </summary>
        Private groupCodeField As Integer
        
        ''' <summary>
        ''' On read, XmlSerializer sets this to True when a GroupCode element is present. Callers
        ''' should check it before trusting GroupCode, because an absent element leaves GroupCode at
        ''' 0.
        ''' </summary>
        Private groupCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Valuation effect of this equipment option, carried as supplied.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NewPrice() As Double
            Get
                Return Me.newPriceField
            End Get
            Set
                Me.newPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MarketCode() As Integer
            Get
                Return Me.marketCodeField
            End Get
            Set
                Me.marketCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupCode() As Integer
            Get
                Return Me.groupCodeField
            End Get
            Set
                Me.groupCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupCodeSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute keeps this flag out of the XML itself; it only controls
                ' whether GroupCode is emitted.
                Return Me.groupCodeFieldSpecified
            End Get
            Set
                Me.groupCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ArrayOfEquipment
        
        ''' <summary>
        ''' The class holds OptionType items, but XmlElementAttribute writes each one as an
        ''' Equipment element directly under the parent, in array order.
        ''' </summary>
        Private equipmentField() As OptionType
        
        ''' <summary>
        ''' Carried as given and not recomputed from the equipment valuations.
        ''' </summary>
        Private totalEquipmentValuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Equipment")>  _
        Public Property Equipment() As OptionType()
            Get
                Return Me.equipmentField
            End Get
            Set
                Me.equipmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalEquipmentValuation() As ValuationAmountType
            Get
                Return Me.totalEquipmentValuationField
            End Get
            Set
                Me.totalEquipmentValuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class AdditionalAdjustmentType
        
        ''' <summary>
        ''' Free-text rationale, omitted when Nothing. It has no effect on Amount or Valuation here.
        ''' </summary>
        Private rationaleField As String
        
        ''' <summary>
        ''' Always written, including 0, since there is no DefaultValue or Specified companion.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Valuation for this one adjustment. AdjustmentType holds several of these as a repeated
        ''' list.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Rationale() As String
            Get
                Return Me.rationaleField
            End Get
            Set
                Me.rationaleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class DamageRepairCostAdjustmentType
        
        ''' <summary>
        ''' Amount is written only when AmountSpecified is True, so a stored 0 with the flag False
        ''' sends nothing. This lets "no amount given" be told apart from an explicit amount of 0.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' XmlSerializer sets this to True on read when an Amount element is present. It stays
        ''' False otherwise, and Amount then stays 0.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                ' Reading Amount alone cannot show whether a value was supplied; the
                ' AmountSpecified flag is needed for that.
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute means this flag never appears in the XML; it only gates
                ' Amount.
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class RoadTaxAdjustmentType
        
        ''' <summary>
        ''' Always written, with no Specified companion, so an unset amount is sent as 0.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Valuation effect of the road tax adjustment. It is stored separately from Amount and not
        ''' computed from it.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class EmissionAdjustmentType
        
        ''' <summary>
        ''' Same shape as the road tax adjustment: a number that is always written, plus a
        ''' separately stored valuation.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Omitted when Nothing; not derived from Amount.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class InspectionAdjustmentType
        
        ''' <summary>
        ''' Always written as a number, 0 by default.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Carried as supplied and omitted when Nothing.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class TyreAdjustmentType
        
        ''' <summary>
        ''' Always written, including 0.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Not derived from Amount; omitted when Nothing.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ServiceHistoryAdjustmentType
        
        ''' <summary>
        ''' Item holds either a Factor or an Amount, chosen by its runtime type. An Integer is
        ''' written as a Factor element and a Double as an Amount element. For example, Item = 3
        ''' produces Factor, while Item = 3.0 produces Amount.
        ''' </summary>
        Private itemField As Object
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Factor", GetType(Integer)),  _
         System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double))>  _
        Public Property Item() As Object
            Get
                ' After reading, the value is a boxed Integer or Double depending on which element
                ' arrived, so callers must test its type before converting. Treating a Factor as
                ' an Amount silently changes its meaning.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class DirectImportAdjustmentType
        
        ''' <summary>
        ''' The Factor is kept as a String whose schema type is integer, so values are not limited
        ''' to a CLR integer range. The "0" initializer has no matching DefaultValueAttribute, so
        ''' "0" is written unless the value is changed, and a Nothing value would omit the element.
        ''' </summary>
        Private factorField As String = "0"
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Factor() As String
            Get
                ' The text is returned exactly as stored. Parsing it to a number is left to the
                ' caller, and nothing in this class checks that it holds only digits.
                Return Me.factorField
            End Get
            Set
                Me.factorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ColorAdjustmentType
        
        ''' <summary>
        ''' Same choice as the service history adjustment: an Integer Item is written as Factor and
        ''' a Double as Amount.
        ''' </summary>
        Private itemField As Object
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Factor", GetType(Integer)),  _
         System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double))>  _
        Public Property Item() As Object
            Get
                ' Returns the boxed value. Callers must check whether it is an Integer factor or a
                ' Double amount.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class DamageAdjustmentType
        
        ''' <summary>
        ''' The attributes are listed in the reverse order of the color adjustment, but the element
        ''' is still chosen by the value's type, with Double giving Amount and Integer giving
        ''' Factor.
        ''' </summary>
        Private itemField As Object
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double)),  _
         System.Xml.Serialization.XmlElementAttribute("Factor", GetType(Integer))>  _
        Public Property Item() As Object
            Get
                ' The boxed Integer or Double read from the message is returned unchanged.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class UsageAdjustmentType
        
        ''' <summary>
        ''' Same type-driven choice: a Double writes Amount and an Integer writes Factor.
        ''' </summary>
        Private itemField As Object
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double)),  _
         System.Xml.Serialization.XmlElementAttribute("Factor", GetType(Integer))>  _
        Public Property Item() As Object
            Get
                ' Callers must test the runtime type before converting, because both choices share
                ' this one Object property.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class ConditionAdjustmentType
        
        ''' <summary>
        ''' This choice differs from the others: an Integer Item is written as ConditionCode, not
        ''' Factor, and a Double as Amount. Code shared with the other adjustment classes must not
        ''' assume every Integer here is a factor.
        ''' </summary>
        Private itemField As Object
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Amount", GetType(Double)),  _
         System.Xml.Serialization.XmlElementAttribute("ConditionCode", GetType(Integer))>  _
        Public Property Item() As Object
            Get
                ' A boxed Integer read from the message is a condition code, not a factor.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class DeliveryAdjustmentType
        
        ''' <summary>
        ''' This adjustment is driven by a date instead of an amount or factor. It uses the
        ''' three-part ETGdateType and is omitted when Nothing.
        ''' </summary>
        Private deliveryDateField As ETGdateType
        
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property DeliveryDate() As ETGdateType
            Get
                ' Returns the date object itself, which may be Nothing when the message had no
                ' DeliveryDate element.
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class OwnerAdjustmentType
        
        ''' <summary>
        ''' The Integer factor has no DefaultValueAttribute, so the initial 0 is always written. A
        ''' sent 0 cannot be told apart from a factor that was never assigned.
        ''' </summary>
        Private factorField As Integer = 0
        
        ''' <summary>
        ''' Valuation effect of the owner adjustment, carried as supplied.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property Factor() As Integer
            Get
                Return Me.factorField
            End Get
            Set
                Me.factorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class RegionalMarketAdjustmentType
        
        ''' <summary>
        ''' Same representation as the direct import factor: an integer-typed String that starts as
        ''' "0" and is written unless changed or set to Nothing.
        ''' </summary>
        Private factorField As String = "0"
        
        ''' <summary>
        ''' Omitted when Nothing; not computed from Factor.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Factor() As String
            Get
                Return Me.factorField
            End Get
            Set
                Me.factorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class InternalMarketAdjustmentType
        
        ''' <summary>
        ''' Integer-typed String factor. The "0" initializer is sent as-is because there is no
        ''' DefaultValueAttribute.
        ''' </summary>
        Private factorField As String = "0"
        
        ''' <summary>
        ''' Carried as supplied; nothing here relates it to Factor.
        ''' </summary>
        Private valuationField As ValuationAmountType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Factor() As String
            Get
                Return Me.factorField
            End Get
            Set
                Me.factorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valuation() As ValuationAmountType
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class AdjustmentType
        
        ''' <summary>
        ''' Each adjustment kind is an optional reference. A Nothing field is left out of the XML,
        ''' so only the adjustments a caller actually fills in are sent, and after reading, any
        ''' adjustment absent from the message is Nothing. XmlSerializer writes these elements in
        ''' the order the properties are declared below, so reordering them changes the element
        ''' order in the output.
        ''' </summary>
        Private internalMarketField As InternalMarketAdjustmentType
        
        Private regionalMarketField As RegionalMarketAdjustmentType
        
        ''' <summary>
        ''' The field is named for the previous owner but holds an OwnerAdjustmentType with its
        ''' Integer factor.
        ''' </summary>
        Private previousOwnerField As OwnerAdjustmentType
        
        ''' <summary>
        ''' Holds a DeliveryAdjustmentType object, not a date directly; the date is nested one level
        ''' down.
        ''' </summary>
        Private deliveryDateField As DeliveryAdjustmentType
        
        ''' <summary>
        ''' The Item of this object may hold a condition code rather than a factor.
        ''' </summary>
        Private vehicleConditionField As ConditionAdjustmentType
        
        Private specialUsageField As UsageAdjustmentType
        
        Private previousDamageField As DamageAdjustmentType
        
        Private colorAdjustmentField As ColorAdjustmentType
        
        Private directImportAdjustmentField As DirectImportAdjustmentType
        
        ''' <summary>
        ''' The Item of this adjustment may be either an Integer factor or a Double amount,
        ''' depending on the message.
        ''' </summary>
        Private serviceHistoryField As ServiceHistoryAdjustmentType
        
        Private tyreField As TyreAdjustmentType
        
        Private inspectionField As InspectionAdjustmentType
        
        Private emissionField As EmissionAdjustmentType
        
        Private roadTaxField As RoadTaxAdjustmentType
        
        ''' <summary>
        ''' Its Amount is sent only when AmountSpecified is set on that object.
        ''' </summary>
        Private damageRepairCostField As DamageRepairCostAdjustmentType
        
        ''' <summary>
        ''' The additional adjustments are written as repeated AdditionalAdjustment elements
        ''' directly inside this element, in array order, after the single-valued adjustments.
        ''' </summary>
        Private additionalAdjustmentField() As AdditionalAdjustmentType
        
        ''' <summary>
        ''' The total is assigned, not computed. Nothing here adds the individual adjustment
        ''' valuations, so it matches them only if the caller or the incoming message makes it so.
        ''' </summary>
        Private totalAdjustmentValuationField As ValuationAmountType
        
        '''<remarks/>
        Public Property InternalMarket() As InternalMarketAdjustmentType
            Get
                Return Me.internalMarketField
            End Get
            Set
                Me.internalMarketField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegionalMarket() As RegionalMarketAdjustmentType
            Get
                Return Me.regionalMarketField
            End Get
            Set
                Me.regionalMarketField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreviousOwner() As OwnerAdjustmentType
            Get
                Return Me.previousOwnerField
            End Get
            Set
                Me.previousOwnerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDate() As DeliveryAdjustmentType
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehicleCondition() As ConditionAdjustmentType
            Get
                Return Me.vehicleConditionField
            End Get
            Set
                Me.vehicleConditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialUsage() As UsageAdjustmentType
            Get
                Return Me.specialUsageField
            End Get
            Set
                Me.specialUsageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreviousDamage() As DamageAdjustmentType
            Get
                Return Me.previousDamageField
            End Get
            Set
                Me.previousDamageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ColorAdjustment() As ColorAdjustmentType
            Get
                Return Me.colorAdjustmentField
            End Get
            Set
                Me.colorAdjustmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DirectImportAdjustment() As DirectImportAdjustmentType
            Get
                Return Me.directImportAdjustmentField
            End Get
            Set
                Me.directImportAdjustmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceHistory() As ServiceHistoryAdjustmentType
            Get
                Return Me.serviceHistoryField
            End Get
            Set
                Me.serviceHistoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tyre() As TyreAdjustmentType
            Get
                Return Me.tyreField
            End Get
            Set
                Me.tyreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Inspection() As InspectionAdjustmentType
            Get
                Return Me.inspectionField
            End Get
            Set
                Me.inspectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Emission() As EmissionAdjustmentType
            Get
                Return Me.emissionField
            End Get
            Set
                Me.emissionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoadTax() As RoadTaxAdjustmentType
            Get
                Return Me.roadTaxField
            End Get
            Set
                Me.roadTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DamageRepairCost() As DamageRepairCostAdjustmentType
            Get
                Return Me.damageRepairCostField
            End Get
            Set
                Me.damageRepairCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalAdjustment")>  _
        Public Property AdditionalAdjustment() As AdditionalAdjustmentType()
            Get
                ' Returns the stored array reference itself. Edits to its elements are seen by
                ' later serialization of this object.
                Return Me.additionalAdjustmentField
            End Get
            Set
                Me.additionalAdjustmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalAdjustmentValuation() As ValuationAmountType
            Get
                Return Me.totalAdjustmentValuationField
            End Get
            Set
                Me.totalAdjustmentValuationField = value
            End Set
        End Property
    End Class
    
End Namespace

' Reads the part-exchange section of an AM-delimited enquiry record, where positions 50 to 64
' carry the vehicle details. It exposes these values both as the text received and through a
' clsDmsData "PartEx" record. The constructor walks the split record once, matching each position
' to an EnquiryFields value, storing the piece in a field and writing it into PartEx at the same
' position number that JalriToEnqAdditionalPX.PxFields gives that value. Properties ending in
' ODate or Mr2 read back from the PartEx record through clsDmsData, while the rest return the
' stored text.
Imports DorleVo.clsDmsData
Imports TalvoTia.TalvoTia

Imports DorleVo

Public Class JalriToEnqMainPX

#Region "Private Members"

    Private _vehicletype As String = String.Empty
    Private _modelcode As String = String.Empty
    Private _regdate As String = String.Empty
    Private _mileage As String = String.Empty
    Private _motexpiry As String = String.Empty
    Private _colour As String = String.Empty
    Private _vatstatus As String = String.Empty
    Private _reconcost As String = String.Empty
    Private _siv As String = String.Empty
    Private _val As String = String.Empty
    Private _settlement As String = String.Empty
    Private _regnumber As String = String.Empty
    Private _underwrittennotes As String = String.Empty

    ''' <summary>
    ''' Created in the constructor; if EnquiryData is Nothing the Split throws first, this stays
    ''' Nothing, and the ODate and Mr2 properties then throw on access.
    ''' </summary>
    Private _dmsdata As clsDmsData

#End Region

#Region "Methods"

    Private Sub WriteDiagnostics(ex As String)
    End Sub

#End Region

#Region "Constructors"

    Public Sub New(EnquiryData As String)

        Try

            Dim data As String() = EnquiryData.Split(AM)
            ' One-based position of the current piece, so position 50 is the fiftieth piece of the
            ' split record.
            Dim paratCount As Int32 = 1

            _dmsdata = New clsDmsData
            ' The PartEx record has to exist before any set_data call below writes into it.
            _dmsdata.CreateRecordOnly("PartEx")

            For Each iData As String In data
                Try
                    ' Positions with no EnquiryFields value, including 60 and 62, fall through; a
                    ' record shorter than 50 pieces leaves every field empty.
                    Select Case paratCount
                        Case EnquiryFields.Colour
                            _colour = iData
                            _dmsdata.set_data("PartEx", 6, 0, 0, iData)
                        Case EnquiryFields.Mileage
                            _mileage = iData
                            _dmsdata.set_data("PartEx", 4, 0, 0, iData)
                        Case EnquiryFields.ModelCode
                            ' The stored model code has each VM separator replaced by a dot, so
                            ' sub-values A and B read back as A.B, while PartEx receives the text
                            ' unchanged.
                            _modelcode = iData.Replace(clsDmsData.VM, ".")
                            _dmsdata.set_data("PartEx", 2, 0, 0, iData)
                        Case EnquiryFields.MotExpiry
                            _motexpiry = iData
                            _dmsdata.set_data("PartEx", 5, 0, 0, iData)
                        Case EnquiryFields.ReconCost
                            _reconcost = iData
                            _dmsdata.set_data("PartEx", 8, 0, 0, iData)
                        Case EnquiryFields.RegDate
                            _regdate = iData
                            _dmsdata.set_data("PartEx", 3, 0, 0, iData)
                        Case EnquiryFields.RegNumber
                            _regnumber = iData
                            _dmsdata.set_data("PartEx", 14, 0, 0, iData)
                        Case EnquiryFields.Settlement
                            _settlement = iData
                            _dmsdata.set_data("PartEx", 12, 0, 0, iData)
                        Case EnquiryFields.SIV
                            _siv = iData
                            ' SIV and Val go to PartEx positions 9 and 10, the numbers PxFields
                            ' gives trade price and customer price.
                            _dmsdata.set_data("PartEx", 9, 0, 0, iData)
                        Case EnquiryFields.UnderwrittenNotes
                            _underwrittennotes = iData
                            _dmsdata.set_data("PartEx", 15, 0, 0, iData)
                        Case EnquiryFields.Val
                            _val = iData
                            _dmsdata.set_data("PartEx", 10, 0, 0, iData)
                        Case EnquiryFields.VatStatus
                            _vatstatus = iData
                            _dmsdata.set_data("PartEx", 7, 0, 0, iData)
                        Case EnquiryFields.VehicleType
                            _vehicletype = iData
                            _dmsdata.set_data("PartEx", 1, 0, 0, iData)
                    End Select
                Catch
                End Try
                ' Incremented outside the inner Try, so an error on one piece does not shift the
                ' positions of the pieces after it.
                paratCount = paratCount + 1
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToEnqAdditionalPX.New - Error: " & ex.Message)
        End Try

    End Sub

#End Region

#Region "Properties"


    ''' <summary>
    ''' Values are one-based positions in the enquiry record; 60 and 62 are not read.
    ''' </summary>
    Public Enum EnquiryFields
        VehicleType = 50
        ModelCode = 51
        RegDate = 52
        Mileage = 53
        MotExpiry = 54
        Colour = 55
        VatStatus = 56
        ReconCost = 57
        SIV = 58
        Val = 59
        Settlement = 61
        RegNumber = 63
        UnderwrittenNotes = 64
    End Enum

    Public ReadOnly Property vehicleType() As String
        Get
            Return _vehicletype
        End Get

    End Property

    Public ReadOnly Property modelCode() As String
        Get
            Return _modelcode
        End Get

    End Property

    Public ReadOnly Property registrationIDate() As String
        Get
            Return _regdate
        End Get

    End Property

    Public ReadOnly Property registrationODate() As String
        Get
            ' Reads PartEx position 3, which holds the same registration-date text as
            ' registrationIDate, through get_dataDate.
            Return _dmsdata.get_dataDate("PartEx", 3, 0, 0)
        End Get

    End Property

    Public ReadOnly Property mileage() As String
        Get
            Return _mileage
        End Get

    End Property

    Public ReadOnly Property motExpiryIDate() As String
        Get
            Return _motexpiry
        End Get

    End Property

    Public ReadOnly Property motExpiryODate() As String
        Get
            Return _dmsdata.get_dataDate("PartEx", 5, 0, 0)
        End Get

    End Property

    Public ReadOnly Property colour() As String
        Get
            Return _colour
        End Get

    End Property

    Public ReadOnly Property vatStatus() As String
        Get
            Return _vatstatus
        End Get

    End Property

    Public ReadOnly Property refurbCost() As String
        Get
            Return _reconcost
        End Get

    End Property

    Public ReadOnly Property siv() As String
        Get
            Return _siv
        End Get

    End Property

    Public ReadOnly Property standInValueMr2() As String
        Get
            ' The Mr2 properties read PartEx positions 9, 10 and 12 through get_datamr2 rather
            ' than returning the stored text.
            Return _dmsdata.get_datamr2("PartEx", 9, 0, 0)
        End Get

    End Property

    Public ReadOnly Property custPrice() As String
        Get
            ' Returns the piece read from position 59, EnquiryFields.Val.
            Return _val
        End Get

    End Property

    Public ReadOnly Property customerPriceMr2() As String
        Get
            Return _dmsdata.get_datamr2("PartEx", 10, 0, 0)
        End Get

    End Property

    Public ReadOnly Property settlementVal() As String
        Get
            Return _settlement
        End Get

    End Property

    Public ReadOnly Property settlementValueMr2() As String
        Get
            Return _dmsdata.get_datamr2("PartEx", 12, 0, 0)
        End Get

    End Property

    Public ReadOnly Property vrmNumber() As String
        Get
            Return _regnumber
        End Get

    End Property

    Public ReadOnly Property underwrittenNotes() As String
        Get
            Return _underwrittennotes
        End Get

    End Property

#End Region

End Class

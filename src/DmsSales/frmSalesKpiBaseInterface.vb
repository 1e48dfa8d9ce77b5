''' <summary>
''' Setup stores the given string as the shared "Data" record and turns this form into an embeddable
''' child whose position and size come from fields 3 to 6, in 100-pixel units.
''' </summary>
Public Class frmSalesKpiBaseInterface


    Public Sub Setup(data As String)
        InitializeComponent()
        dms.CreateRecordOnly("Data")
        dms.record("Data").StringVal = data
        TopLevel = False
        Top = (dms.datanumeric("Data", 4, 0, 0) - 1) * 100
        Left = (dms.datanumeric("Data", 3, 0, 0) - 1) * 100
        Height = dms.datanumeric("Data", 5, 0, 0) * 100
        Width = dms.datanumeric("Data", 6, 0, 0) * 100

    End Sub
End Class

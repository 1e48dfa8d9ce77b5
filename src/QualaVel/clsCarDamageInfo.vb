' Holds only private state for one damage entry tied to a vehicle ID: numeric codes each paired
' with a display text, internal and external notes, an image reference with X and Y coordinates,
' plus dirty and error status.
Partial Public Class clsCarDamageInfo
    Private lngCardamageID As Long
    Private lngVehicleID As Long
    Private lngMerkmalschluessel As Long
    Private strMerkmalLangtext As String
    Private intSchadentyp As Long
    Private strSchadentypText As String
    Private intReparaturmoeglichkeit As Long
    Private strReparaturmoeglichkeitText As String
    Private strMerkmalKurztext As String
    Private booIsDirty As Boolean
    Private strNotesInternal As String
    Private strNotesExternal As String
    Private shtDamageImageBitmapSource As Integer
    Private lngDamageImageBitmapIdx As Long
    Private lngDamageX As Long
    Private lngDamageY As Long
    Private IsRealCoordinate As Boolean
    Private strErrorText As String

End Class

''' <summary>
''' A data control on a form: the base forms walk their control tree and hand every control that
''' implements this the form's clsDmsData, through which it binds to its record/attribute.
''' </summary>
Public Interface IDmsControl
    Property DmsDataControl() As clsDmsData
End Interface

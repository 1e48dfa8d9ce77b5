' Settings for printers, a bar-code model, payment terminals, a token and an update server are
' read lazily from the current user's registry and kept in per-instance fields. Most getters
' follow one path: while the field equals "", they open Software\Dms\Setup, assign the value of
' the same name to the field and return it. Any exception goes to clsDmsData.LogError, and the
' getter then falls back to the field. Setters only replace the field. ReceiptPrinter depends on
' call order, because its fallback returns the invoice field, which only InvoicePrinter's getter
' or setter fills; UpdateServer alone reads the Servers subkey and never fills its field.
Imports Microsoft.Win32

''' <summary>
''' Caches workstation settings stored as values named after each property under
''' HKEY_CURRENT_USER\Software\Dms\Setup, with UpdateServer under its Servers subkey. Each getter
''' goes to the registry while its field is empty. Errors are logged and the cached field is
''' returned.
''' </summary>
Public Class PersistentInnerSettings

    ''' <summary>
    ''' Each field starts as Nothing, which the getters' = "" test treats as empty, so a new
    ''' instance reads every setting from the registry on first use.
    ''' </summary>
    Dim _LandscapeReportPrinter As String
    Dim _InvoicePrinter As String
    Dim _JobCardPrinter As String
    Dim _PortraitReportPrinter As String
    Dim _BarCodePrinter As String
    Dim _BarCodeModel As String
    Dim _UpdateServer As String
    Dim _ReceiptPrinter As String
    Dim _PaymentSenseTpi As String
    Dim _PaymentSenseReportDirectory As String

    ''' <summary>
    ''' Token uses the same field-then-registry pattern as the printer settings, and its value name
    ''' in Setup is also Token.
    ''' </summary>
    Dim _token As String
    Public Property Token As String
        Get
            ' In Visual Basic a String that is Nothing equals "". A missing registry value
            ' therefore leaves the field Nothing, and every later read queries the registry again.
            If _token = "" Then
                ' Failures caught here include OpenSubKey returning Nothing when Software cannot
                ' be found, which makes sw.CreateSubKey throw, and access errors raised when
                ' Software is opened for writing.
                Try
                    ' Opening Software writable lets CreateSubKey add Dms and Setup on a profile
                    ' where they do not exist yet.
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        ' GetValue returns an Object that is converted to String on assignment. The
                        ' field keeps this read, and the caller gets a second read of the same value
                        ' name.
                        _token = rg.GetValue("Token")
                        ' Returning inside Using still disposes rg, dm and sw, in reverse order,
                        ' before the caller gets the value; a missing value name gives Nothing
                        ' here.
                        Return rg.GetValue("Token")
                    End Using
                Catch ex As Exception
                    ' If the exception came after the field was assigned, the field already holds
                    ' the value; if it came before, the field is still Nothing, and the final
                    ' Return hands back whichever it is.
                    clsDmsData.LogError("PersistentSettings_Token - Error: " & ex.Message)
                End Try
            End If
            ' Reached without touching the registry once the field holds a non-empty string; for
            ' example, after a first read loads "abc", later reads return "abc" from memory.
            Return _token

        End Get
        Set(value As String)
            ' Setters change only this instance and never write the registry. Assigning "" makes
            ' the next read load the stored value again.
            Try
                _token = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_Token - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same lazy pattern, read from the LandscapeReportPrinter value in Setup.
    ''' </summary>
    Public Property LandscapeReportPrinter As String
        Get
            If _LandscapeReportPrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        ' Assigning the Object to a String converts it, so a numeric registry
                        ' value such as DWORD 5 is cached as "5"; a value that cannot convert to
                        ' String throws and is logged.
                        _LandscapeReportPrinter = rg.GetValue("LandscapeReportPrinter")
                        Return rg.GetValue("LandscapeReportPrinter")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_LandscapeReportPrinter - Error: " & ex.Message)
                End Try
            End If
            Return _LandscapeReportPrinter
        End Get
        Set(value As String)
            Try
                _LandscapeReportPrinter = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_LandscapeReportPrinter - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Reading or setting InvoicePrinter is the only way _InvoicePrinter is filled, and
    ''' ReceiptPrinter's fallback returns that field.
    ''' </summary>
    Public Property InvoicePrinter As String
        Get
            If _InvoicePrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _InvoicePrinter = rg.GetValue("InvoicePrinter")
                        Return rg.GetValue("InvoicePrinter")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_InvoicePrinter - Error: " & ex.Message)
                End Try
            End If
            Return _InvoicePrinter
        End Get
        Set(value As String)
            Try
                _InvoicePrinter = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_InvoicePrinter - Error: " & ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Example: with no ReceiptPrinter value and InvoicePrinter earlier read as "Inv1", this getter
    ''' returns "Inv1" while _ReceiptPrinter stays empty, so the next read queries the registry
    ''' again.
    ''' </summary>
    Public Property ReceiptPrinter As String
        Get
            ' A receipt printer found neither here nor in the registry falls back to the invoice
            ' printer below.
            If _ReceiptPrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _ReceiptPrinter = rg.GetValue("ReceiptPrinter")
                        ' An empty string stored under ReceiptPrinter counts as missing here, so
                        ' the getter leaves the Using block and continues to the invoice fallback.
                        If _ReceiptPrinter <> "" Then Return _ReceiptPrinter
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_ReceiptPrinter - Error: " & ex.Message)
                End Try
            End If
            ' This uses the cached invoice field, not the InvoicePrinter property, so it is
            ' Nothing unless InvoicePrinter was read or set earlier.
            If _ReceiptPrinter = "" Then Return _InvoicePrinter
            ' Reached only when _ReceiptPrinter is non-empty, for example after the setter stored
            ' a printer name.
            Return _ReceiptPrinter
        End Get
        Set(value As String)
            Try
                _ReceiptPrinter = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_ReceiptPrinter - Error: " & ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Same pattern as LandscapeReportPrinter, reading the PortraitReportPrinter value.
    ''' </summary>
    Public Property PortraitReportPrinter As String
        Get
            If _PortraitReportPrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _PortraitReportPrinter = rg.GetValue("PortraitReportPrinter")
                        Return rg.GetValue("PortraitReportPrinter")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_PortraitReportPrinter - Error: " & ex.Message)
                End Try
            End If
            Return _PortraitReportPrinter
        End Get
        Set(value As String)
            Try
                _PortraitReportPrinter = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_PortraitReportPrinter - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property JobCardPrinter As String
        Get
            If _JobCardPrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _JobCardPrinter = rg.GetValue("JobCardPrinter")
                        Return rg.GetValue("JobCardPrinter")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_JobCardPrinter - Error: " & ex.Message)
                End Try
            End If
            Return _JobCardPrinter
        End Get
        Set(value As String)
            ' This setter assigns directly, without the Try and logging that the other setters
            ' wrap around the same assignment.
            _JobCardPrinter = value
        End Set
    End Property
    ''' <summary>
    ''' BarCodePrinter and BarCodeModel are separate values with separate fields, so setting one
    ''' does not refresh or clear the other.
    ''' </summary>
    Public Property BarCodePrinter As String
        Get
            If _BarCodePrinter = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _BarCodePrinter = rg.GetValue("BarCodePrinter")
                        Return rg.GetValue("BarCodePrinter")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_BarCodePrinter - Error: " & ex.Message)
                End Try
            End If
            Return _BarCodePrinter
        End Get
        Set(value As String)
            Try
                _BarCodePrinter = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_BarCodePrinter - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property BarCodeModel As String
        Get
            If _BarCodeModel = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _BarCodeModel = rg.GetValue("BarCodeModel")
                        Return rg.GetValue("BarCodeModel")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_BarCodeModel - Error: " & ex.Message)
                End Try
            End If
            Return _BarCodeModel
        End Get
        Set(value As String)
            Try
                _BarCodeModel = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_BarCodeModel - Error: " & ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' PaymentSenseTpi and PaymentSenseReportDirectory follow the same pattern; a registry value
    ''' holding only "" is cached as "" and is therefore read again on every call.
    ''' </summary>
    Public Property PaymentSenseTpi As String
        Get
            If _PaymentSenseTpi = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _PaymentSenseTpi = rg.GetValue("PaymentSenseTpi")
                        Return rg.GetValue("PaymentSenseTpi")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_PaymentSenseTpi - Error: " & ex.Message)
                End Try
            End If
            Return _PaymentSenseTpi
        End Get
        Set(value As String)
            Try
                _PaymentSenseTpi = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_PaymentSenseTpi - Error: " & ex.Message)
            End Try
        End Set
    End Property


    Public Property PaymentSenseReportDirectory As String
        Get
            If _PaymentSenseReportDirectory = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        _PaymentSenseReportDirectory = rg.GetValue("PaymentSenseReportDirectory")
                        Return rg.GetValue("PaymentSenseReportDirectory")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_PaymentSenseReportDirectory - Error: " & ex.Message)
                End Try
            End If
            Return _PaymentSenseReportDirectory
        End Get
        Set(value As String)
            Try
                _PaymentSenseReportDirectory = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_PaymentSenseReportDirectory - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Because this field is Object, the getter caches whatever GetValue returns without
    ''' conversion, and the conversion to String happens only when the getter returns it.
    ''' </summary>
    Dim _EdyenTerminal As Object
    Public Property EdyenTerminal As String
        Get
            ' _EdyenTerminal is an Object, so this comparison is late-bound. Nothing still
            ' compares equal to "".
            If _EdyenTerminal = "" Then
                Try
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True), dm As RegistryKey = sw.CreateSubKey("Dms"), rg As RegistryKey = dm.CreateSubKey("Setup")
                        ' Unlike the String fields, a numeric registry value is kept here as its
                        ' boxed number, not as text.
                        _EdyenTerminal = rg.GetValue("EdyenTerminal")
                        Return rg.GetValue("EdyenTerminal")
                    End Using
                Catch ex As Exception
                    clsDmsData.LogError("PersistentSettings_UpdateServer - Error: " & ex.Message)
                End Try
            End If
            Return _EdyenTerminal
        End Get
        Set(value As String)
            Try
                ' The setter stores a String into the Object field, so after a set the late-bound
                ' test compares two strings.
                _EdyenTerminal = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_UpdateServer - Error: " & ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The update server lives in Software\Dms\Setup\Servers; only Servers is created when missing,
    ''' since its parent keys are only opened.
    ''' </summary>
    Public Property UpdateServer As String
        Get
            If _UpdateServer = "" Then
                Try
                    ' Unlike the other settings, Dms and Setup are opened here, not created. If
                    ' either is missing, OpenSubKey returns Nothing and the next call throws,
                    ' which is logged before the cached field is returned.
                    ' Setup is opened writable because CreateSubKey on it needs write access.
                    Using sw As RegistryKey = Registry.CurrentUser.OpenSubKey("Software"), dm As RegistryKey = sw.OpenSubKey("Dms"), rg As RegistryKey = dm.OpenSubKey("Setup", True), ts As RegistryKey = rg.CreateSubKey("Servers")
                        ' The value is returned without being cached, so every read goes to the
                        ' registry until the setter stores a non-empty server.
                        Return ts.GetValue("UpdateServer", "")
                    End Using
                Catch ex As Exception
                    ' On this path the returned field is still Nothing unless the setter stored
                    ' something, so a caller can receive Nothing rather than the "" default used
                    ' when the value name is missing.
                    clsDmsData.LogError("PersistentSettings_UpdateServer - Error: " & ex.Message)
                End Try
            End If
            Return _UpdateServer
        End Get
        Set(value As String)
            Try
                ' Storing a non-empty server makes later reads skip the registry and return this
                ' value; storing "" or Nothing sends the next read back to the Servers key.
                _UpdateServer = value
            Catch ex As Exception
                clsDmsData.LogError("PersistentSettings_UpdateServer - Error: " & ex.Message)
            End Try
        End Set
    End Property


End Class

' Converts one stored stock record, read by field number, into an XML advert object and hands it
' to the back office; it also refreshes the marketplace make and model lists that the back office
' works with. SaveAd reads the type code and passes the raw record to one of four builders. Each
' builder copies the shared advert fields, asks WIN.EBAY.LOOKUP.MAKE.MODEL for marketplace make
' and model names, fills a vehicle object and sets it as the ad's Item. SaveAd then serialises the
' ad with XmlSerializer, flattens it to one line and sends it with its internal number to
' WIN.EBAY.SAVE.XML. GetMakeModel is a separate shared routine that downloads the list files and
' has WIN.EBAY.MAKE.MODEL load each one. Every back-office exchange follows one pattern: create a
' named record in clsDmsData, fill it by field number, pass it to CallProg, and store the reply
' under another name.
Imports System.Xml.Serialization
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common.Helpers

''' <summary>
''' Turns a stored stock record into a marketplace advert, hands it to the back office as XML, and
''' refreshes the marketplace make and model lists. Records are read by field number through
''' clsDmsData. Field 201 holds the vehicle type code: "1" car, "2" commercial, "3" motorcycle, "4"
''' motorhome. Fields 202 and 203 hold the stored make and model.
''' </summary>
Public Class Ebay

    ''' <summary>
    ''' Runs four steps in order. First it asks the back office whether the refresh may go ahead,
    ''' then downloads the four list files to the temp folder, then copies them to the server
    ''' folder, and finally has the back office load each list from there. Each step has its own
    ''' Try, so an exception in one step is dropped and the next step still runs on whatever files
    ''' are present.
    ''' </summary>
    Public Shared Sub GetMakeModel()

        ' A single clsDmsData instance holds every named record created in the four steps, so each
        ' request and reply record below lives in the same store until the method returns.
        Dim clsData As New clsDmsData

        Try
            ' The request and reply records are created by name first. Every later set_data,
            ' set_record and get_data call in this step refers to them by these names.
            clsData.CreateRecordOnly("init")
            clsData.CreateRecordOnly("res")

            ' The back office is asked with "ebay" in field 1. Any reply other than "1" in field 1
            ' ends the refresh before anything is downloaded. An exception in this block does not
            ' stop the later steps.
            clsData.set_data("init", 1, 0, 0, "ebay")
            ' CallProg runs the back-office program with the whole request record and returns a
            ' reply record. set_record stores that reply under "res" so its fields can be read one
            ' at a time.
            clsData.set_record("res", clsData.CallProg("WIN.EBAY.INIT", clsData.get_record("init")))
            If clsData.get_data("res", 1, 0, 0) <> "1" Then
                Dim msg = clsData.get_data("res", 2, 0, 0)
                Exit Sub
            End If

        Catch ex As Exception

        End Try

        Try
            ' DownloadFile writes each list under the same file name every time, replacing the
            ' copy from an earlier run. If one download throws, the rest of this block is skipped.
            ' The copy step below then works with whatever older files are still in the temp
            ' folder.
            Using Client As New System.Net.WebClient

                ' Each list is saved in the temp folder under its own fixed file name. The copy
                ' step reads back the same four names, so a name changed here must also change
                ' there and in the matching load block.
                Client.DownloadFile("http://www.ebaymotorspro.co.uk/emp/developer/eMPro_make_model_list.csv", FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list.csv"))
                Client.DownloadFile("http://www.ebaymotorspro.co.uk/emp/developer/eMPro_make_model_list_commercial_trucks.csv", FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list_commercial_trucks.csv"))
                Client.DownloadFile("http://www.ebaymotorspro.co.uk/emp/developer/eMPro_make_model_list_motorcycles.csv", FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list_motorcycles.csv"))
                Client.DownloadFile("http://www.ebaymotorspro.co.uk/emp/developer/eMPro_make_list_motorhomes.csv", FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_list_motorhomes.csv"))

            End Using
        Catch ex As Exception

        End Try

        ' The files travel from the local temp folder to the server folder as byte arrays. They
        ' are read with File.ReadAllBytes and written with clsDmsData.WriteFile, and nothing in
        ' this method parses or re-encodes them.
        Try

            ' All four files are read before any is written. If one is missing, the read throws
            ' and none of the four reaches the server folder.
            Dim bc As Byte() = System.IO.File.ReadAllBytes(FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list.csv"))
            Dim bcc As Byte() = System.IO.File.ReadAllBytes(FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list_commercial_trucks.csv"))
            Dim bmc As Byte() = System.IO.File.ReadAllBytes(FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_model_list_motorcycles.csv"))
            ' bc, bcc, bmc and bmh hold the car, commercial, motorcycle and motorhome files, in
            ' that order. Each must be written back under the file name it was read from.
            Dim bmh As Byte() = System.IO.File.ReadAllBytes(FolderHelper.CombinedPath(FolderHelper.TempEbayDirectory, "eMPro_make_list_motorhomes.csv"))

            ' The load calls below pass the server folder, not the temp folder, so they see these
            ' copies. This step has to finish before them.
            clsData.WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerEbayDirectory, "eMPro_make_model_list.csv"), bc)
            clsData.WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerEbayDirectory, "eMPro_make_model_list_commercial_trucks.csv"), bcc)
            clsData.WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerEbayDirectory, "eMPro_make_model_list_motorcycles.csv"), bmc)
            clsData.WriteFile(FolderHelper.CombinedPath(FolderHelper.ServerEbayDirectory, "eMPro_make_list_motorhomes.csv"), bmh)

        Catch ex As Exception

        End Try

        ' Each list is loaded by the same program: field 1 is a category label, field 2 the folder
        ' and field 3 the file name. The label and the file must stay paired; the four blocks
        ' differ only in these three values.
        Try
            ' Each category uses its own request record name and its own reply record name. A load
            ' that throws therefore leaves the other categories' records unchanged, and the next
            ' block still runs.
            clsData.CreateRecordOnly("cars")
            clsData.set_data("cars", 1, 0, 0, "Car")
            clsData.set_data("cars", 2, 0, 0, FolderHelper.ServerEbayDirectory)
            clsData.set_data("cars", 3, 0, 0, "eMPro_make_model_list.csv")
            clsData.CreateRecordOnly("okcars")
            clsData.set_record("okcars", clsData.CallProg("WIN.EBAY.MAKE.MODEL", clsData.get_record("cars")))
        Catch ex As Exception

        End Try

        ' Same three-field layout as the car block, with the commercial label and the commercial
        ' truck list file. Its own Try means a failure here does not stop the motorcycle or
        ' motorhome load.
        Try
            clsData.CreateRecordOnly("commercials")
            clsData.set_data("commercials", 1, 0, 0, "Commercial")
            clsData.set_data("commercials", 2, 0, 0, FolderHelper.ServerEbayDirectory)
            clsData.set_data("commercials", 3, 0, 0, "eMPro_make_model_list_commercial_trucks.csv")
            clsData.CreateRecordOnly("okcommercials")
            clsData.set_record("okcommercials", clsData.CallProg("WIN.EBAY.MAKE.MODEL", clsData.get_record("commercials")))
        Catch ex As Exception

        End Try


        ' Same layout for motorcycles: label "Motorcycle", server folder, and the motorcycle list
        ' file name.
        Try
            clsData.CreateRecordOnly("motorcycles")
            clsData.set_data("motorcycles", 1, 0, 0, "Motorcycle")
            clsData.set_data("motorcycles", 2, 0, 0, FolderHelper.ServerEbayDirectory)
            clsData.set_data("motorcycles", 3, 0, 0, "eMPro_make_model_list_motorcycles.csv")
            clsData.CreateRecordOnly("okmotorcycles")
            clsData.set_record("okmotorcycless", clsData.CallProg("WIN.EBAY.MAKE.MODEL", clsData.get_record("motorcycles")))
        Catch ex As Exception

        End Try

        ' The motorhome block passes the make-only list file, but it uses the same label, folder
        ' and file-name fields as the other three.
        Try
            clsData.CreateRecordOnly("motorhomes")
            clsData.set_data("motorhomes", 1, 0, 0, "Motorhome")
            clsData.set_data("motorhomes", 2, 0, 0, FolderHelper.ServerEbayDirectory)
            clsData.set_data("motorhomes", 3, 0, 0, "eMPro_make_list_motorhomes.csv")
            clsData.CreateRecordOnly("okmotorhomes")
            clsData.set_record("okmotorhomes", clsData.CallProg("WIN.EBAY.MAKE.MODEL", clsData.get_record("motorhomes")))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the features dialog for the given type, seeded with the current features text, and
    ''' returns the form's Features once it closes. The dialog result is not checked, so the
    ''' returned text is whatever Features holds, however the dialog was closed.
    ''' </summary>
    Public Shared Function Features([Type] As String, Data As String) As String

        ' The dialog form is created for the given type. Features is set before ShowDialog, so the
        ' form opens showing the text the caller passed in.
        Dim frmF As New frmEbayFeatures([Type])
        frmF.Features = Data
        frmF.ShowDialog()

        ' ShowDialog blocks until the form closes, so reading Features here gives the text as it
        ' stands after any editing in the dialog.
        Return frmF.Features

    End Function

    ''' <summary>
    ''' Builds the advert for the type in field 201, serialises it and sends it with
    ''' WIN.EBAY.SAVE.XML. An unknown type code keeps the empty ad made here. A builder that fails
    ''' shows its message and returns an empty ad. In both cases the empty ad is still serialised
    ''' and sent. Returns True whenever the back-office call is made.
    ''' </summary>
    Public Function SaveAd(EbayRecord As DynamicArray) As Boolean

        ' A local clsDmsData wraps the incoming record under the name "recEbay" only so that the
        ' type code can be read by field number.
        Dim clsDate As New clsDmsData
        clsDate.CreateRecordOnly("recEbay")
        clsDate.set_record("recEbay", EbayRecord)

        ' The type code is compared as text. A value such as "01" or " 1" matches no Case, so the
        ' empty ad from the next line is kept.
        Dim adType As String = clsDate.get_data("recEbay", 201, 0, 0)

        Dim _ad As New ad
        ' Each builder receives the original EbayRecord rather than the "recEbay" copy, and wraps
        ' it in its own clsDmsData under its own record name.
        Select Case adType
            Case "1"
                _ad = BuildCar(EbayRecord)
            Case "2"
                _ad = BuildCommercial(EbayRecord)
            Case "3"
                _ad = BuildMotorcycle(EbayRecord)
            Case "4"
                _ad = BuildMotorhome(EbayRecord)
        End Select

        If _ad.Equals(Nothing) Then Return False

        ' Xml serialization
        Dim x As New XmlSerializer(GetType(ad))
        ' A StringWriter reports UTF-16 as its encoding, so the XML declaration that the
        ' serializer writes on the first line names UTF-16. That line is blanked further down, so
        ' the declaration is not sent.
        Dim sw As New System.IO.StringWriter()
        ' Serialize(TextWriter) writes indented output: the declaration on the first line, the
        ' root start tag with the serializer's namespace declarations on the second, then one
        ' child element per line.
        x.Serialize(sw, _ad)
        Dim ws = sw.ToString()

        clsDate.CreateRecordOnly("xmlin")
        clsDate.CreateRecordOnly("xmlout")


        ' Carriage returns are removed first so the text splits on line feeds alone, whether the
        ' writer used CRLF or LF. Index 0 then holds the declaration and index 1 the root start
        ' tag.
        Dim strLines As String() = ws.Replace(vbCr, String.Empty).Split(ControlChars.Lf)
        ' Emptying index 0 removes the declaration. The empty string still takes part in the join,
        ' but it adds nothing once the line feeds are removed.
        strLines(0) = ""
        ' Index 1 is replaced whole, so every attribute on the root start tag, including the
        ' xmlns:xsi and xmlns:xsd declarations, is dropped. The closing tag on the last line is
        ' left as the serializer wrote it.
        strLines(1) = "<ad>"
        ws = String.Join(ControlChars.Lf, strLines)
        ' Removing the line feeds joins everything into one line. For example, "<ad>" followed by
        ' "  <location>A</location>" becomes "<ad>  <location>A</location>". Indentation spaces
        ' between elements remain, and line breaks inside text values such as a multi-line
        ' description are removed as well, so those lines run together.
        ws = ws.Replace(ControlChars.Lf, String.Empty)

        ' Field 1 carries the internal number and field 2 the single-line XML.
        clsDate.set_data("xmlin", 1, 0, 0, _ad.internalNumber)
        clsDate.set_data("xmlin", 2, 0, 0, ws)
        ' Field 1 carries the full internal number from field 6, dot included, while the image id
        ' inside the XML uses only the part before the dot.
        clsDate.set_record("xmlout", clsDate.CallProg("WIN.EBAY.SAVE.XML", clsDate.get_record("xmlin")))

        ' SaveAd has no Try, so an exception from serialisation or from CallProg reaches the
        ' caller instead of producing a False result.
        Return True


    End Function

    ''' <summary>
    ''' Builds a car advert. Fields 1 to 14 are the advert fields shared by all types, and 19 to 49
    ''' are the car fields. Field 42 holds the best-offer values, and field 43 holds one feature
    ''' flag per sub-position, 1 to 41. On any exception it shows the message and returns an empty
    ''' ad rather than Nothing.
    ''' </summary>
    Private Function BuildCar(EbayRecord As DynamicArray) As ad

        ' Each builder creates its own clsDmsData instance and wraps the record under its own
        ' name, so the field reads below never go through the "recEbay" record used in SaveAd.
        Dim clsData As New clsDmsData

        ' Any exception inside this Try ends the whole build and jumps to the message at the end.
        ' That includes a date that will not parse, text that does not convert to a property's
        ' type, and a failing lookup call.
        Try

            clsData.CreateRecordOnly("carr")
            clsData.set_record("carr", EbayRecord)

            'General''''''''''''''''''''''''''''''''''''''''''''''''
            Dim _ad As New ad
            ' Location, title and subtitle in fields 1 to 3 are copied as stored, with no empty
            ' check, so they are assigned even when blank.
            _ad.location = clsData.get_data("carr", 1, 0, 0)
            _ad.title = clsData.get_data("carr", 2, 0, 0)
            _ad.subtitle = clsData.get_data("carr", 3, 0, 0)
            ' Every "ü" in the stored text becomes a space. A real "ü" in the description or
            ' template is replaced the same way.
            _ad.vehicleDescription = clsData.get_data("carr", 4, 0, 0).Replace("ü", " ")
            _ad.customTemplate = clsData.get_data("carr", 5, 0, 0).Replace("ü", " ")
            ' The internal number is kept whole here. Only the image id below uses the part before
            ' the first dot.
            _ad.internalNumber = clsData.get_data("carr", 6, 0, 0)
            ' For a value-type property, XmlSerializer writes the element only when the matching
            ' ...Specified flag is True. These flags are always set, so each value is sent: true
            ' for "1" and false for anything else, including an empty field.
            _ad.exportToGumtreeSpecified = True
            _ad.exportToGumtree = clsData.get_data("carr", 8, 0, 0) = "1"
            _ad.showAboutUsSpecified = True
            _ad.showAboutUs = clsData.get_data("carr", 9, 0, 0) = "1"
            _ad.showTermsAndConditionsSpecified = True
            _ad.showTermsAndConditions = clsData.get_data("carr", 10, 0, 0) = "1"
            _ad.showWarrantySpecified = True
            _ad.showWarranty = clsData.get_data("carr", 11, 0, 0) = "1"
            _ad.showReasonsToBuyFromUsSpecified = True
            _ad.showReasonsToBuyFromUs = clsData.get_data("carr", 12, 0, 0) = "1"
            ' The video link and website link are plain text copies from fields 13 and 14,
            ' assigned even when empty.
            _ad.videoUrl = clsData.get_data("carr", 13, 0, 0)
            _ad.websiteLink = clsData.get_data("carr", 14, 0, 0)
            ' ItemsElementName names the element for the entry at the same index in Items, so both
            ' arrays must keep the same length and order. The image id is the internal number up
            ' to its first dot: "12345.2" gives "12345", and a number without a dot is used whole.
            Dim adt = ItemsChoiceType.imageId
            _ad.ItemsElementName = {adt}
            ' VB Split on an empty string returns a one-element array holding an empty string, so
            ' an empty field 6 gives an empty image id instead of an index error.
            Dim cv As String = Split(clsData.get_data("carr", 6, 0, 0), ".")(0)
            _ad.Items = {cv}

            'Car'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            clsData.CreateRecordOnly("welm")
            clsData.CreateRecordOnly("welmout")
            ' The lookup request carries the type code "1" in field 1, the same code SaveAd
            ' matched in field 201, followed by the stored make and model from fields 202 and 203.
            clsData.set_data("welm", 1, 0, 0, "1") 'Car
            clsData.set_data("welm", 2, 0, 0, clsData.get_data("carr", 202, 0, 0)) 'make
            clsData.set_data("welm", 3, 0, 0, clsData.get_data("carr", 203, 0, 0)) 'model
            ' The reply is used as returned: reply fields 1 and 2 become the car's make and model,
            ' and an empty reply value is set on the car unchanged.
            clsData.set_record("welmout", clsData.CallProg("WIN.EBAY.LOOKUP.MAKE.MODEL", clsData.get_record("welm")))
            Dim SelMake As String = clsData.get_data("welmout", 1, 0, 0)
            Dim SelModel As String = clsData.get_data("welmout", 2, 0, 0)

            Dim _car As New car
            _car.make = SelMake
            _car.model = SelModel
            ' The custom make and model names from fields 19 and 20 are sent alongside the
            ' looked-up names and are copied even when empty.
            _car.customMakeName = clsData.get_data("carr", 19, 0, 0)
            _car.customModelName = clsData.get_data("carr", 20, 0, 0)
            ' The "If ... = "" Then Else" pattern leaves the element out when the field is empty.
            ' The ...Specified flag stays False, so XmlSerializer writes nothing instead of a
            ' default value. Non-empty text is converted to the property's type implicitly. Text
            ' that does not convert throws and ends in the validation message below.
            If clsData.get_data("carr", 21, 0, 0) = "" Then Else _car.type = clsData.get_data("carr", 21, 0, 0)
            ' In a single-line If, every statement joined by a colon after Else belongs to the
            ' Else branch. The Specified flag is therefore set only in the same branch that
            ' assigns the value, never on its own.
            If clsData.get_data("carr", 22, 0, 0) = "" Then Else _car.doorsSpecified = True : _car.doors = clsData.get_data("carr", 22, 0, 0)
            If clsData.get_data("carr", 23, 0, 0) = "" Then Else _car.colorSpecified = True : _car.color = clsData.get_data("carr", 23, 0, 0)
            _car.metallicPaintSpecified = True
            ' Metallic paint is always sent: true only for "1" in field 24, and false for anything
            ' else, including an empty field.
            _car.metallicPaint = clsData.get_data("carr", 24, 0, 0) = "1"
            ' Model year is assigned without the empty check used for the optional values, so an
            ' empty field 25 reaches the property as it is.
            _car.modelYear = clsData.get_data("carr", 25, 0, 0)
            ' Dates are parsed by Convert.ToDateTime under the current culture. First registration
            ' is sent as a full date: 14 March 2019 gives "2019-03-14". The MOT, warranty and road
            ' tax dates below send only year and month, "2019-03".
            If clsData.get_dataDate("carr", 26, 0, 0) = "" _
                Then Else _car.firstRegistrationDateSpecified = True : Dim dDate = Convert.ToDateTime(clsData.get_dataDate("carr", 26, 0, 0)) : Dim dStringDate As String = dDate.ToString("yyyy-MM-dd") : _car.firstRegistrationDate = dStringDate
            ' Mileage in field 27 is likewise assigned without an empty check.
            _car.mileage = clsData.get_data("carr", 27, 0, 0)
            If clsData.get_data("carr", 28, 0, 0) = "" Then Else _car.engineSizeSpecified = True : _car.engineSize = clsData.get_data("carr", 28, 0, 0)
            If clsData.get_data("carr", 29, 0, 0) = "" Then Else _car.powerSpecified = True : _car.power = clsData.get_data("carr", 29, 0, 0)
            ' Unlike first registration, the MOT, manufacturer warranty and road tax dates set no
            ' Specified flag. Each is assigned only when its field, read with get_dataDate, is not
            ' empty.
            If clsData.get_dataDate("carr", 30, 0, 0) = "" _
                Then Else Dim motd = Convert.ToDateTime(clsData.get_dataDate("carr", 30, 0, 0)) : _car.motDate = motd.ToString("yyyy-MM")
            ' Convert.ToDateTime throws on text it cannot parse under the current culture, which
            ' ends the whole car build with the validation message.
            If clsData.get_dataDate("carr", 31, 0, 0) = "" _
                Then Else Dim wed = Convert.ToDateTime(clsData.get_dataDate("carr", 31, 0, 0)) : _car.warrantyManufacturerExpirationDate = wed.ToString("yyyy-MM")
            ' Transmission, fuel, condition, previous owners and seats in fields 32 to 36 each
            ' follow the empty-check pattern, so any of them can be left out on its own.
            If clsData.get_data("carr", 32, 0, 0) = "" Then Else _car.transmissionSpecified = True : _car.transmission = clsData.get_data("carr", 32, 0, 0)
            If clsData.get_data("carr", 33, 0, 0) = "" Then Else _car.fuelSpecified = True : _car.fuel = clsData.get_data("carr", 33, 0, 0)
            If clsData.get_data("carr", 34, 0, 0) = "" Then Else _car.conditionSpecified = True : _car.condition = clsData.get_data("carr", 34, 0, 0)
            If clsData.get_data("carr", 35, 0, 0) = "" Then Else _car.numPreviousOwnersSpecified = True : _car.numPreviousOwners = clsData.get_data("carr", 35, 0, 0)
            If clsData.get_data("carr", 36, 0, 0) = "" Then Else _car.numSeatsSpecified = True : _car.numSeats = clsData.get_data("carr", 36, 0, 0)
            If clsData.get_dataDate("carr", 37, 0, 0) = "" _
                Then Else Dim rtd = Convert.ToDateTime(clsData.get_dataDate("carr", 37, 0, 0)) : _car.roadTaxDate = rtd.ToString("yyyy-MM")
            If clsData.get_data("carr", 38, 0, 0) = "" Then Else _car.wheelSpecified = True : _car.wheel = clsData.get_data("carr", 38, 0, 0)
            ' Consumer price has no Specified flag here. It is assigned only when field 39 is not
            ' empty, so a blank price leaves the property at its default.
            If clsData.get_data("carr", 39, 0, 0) = "" Then Else _car.consumerPrice = clsData.get_data("carr", 39, 0, 0)
            If clsData.get_data("carr", 40, 0, 0) = "" Then Else _car.vatInformationSpecified = True : _car.vatInformation = clsData.get_data("carr", 40, 0, 0)
            ' The VAT values in fields 40 and 41 are checked separately, so a percent can be sent
            ' without VAT information, or the other way round.
            If clsData.get_data("carr", 41, 0, 0) = "" Then Else _car.vatPercentSpecified = True : _car.vatPercent = clsData.get_data("carr", 41, 0, 0)
            ' A best-offer object is always created and attached to the car, whatever field 42
            ' holds.
            Dim offer As New bestOffer
            _car.bestOffer = offer
            ' Field 42 value 1 is the show-best-offer flag and value 2 the auto-reject price. The
            ' price is left out when empty.
            offer.showBestOffer = clsData.get_data("carr", 42, 1, 0) = "1"
            ' For example, if field 42 holds "1" as value 1 and "15000" as value 2, showBestOffer
            ' is true and the auto-reject price is 15000 with its Specified flag set. If value 2
            ' is empty, only showBestOffer is set.
            If clsData.get_data("carr", 42, 2, 0) = "" Then Else offer.bestOfferAutoRejectPriceSpecified = True : offer.bestOfferAutoRejectPrice = clsData.get_data("carr", 42, 2, 0)
            ' A features object is always attached, and all 41 car flags below are marked
            ' Specified, so each feature is given as true or false rather than left out.
            Dim carFeatures As New features
            _car.features = carFeatures
            ' Feature flags are read from field 43 by sub-position in this exact order, from 1 ABS
            ' to 41 xenon headlights. Reordering these lines changes which flag lands on which
            ' feature.
            carFeatures.absSpecified = True
            carFeatures.abs = clsData.get_data("carr", 43, 1, 0) = "1"
            carFeatures.airbagDriverSpecified = True
            carFeatures.airbagDriver = clsData.get_data("carr", 43, 2, 0) = "1"
            carFeatures.airbagPassengerSpecified = True
            carFeatures.airbagPassenger = clsData.get_data("carr", 43, 3, 0) = "1"
            carFeatures.airbagSideSpecified = True
            carFeatures.airbagSide = clsData.get_data("carr", 43, 4, 0) = "1"
            carFeatures.airConditioningSpecified = True
            carFeatures.airConditioning = clsData.get_data("carr", 43, 5, 0) = "1"
            carFeatures.alarmSpecified = True
            carFeatures.alarm = clsData.get_data("carr", 43, 6, 0) = "1"
            carFeatures.alloyWheelsSpecified = True
            carFeatures.alloyWheels = clsData.get_data("carr", 43, 7, 0) = "1"
            carFeatures.auxiliaryHeatingSpecified = True
            carFeatures.auxiliaryHeating = clsData.get_data("carr", 43, 8, 0) = "1"
            carFeatures.cassettePlayerSpecified = True
            carFeatures.cassettePlayer = clsData.get_data("carr", 43, 9, 0) = "1"
            carFeatures.catalyticConverterSpecified = True
            carFeatures.catalyticConverter = clsData.get_data("carr", 43, 10, 0) = "1"
            carFeatures.cdMultichangerSpecified = True
            carFeatures.cdMultichanger = clsData.get_data("carr", 43, 11, 0) = "1"
            carFeatures.cdPlayerSpecified = True
            carFeatures.cdPlayer = clsData.get_data("carr", 43, 12, 0) = "1"
            carFeatures.centralLockingSpecified = True
            carFeatures.centralLocking = clsData.get_data("carr", 43, 13, 0) = "1"
            carFeatures.climateControlSpecified = True
            carFeatures.climateControl = clsData.get_data("carr", 43, 14, 0) = "1"
            carFeatures.cruiseControlSpecified = True
            carFeatures.cruiseControl = clsData.get_data("carr", 43, 15, 0) = "1"
            carFeatures.electricAdjustableSeatsSpecified = True
            carFeatures.electricAdjustableSeats = clsData.get_data("carr", 43, 16, 0) = "1"
            carFeatures.electricHeatedSeatsSpecified = True
            carFeatures.electricHeatedSeats = clsData.get_data("carr", 43, 17, 0) = "1"
            carFeatures.electricWindowsSpecified = True
            carFeatures.electricWindows = clsData.get_data("carr", 43, 18, 0) = "1"
            carFeatures.espSpecified = True
            ' Positions 19 to 21 are ESP, four-wheel drive and full service history. A missing or
            ' empty sub-value reads as false, like anything other than "1".
            carFeatures.esp = clsData.get_data("carr", 43, 19, 0) = "1"
            carFeatures.fourWheelDriveSpecified = True
            carFeatures.fourWheelDrive = clsData.get_data("carr", 43, 20, 0) = "1"
            carFeatures.fullServiceHistorySpecified = True
            carFeatures.fullServiceHistory = clsData.get_data("carr", 43, 21, 0) = "1"
            carFeatures.immobilizerSpecified = True
            carFeatures.immobilizer = clsData.get_data("carr", 43, 22, 0) = "1"
            carFeatures.importedVehicleSpecified = True
            carFeatures.importedVehicle = clsData.get_data("carr", 43, 23, 0) = "1"
            carFeatures.independentVehicleSpecified = True
            carFeatures.independentVehicle = clsData.get_data("carr", 43, 24, 0) = "1"
            carFeatures.leatherSeatsSpecified = True
            carFeatures.leatherSeats = clsData.get_data("carr", 43, 25, 0) = "1"
            carFeatures.navigationSystemSpecified = True
            carFeatures.navigationSystem = clsData.get_data("carr", 43, 26, 0) = "1"
            carFeatures.parkingSensorsSpecified = True
            carFeatures.parkingSensors = clsData.get_data("carr", 43, 27, 0) = "1"
            carFeatures.particulateFilterSpecified = True
            carFeatures.particulateFilter = clsData.get_data("carr", 43, 28, 0) = "1"
            carFeatures.powerAssistedSteeringSpecified = True
            carFeatures.powerAssistedSteering = clsData.get_data("carr", 43, 29, 0) = "1"
            carFeatures.premiumSoundSpecified = True
            carFeatures.premiumSound = clsData.get_data("carr", 43, 30, 0) = "1"
            carFeatures.radioSpecified = True
            ' Position 31 is radio. This list has no mp3 player entry, so the truck's position 21
            ' has no car counterpart.
            carFeatures.radio = clsData.get_data("carr", 43, 31, 0) = "1"
            carFeatures.rearSpoilerSpecified = True
            carFeatures.rearSpoiler = clsData.get_data("carr", 43, 32, 0) = "1"
            carFeatures.safetyBeltSpecified = True
            carFeatures.safetyBelt = clsData.get_data("carr", 43, 33, 0) = "1"
            carFeatures.safetyBeltsRearSpecified = True
            carFeatures.safetyBeltsRear = clsData.get_data("carr", 43, 34, 0) = "1"
            carFeatures.sunroofSpecified = True
            carFeatures.sunroof = clsData.get_data("carr", 43, 35, 0) = "1"
            carFeatures.taxiSpecified = True
            carFeatures.taxi = clsData.get_data("carr", 43, 36, 0) = "1"
            carFeatures.tiltSteeringWheelSpecified = True
            carFeatures.tiltSteeringWheel = clsData.get_data("carr", 43, 37, 0) = "1"
            carFeatures.trailerCouplingSpecified = True
            carFeatures.trailerCoupling = clsData.get_data("carr", 43, 38, 0) = "1"
            carFeatures.tuningSpecified = True
            carFeatures.tuning = clsData.get_data("carr", 43, 39, 0) = "1"
            carFeatures.v5RegistrationDocumentSpecified = True
            ' Position 40 is the V5 registration document and position 41, read next, is the last
            ' car flag. A sub-value beyond 41 in field 43 is never read.
            carFeatures.v5RegistrationDocument = clsData.get_data("carr", 43, 40, 0) = "1"
            carFeatures.xenonHeadlightsSpecified = True
            carFeatures.xenonHeadlights = clsData.get_data("carr", 43, 41, 0) = "1"


            ' The registration mark is copied even when empty. The emissions and consumption
            ' values after it are optional.
            _car.vrm = clsData.get_data("carr", 44, 0, 0)
            If clsData.get_data("carr", 45, 0, 0) = "" Then Else _car.emissionsCO2Specified = True : _car.emissionsCO2 = clsData.get_data("carr", 45, 0, 0)
            If clsData.get_data("carr", 46, 0, 0) = "" Then Else _car.emissionClassSpecified = True : _car.emissionClass = clsData.get_data("carr", 46, 0, 0)
            ' The three consumption figures in fields 47 to 49 are each optional, so any one can
            ' be sent without the others.
            If clsData.get_data("carr", 47, 0, 0) = "" Then Else _car.consumptionMpgCombinedSpecified = True : _car.consumptionMpgCombined = clsData.get_data("carr", 47, 0, 0)
            If clsData.get_data("carr", 48, 0, 0) = "" Then Else _car.consumptionMpgUrbanSpecified = True : _car.consumptionMpgUrban = clsData.get_data("carr", 48, 0, 0)
            If clsData.get_data("carr", 49, 0, 0) = "" Then Else _car.consumptionMpgExtraUrbanSpecified = True : _car.consumptionMpgExtraUrban = clsData.get_data("carr", 49, 0, 0)


            ' The car is set as the ad's Item only after every field has been read. A failure
            ' anywhere above therefore never returns an ad holding a partly built car.
            _ad.Item = _car

            Return _ad

        Catch ex As Exception

            ' DmsMsgbox shows the exception text, for example a conversion message, with an OK
            ' button. Apart from that message, the caller gets no error signal.
            clsDmsData.DmsMsgbox($"Ebay Data Validation Error{Environment.NewLine}{ex.Message}", MsgBoxStyle.OkOnly, Nothing)
            ' The empty ad has no Item, no image id and no internal number, so SaveAd sends field
            ' 1 without a stock number.
            Return New ad

        End Try

    End Function

    ''' <summary>
    ''' Builds a commercial truck advert from fields 50 to 91, plus the shared fields 1 to 14, with
    ''' the same empty-ad result on failure. Field 73 holds the best-offer values and field 75 the
    ''' feature flags at sub-positions 1 to 38.
    ''' </summary>
    Private Function BuildCommercial(EbayRecord As DynamicArray) As ad

        Dim clsData As New clsDmsData

        Try

            ' The record is wrapped as "comm". The shared fields 1 to 14 and the image id below
            ' are read exactly as in the car builder.
            clsData.CreateRecordOnly("comm")
            clsData.set_record("comm", EbayRecord)

            'General'''''''''''''''''''''''''''''''''''''''''''''''''
            Dim _ad As New ad
            _ad.location = clsData.get_data("comm", 1, 0, 0)
            _ad.title = clsData.get_data("comm", 2, 0, 0)
            _ad.subtitle = clsData.get_data("comm", 3, 0, 0)
            _ad.vehicleDescription = clsData.get_data("comm", 4, 0, 0).Replace("ü", " ")
            _ad.customTemplate = clsData.get_data("comm", 5, 0, 0).Replace("ü", " ")
            _ad.internalNumber = clsData.get_data("comm", 6, 0, 0)
            _ad.exportToGumtreeSpecified = True
            _ad.exportToGumtree = clsData.get_data("comm", 8, 0, 0) = "1"
            _ad.showAboutUsSpecified = True
            _ad.showAboutUs = clsData.get_data("comm", 9, 0, 0) = "1"
            _ad.showTermsAndConditionsSpecified = True
            _ad.showTermsAndConditions = clsData.get_data("comm", 10, 0, 0) = "1"
            _ad.showWarrantySpecified = True
            _ad.showWarranty = clsData.get_data("comm", 11, 0, 0) = "1"
            _ad.showReasonsToBuyFromUsSpecified = True
            _ad.showReasonsToBuyFromUs = clsData.get_data("comm", 12, 0, 0) = "1"
            _ad.videoUrl = clsData.get_data("comm", 13, 0, 0)
            _ad.websiteLink = clsData.get_data("comm", 14, 0, 0)
            Dim adt = ItemsChoiceType.imageId
            _ad.ItemsElementName = {adt}
            Dim cv As String = Split(clsData.get_data("comm", 6, 0, 0), ".")(0)
            _ad.Items = {cv}

            'commercialTruck''''''''''''''''''''''''''''''''''''''''''''
            clsData.CreateRecordOnly("welm")
            clsData.CreateRecordOnly("welmout")
            ' Type code "2" is the same commercial code that field 201 uses.
            clsData.set_data("welm", 1, 0, 0, "2") 'CommercialTruck
            clsData.set_data("welm", 2, 0, 0, clsData.get_data("comm", 202, 0, 0)) 'make
            clsData.set_data("welm", 3, 0, 0, clsData.get_data("comm", 203, 0, 0))  'model
            ' The lookup sends type "2" with fields 202 and 203, and the reply's fields 1 and 2
            ' become the truck's make and model, whatever they contain.
            clsData.set_record("welmout", clsData.CallProg("WIN.EBAY.LOOKUP.MAKE.MODEL", clsData.get_record("welm")))
            Dim SelMake As String = clsData.get_data("welmout", 1, 0, 0)
            Dim SelModel As String = clsData.get_data("welmout", 2, 0, 0)

            Dim _CT As New commercialTruck
            ' The sub-category in field 50 is copied even when empty. The custom make and model
            ' names come from fields 53 and 54.
            _CT.subCategory = clsData.get_data("comm", 50, 0, 0)
            _CT.make = SelMake
            _CT.model = SelModel
            _CT.customMakeName = clsData.get_data("comm", 53, 0, 0)
            _CT.customModelName = clsData.get_data("comm", 54, 0, 0)
            ' Type is copied even when empty, whereas the car skips an empty type.
            _CT.type = clsData.get_data("comm", 55, 0, 0)
            ' Colour is optional. Unlike the car, this type has no door count and no
            ' metallic-paint flag.
            If clsData.get_data("comm", 56, 0, 0) = "" Then Else _CT.colorSpecified = True : _CT.color = clsData.get_data("comm", 56, 0, 0)
            _CT.modelYear = clsData.get_data("comm", 57, 0, 0)
            ' The dates in fields 58, 62, 63 and 68 are read with get_dataDate rather than
            ' get_data, and an empty result skips that date. Only first registration sets a
            ' Specified flag.
            If clsData.get_dataDate("comm", 58, 0, 0) = "" Then Else _CT.firstRegistrationDateSpecified = True : Dim dDate = Convert.ToDateTime(clsData.get_dataDate("comm", 58, 0, 0)) : Dim dStringDate As String = dDate.ToString("yyyy-MM-dd") : _CT.firstRegistrationDate = dStringDate
            ' Mileage in field 59 is assigned without an empty check, as for cars.
            _CT.mileage = clsData.get_data("comm", 59, 0, 0)
            If clsData.get_data("comm", 60, 0, 0) = "" Then Else _CT.engineSizeSpecified = True : _CT.engineSize = clsData.get_data("comm", 60, 0, 0)
            If clsData.get_data("comm", 61, 0, 0) = "" Then Else _CT.powerSpecified = True : _CT.power = clsData.get_data("comm", 61, 0, 0)
            If clsData.get_dataDate("comm", 62, 0, 0) = "" Then Else Dim motd = Convert.ToDateTime(clsData.get_dataDate("comm", 62, 0, 0)) : _CT.motDate = motd.ToString("yyyy-MM")
            If clsData.get_dataDate("comm", 63, 0, 0) = "" Then Else Dim wed = Convert.ToDateTime(clsData.get_dataDate("comm", 63, 0, 0)) : _CT.warrantyManufacturerExpirationDate = wed.ToString("yyyy-MM")
            If clsData.get_data("comm", 64, 0, 0) = "" Then Else _CT.transmissionSpecified = True : _CT.transmission = clsData.get_data("comm", 64, 0, 0)
            If clsData.get_data("comm", 65, 0, 0) = "" Then Else _CT.fuelSpecified = True : _CT.fuel = clsData.get_data("comm", 65, 0, 0)
            If clsData.get_data("comm", 66, 0, 0) = "" Then Else _CT.conditionSpecified = True : _CT.condition = clsData.get_data("comm", 66, 0, 0)
            If clsData.get_data("comm", 67, 0, 0) = "" Then Else _CT.numPreviousOwnersSpecified = True : _CT.numPreviousOwners = clsData.get_data("comm", 67, 0, 0)
            If clsData.get_dataDate("comm", 68, 0, 0) = "" Then Else Dim rtd = Convert.ToDateTime(clsData.get_dataDate("comm", 68, 0, 0)) : _CT.roadTaxDate = rtd.ToString("yyyy-MM")
            If clsData.get_data("comm", 69, 0, 0) = "" Then Else _CT.wheelSpecified = True : _CT.wheel = clsData.get_data("comm", 69, 0, 0)
            ' Consumer price is always set here; the car sets it only when field 39 is not empty.
            _CT.consumerPrice = clsData.get_data("comm", 70, 0, 0)
            If clsData.get_data("comm", 71, 0, 0) = "" Then Else _CT.vatInformationSpecified = True : _CT.vatInformation = clsData.get_data("comm", 71, 0, 0)
            If clsData.get_data("comm", 72, 0, 0) = "" Then Else _CT.vatPercentSpecified = True : _CT.vatPercent = clsData.get_data("comm", 72, 0, 0)

            Dim offer As New bestOffer
            _CT.bestOffer = offer
            offer.showBestOffer = clsData.get_data("comm", 73, 1, 0) = "1"
            If clsData.get_data("comm", 73, 2, 0) = "" Then Else offer.bestOfferAutoRejectPriceSpecified = True : offer.bestOfferAutoRejectPrice = clsData.get_data("comm", 73, 2, 0)

            ' Trade price in field 74 is set only by this builder, and only when the field is not
            ' empty.
            If clsData.get_data("comm", 74, 0, 0) = "" Then Else _CT.tradePriceSpecified = True : _CT.tradePrice = clsData.get_data("comm", 74, 0, 0)

            ' All 38 truck flags below are marked Specified, so each one is sent as true or false.
            Dim truckFeatures As New commercialTruckFeatures
            _CT.features = truckFeatures
            ' Flags are read from field 75 by sub-position in this order, from 1 beaver tail to 38
            ' independent vehicle. The order differs from the car list, so a position does not
            ' mean the same feature across types.
            truckFeatures.beaverTailSpecified = True
            truckFeatures.beaverTail = clsData.get_data("comm", 75, 1, 0) = "1"
            truckFeatures.cranesSpecified = True
            truckFeatures.cranes = clsData.get_data("comm", 75, 2, 0) = "1"
            truckFeatures.crewCabSpecified = True
            truckFeatures.crewCab = clsData.get_data("comm", 75, 3, 0) = "1"
            truckFeatures.sleepingAreaSpecified = True
            truckFeatures.sleepingArea = clsData.get_data("comm", 75, 4, 0) = "1"
            truckFeatures.tailLiftSpecified = True
            truckFeatures.tailLift = clsData.get_data("comm", 75, 5, 0) = "1"
            truckFeatures.winchSpecified = True
            truckFeatures.winch = clsData.get_data("comm", 75, 6, 0) = "1"
            truckFeatures.fourWheelDriveSpecified = True
            truckFeatures.fourWheelDrive = clsData.get_data("comm", 75, 7, 0) = "1"
            truckFeatures.absSpecified = True
            truckFeatures.abs = clsData.get_data("comm", 75, 8, 0) = "1"
            truckFeatures.alarmSpecified = True
            truckFeatures.alarm = clsData.get_data("comm", 75, 9, 0) = "1"
            truckFeatures.discBrakesSpecified = True
            truckFeatures.discBrakes = clsData.get_data("comm", 75, 10, 0) = "1"
            truckFeatures.airbagDriverSpecified = True
            truckFeatures.airbagDriver = clsData.get_data("comm", 75, 11, 0) = "1"
            truckFeatures.espSpecified = True
            truckFeatures.esp = clsData.get_data("comm", 75, 12, 0) = "1"
            truckFeatures.immobilizerSpecified = True
            ' Position 13 here is immobilizer, the same feature the car list reads at position 22.
            ' The same feature sits at a different index in each type's list.
            truckFeatures.immobilizer = clsData.get_data("comm", 75, 13, 0) = "1"
            truckFeatures.airbagPassengerSpecified = True
            truckFeatures.airbagPassenger = clsData.get_data("comm", 75, 14, 0) = "1"
            truckFeatures.airbagSideSpecified = True
            truckFeatures.airbagSide = clsData.get_data("comm", 75, 15, 0) = "1"
            truckFeatures.xenonHeadlightsSpecified = True
            truckFeatures.xenonHeadlights = clsData.get_data("comm", 75, 16, 0) = "1"
            truckFeatures.radioSpecified = True
            truckFeatures.radio = clsData.get_data("comm", 75, 17, 0) = "1"
            truckFeatures.cassettePlayerSpecified = True
            truckFeatures.cassettePlayer = clsData.get_data("comm", 75, 18, 0) = "1"
            truckFeatures.cdMultichangerSpecified = True
            truckFeatures.cdMultichanger = clsData.get_data("comm", 75, 19, 0) = "1"
            truckFeatures.cdPlayerSpecified = True
            truckFeatures.cdPlayer = clsData.get_data("comm", 75, 20, 0) = "1"
            truckFeatures.mp3PlayerSpecified = True
            truckFeatures.mp3Player = clsData.get_data("comm", 75, 21, 0) = "1"
            truckFeatures.navigationSystemSpecified = True
            truckFeatures.navigationSystem = clsData.get_data("comm", 75, 22, 0) = "1"
            truckFeatures.premiumSoundSpecified = True
            truckFeatures.premiumSound = clsData.get_data("comm", 75, 23, 0) = "1"
            truckFeatures.airConditioningSpecified = True
            truckFeatures.airConditioning = clsData.get_data("comm", 75, 24, 0) = "1"
            truckFeatures.auxiliaryHeatingSpecified = True
            truckFeatures.auxiliaryHeating = clsData.get_data("comm", 75, 25, 0) = "1"
            truckFeatures.climateControlSpecified = True
            truckFeatures.climateControl = clsData.get_data("comm", 75, 26, 0) = "1"
            truckFeatures.cruiseControlSpecified = True
            truckFeatures.cruiseControl = clsData.get_data("comm", 75, 27, 0) = "1"
            truckFeatures.kitchenetteSpecified = True
            ' Position 28 kitchenette and position 33 sleeping berth, like position 4 sleeping
            ' area, appear only in the truck list.
            truckFeatures.kitchenette = clsData.get_data("comm", 75, 28, 0) = "1"
            truckFeatures.parkingSensorsSpecified = True
            truckFeatures.parkingSensors = clsData.get_data("comm", 75, 29, 0) = "1"
            truckFeatures.powerAssistedSteeringSpecified = True
            truckFeatures.powerAssistedSteering = clsData.get_data("comm", 75, 30, 0) = "1"
            truckFeatures.powerSeatsSpecified = True
            truckFeatures.powerSeats = clsData.get_data("comm", 75, 31, 0) = "1"
            truckFeatures.powerWindowsSpecified = True
            truckFeatures.powerWindows = clsData.get_data("comm", 75, 32, 0) = "1"
            truckFeatures.sleepingBerthSpecified = True
            truckFeatures.sleepingBerth = clsData.get_data("comm", 75, 33, 0) = "1"
            truckFeatures.sunroofSpecified = True
            truckFeatures.sunroof = clsData.get_data("comm", 75, 34, 0) = "1"
            truckFeatures.tvSpecified = True
            truckFeatures.tv = clsData.get_data("comm", 75, 35, 0) = "1"
            truckFeatures.importedVehicleSpecified = True
            truckFeatures.importedVehicle = clsData.get_data("comm", 75, 36, 0) = "1"
            truckFeatures.v5RegistrationDocumentSpecified = True
            truckFeatures.v5RegistrationDocument = clsData.get_data("comm", 75, 37, 0) = "1"
            truckFeatures.independentVehicleSpecified = True
            truckFeatures.independentVehicle = clsData.get_data("comm", 75, 38, 0) = "1"

            ' Weights, load and size values in fields 76 to 85 are each sent only when their field
            ' is not empty.
            If clsData.get_data("comm", 76, 0, 0) = "" Then Else _CT.grossVehicleWeightSpecified = True : _CT.grossVehicleWeight = clsData.get_data("comm", 76, 0, 0)
            If clsData.get_data("comm", 77, 0, 0) = "" Then Else _CT.loadCapacitySpecified = True : _CT.loadCapacity = clsData.get_data("comm", 77, 0, 0)
            If clsData.get_data("comm", 78, 0, 0) = "" Then Else _CT.loadingSpaceHeightSpecified = True : _CT.loadingSpaceHeight = clsData.get_data("comm", 78, 0, 0)
            If clsData.get_data("comm", 79, 0, 0) = "" Then Else _CT.loadingSpaceLengthSpecified = True : _CT.loadingSpaceLength = clsData.get_data("comm", 79, 0, 0)
            If clsData.get_data("comm", 80, 0, 0) = "" Then Else _CT.loadingSpaceWidthSpecified = True : _CT.loadingSpaceWidth = clsData.get_data("comm", 80, 0, 0)
            If clsData.get_data("comm", 81, 0, 0) = "" Then Else _CT.numberOfAxlesSpecified = True : _CT.numberOfAxles = clsData.get_data("comm", 81, 0, 0)
            ' Previously registered overseas is always sent from field 82, true only for "1", even
            ' though the weight and size values around it are optional.
            _CT.previouslyRegisteredOverseasSpecified = True
            _CT.previouslyRegisteredOverseas = clsData.get_data("comm", 82, 0, 0) = "1"
            If clsData.get_data("comm", 83, 0, 0) = "" Then Else _CT.tankerCapacitySpecified = True : _CT.tankerCapacity = clsData.get_data("comm", 83, 0, 0)
            If clsData.get_data("comm", 84, 0, 0) = "" Then Else _CT.totalHeightSpecified = True : _CT.totalHeight = clsData.get_data("comm", 84, 0, 0)
            If clsData.get_data("comm", 85, 0, 0) = "" Then Else _CT.totalLengthSpecified = True : _CT.totalLength = clsData.get_data("comm", 85, 0, 0)


            ' The registration mark in field 86 is copied even when empty. Fields 87 to 91 hold
            ' the same optional emissions and consumption values as the car's fields 45 to 49.
            _CT.vrm = clsData.get_data("comm", 86, 0, 0)
            If clsData.get_data("comm", 87, 0, 0) = "" Then Else _CT.emissionsCO2Specified = True : _CT.emissionsCO2 = clsData.get_data("comm", 87, 0, 0)
            If clsData.get_data("comm", 88, 0, 0) = "" Then Else _CT.emissionClassSpecified = True : _CT.emissionClass = clsData.get_data("comm", 88, 0, 0)
            If clsData.get_data("comm", 89, 0, 0) = "" Then Else _CT.consumptionMpgCombinedSpecified = True : _CT.consumptionMpgCombined = clsData.get_data("comm", 89, 0, 0)
            If clsData.get_data("comm", 90, 0, 0) = "" Then Else _CT.consumptionMpgUrbanSpecified = True : _CT.consumptionMpgUrban = clsData.get_data("comm", 90, 0, 0)
            If clsData.get_data("comm", 91, 0, 0) = "" Then Else _CT.consumptionMpgExtraUrbanSpecified = True : _CT.consumptionMpgExtraUrban = clsData.get_data("comm", 91, 0, 0)


            _ad.Item = _CT

            Return _ad

        Catch ex As Exception

            clsDmsData.DmsMsgbox($"Ebay Data Validation Error{Environment.NewLine}{ex.Message}", MsgBoxStyle.OkOnly, Nothing)
            Return New ad


        End Try

    End Function

    ''' <summary>
    ''' Builds a motorcycle advert from fields 97 to 126, plus the shared fields 1 to 14. Field 117
    ''' holds the best-offer values and field 118 the feature flags at sub-positions 1 to 20.
    ''' </summary>
    Private Function BuildMotorcycle(EbayRecord As DynamicArray) As ad

        Dim clsData As New clsDmsData

        Try

            ' The record is wrapped as "mcyc". The general block below repeats the car builder's
            ' shared-field reads field for field.
            clsData.CreateRecordOnly("mcyc")
            clsData.set_record("mcyc", EbayRecord)

            'General'''''''''''''''''''''''''''''''''''''''''''''
            Dim _ad As New ad
            _ad.location = clsData.get_data("mcyc", 1, 0, 0)
            _ad.title = clsData.get_data("mcyc", 2, 0, 0)
            _ad.subtitle = clsData.get_data("mcyc", 3, 0, 0)
            _ad.vehicleDescription = clsData.get_data("mcyc", 4, 0, 0).Replace("ü", " ")
            _ad.customTemplate = clsData.get_data("mcyc", 5, 0, 0).Replace("ü", " ")
            _ad.internalNumber = clsData.get_data("mcyc", 6, 0, 0)
            _ad.exportToGumtreeSpecified = True
            _ad.exportToGumtree = clsData.get_data("mcyc", 8, 0, 0) = "1"
            _ad.showAboutUsSpecified = True
            _ad.showAboutUs = clsData.get_data("mcyc", 9, 0, 0) = "1"
            _ad.showTermsAndConditionsSpecified = True
            _ad.showTermsAndConditions = clsData.get_data("mcyc", 10, 0, 0) = "1"
            _ad.showWarrantySpecified = True
            _ad.showWarranty = clsData.get_data("mcyc", 11, 0, 0) = "1"
            _ad.showReasonsToBuyFromUsSpecified = True
            _ad.showReasonsToBuyFromUs = clsData.get_data("mcyc", 12, 0, 0) = "1"
            _ad.videoUrl = clsData.get_data("mcyc", 13, 0, 0)
            _ad.websiteLink = clsData.get_data("mcyc", 14, 0, 0)
            Dim adt = ItemsChoiceType.imageId
            _ad.ItemsElementName = {adt}
            Dim cv As String = Split(clsData.get_data("mcyc", 6, 0, 0), ".")(0)
            _ad.Items = {cv}

            'Motorcycle'''''''''''''''''''''''''''''''''''''''''''''''''
            clsData.CreateRecordOnly("welm")
            clsData.CreateRecordOnly("welmout")
            clsData.set_data("welm", 1, 0, 0, "3") 'Motorcycle
            clsData.set_data("welm", 2, 0, 0, clsData.get_data("mcyc", 202, 0, 0)) 'make
            clsData.set_data("welm", 3, 0, 0, clsData.get_data("mcyc", 203, 0, 0))  'model
            ' The lookup sends type "3" with fields 202 and 203, and uses reply fields 1 and 2 as
            ' they come back.
            clsData.set_record("welmout", clsData.CallProg("WIN.EBAY.LOOKUP.MAKE.MODEL", clsData.get_record("welm")))
            Dim SelMake As String = clsData.get_data("welmout", 1, 0, 0)
            Dim SelModel As String = clsData.get_data("welmout", 2, 0, 0)

            Dim _M As New motorcycle
            _M.make = SelMake
            _M.model = SelModel
            ' The custom make and model names come from fields 97 and 98, and type from 99. All
            ' three are copied even when empty.
            _M.customMakeName = clsData.get_data("mcyc", 97, 0, 0)
            _M.customModelName = clsData.get_data("mcyc", 98, 0, 0)
            _M.type = clsData.get_data("mcyc", 99, 0, 0)
            If clsData.get_data("mcyc", 100, 0, 0) = "" Then Else _M.colorSpecified = True : _M.color = clsData.get_data("mcyc", 100, 0, 0)
            _M.metallicPaintSpecified = True
            _M.metallicPaint = clsData.get_data("mcyc", 101, 0, 0) = "1"

            ' The model year sits at field 126, after the emissions fields, not next to the first
            ' registration date.
            _M.modelYear = clsData.get_data("mcyc", 126, 0, 0)
            If clsData.get_dataDate("mcyc", 102, 0, 0) = "" Then Else _M.firstRegistrationDateSpecified = True : Dim dDate = Convert.ToDateTime(clsData.get_dataDate("mcyc", 102, 0, 0)) : Dim dStringDate As String = dDate.ToString("yyyy-MM-dd") : _M.firstRegistrationDate = dStringDate
            ' Mileage in field 103 is assigned without an empty check. First registration above
            ' uses field 102 and the same yyyy-MM-dd form as the other types.
            _M.mileage = clsData.get_data("mcyc", 103, 0, 0)
            If clsData.get_data("mcyc", 104, 0, 0) = "" Then Else _M.engineSizeSpecified = True : _M.engineSize = clsData.get_data("mcyc", 104, 0, 0)
            If clsData.get_data("mcyc", 105, 0, 0) = "" Then Else _M.powerSpecified = True : _M.power = clsData.get_data("mcyc", 105, 0, 0)
            If clsData.get_data("mcyc", 106, 0, 0) = "" Then Else _M.conditionSpecified = True : _M.condition = clsData.get_data("mcyc", 106, 0, 0)
            If clsData.get_data("mcyc", 107, 0, 0) = "" Then Else _M.numPreviousOwnersSpecified = True : _M.numPreviousOwners = clsData.get_data("mcyc", 107, 0, 0)
            ' Road tax from field 108 is sent as year and month only, the same as for cars and
            ' trucks.
            If clsData.get_dataDate("mcyc", 108, 0, 0) = "" Then Else Dim rtd = Convert.ToDateTime(clsData.get_dataDate("mcyc", 108, 0, 0)) : _M.roadTaxDate = rtd.ToString("yyyy-MM")
            ' Only the year of the MOT date is used, sent as "YEAR_" plus the year: a date in 2021
            ' gives "YEAR_2021".
            If clsData.get_dataDate("mcyc", 109, 0, 0) = "" Then Else _M.motExpirationSpecified = True : Dim dat = Convert.ToDateTime(clsData.get_dataDate("mcyc", 109, 0, 0)) : Dim date1 As String = dat.ToString("yyyy") : _M.motExpiration = "YEAR_" & date1
            ' Warranty for this type is a month count in field 110 rather than an expiry date,
            ' sent only when the field is not empty.
            If clsData.get_data("mcyc", 110, 0, 0) = "" Then Else _M.remainingMonthsOfWarrantySpecified = True : _M.remainingMonthsOfWarranty = clsData.get_data("mcyc", 110, 0, 0)
            ' Gear type, drive type and start type in fields 111 to 113 exist only for
            ' motorcycles, and each is optional.
            If clsData.get_data("mcyc", 111, 0, 0) = "" Then Else _M.gearTypeSpecified = True : _M.gearType = clsData.get_data("mcyc", 111, 0, 0)
            If clsData.get_data("mcyc", 112, 0, 0) = "" Then Else _M.driveTypeSpecified = True : _M.driveType = clsData.get_data("mcyc", 112, 0, 0)
            If clsData.get_data("mcyc", 113, 0, 0) = "" Then Else _M.startTypeSpecified = True : _M.startType = clsData.get_data("mcyc", 113, 0, 0)
            ' Consumer price in field 114 is assigned without an empty check, as in the commercial
            ' builder.
            _M.consumerPrice = clsData.get_data("mcyc", 114, 0, 0)
            If clsData.get_data("mcyc", 115, 0, 0) = "" Then Else _M.vatInformationSpecified = True : _M.vatInformation = clsData.get_data("mcyc", 115, 0, 0)
            If clsData.get_data("mcyc", 116, 0, 0) = "" Then Else _M.vatPercentSpecified = True : _M.vatPercent = clsData.get_data("mcyc", 116, 0, 0)
            Dim offer As New bestOffer
            _M.bestOffer = offer
            offer.showBestOffer = clsData.get_data("mcyc", 117, 1, 0) = "1"
            If clsData.get_data("mcyc", 117, 2, 0) = "" Then Else offer.bestOfferAutoRejectPriceSpecified = True : offer.bestOfferAutoRejectPrice = clsData.get_data("mcyc", 117, 2, 0)

            ' All 20 motorcycle flags are marked Specified. Position 8, anti-lock brakes, is the
            ' feature that the car and truck lists call abs.
            Dim bikeFeatures As New motorcycleFeatures
            _M.features = bikeFeatures
            ' Flags are read from field 118 by sub-position in this order, from 1 bodywork fairing
            ' to 20 independent vehicle.
            bikeFeatures.bodyworkFairingSpecified = True
            bikeFeatures.bodyworkFairing = clsData.get_data("mcyc", 118, 1, 0) = "1"
            bikeFeatures.handlebarsClipOnsSpecified = True
            bikeFeatures.handlebarsClipOns = clsData.get_data("mcyc", 118, 2, 0) = "1"
            bikeFeatures.headlightsSpecified = True
            bikeFeatures.headlights = clsData.get_data("mcyc", 118, 3, 0) = "1"
            bikeFeatures.mirrorsSpecified = True
            bikeFeatures.mirrors = clsData.get_data("mcyc", 118, 4, 0) = "1"
            bikeFeatures.paintJobSpecified = True
            bikeFeatures.paintJob = clsData.get_data("mcyc", 118, 5, 0) = "1"
            bikeFeatures.rearLightsIndicatorsSpecified = True
            bikeFeatures.rearLightsIndicators = clsData.get_data("mcyc", 118, 6, 0) = "1"
            bikeFeatures.windshieldSpecified = True
            bikeFeatures.windshield = clsData.get_data("mcyc", 118, 7, 0) = "1"
            bikeFeatures.antiLockBrakesSpecified = True
            bikeFeatures.antiLockBrakes = clsData.get_data("mcyc", 118, 8, 0) = "1"
            bikeFeatures.caseTopcaseSpecified = True
            bikeFeatures.caseTopcase = clsData.get_data("mcyc", 118, 9, 0) = "1"
            bikeFeatures.immobiliserSpecified = True
            bikeFeatures.immobiliser = clsData.get_data("mcyc", 118, 10, 0) = "1"
            bikeFeatures.rollingBarsFrameSliderSpecified = True
            bikeFeatures.rollingBarsFrameSlider = clsData.get_data("mcyc", 118, 11, 0) = "1"
            bikeFeatures.seatCoverSoloSeatSpecified = True
            bikeFeatures.seatCoverSoloSeat = clsData.get_data("mcyc", 118, 12, 0) = "1"
            bikeFeatures.securityAlarmSpecified = True
            bikeFeatures.securityAlarm = clsData.get_data("mcyc", 118, 13, 0) = "1"
            bikeFeatures.steeringDamperSpecified = True
            bikeFeatures.steeringDamper = clsData.get_data("mcyc", 118, 14, 0) = "1"
            bikeFeatures.brakesSpecified = True
            bikeFeatures.brakes = clsData.get_data("mcyc", 118, 15, 0) = "1"
            bikeFeatures.specialExhaustSlipOnSpecified = True
            bikeFeatures.specialExhaustSlipOn = clsData.get_data("mcyc", 118, 16, 0) = "1"
            bikeFeatures.suspensionSpecified = True
            bikeFeatures.suspension = clsData.get_data("mcyc", 118, 17, 0) = "1"
            bikeFeatures.tunedEngineSpecified = True
            bikeFeatures.tunedEngine = clsData.get_data("mcyc", 118, 18, 0) = "1"
            bikeFeatures.v5RegistrationDocumentSpecified = True
            bikeFeatures.v5RegistrationDocument = clsData.get_data("mcyc", 118, 19, 0) = "1"
            bikeFeatures.independentVehicleSpecified = True
            bikeFeatures.independentVehicle = clsData.get_data("mcyc", 118, 20, 0) = "1"

            ' Overseas registration is always sent from field 119, true only for "1".
            _M.previouslyRegisteredOverseasSpecified = True
            _M.previouslyRegisteredOverseas = clsData.get_data("mcyc", 119, 0, 0) = "1"

            ' The registration mark in field 120 is copied as is. Fields 121 to 125 are the
            ' optional emissions and consumption values.
            _M.vrm = clsData.get_data("mcyc", 120, 0, 0)
            If clsData.get_data("mcyc", 121, 0, 0) = "" Then Else _M.emissionsCO2Specified = True : _M.emissionsCO2 = clsData.get_data("mcyc", 121, 0, 0)
            If clsData.get_data("mcyc", 122, 0, 0) = "" Then Else _M.emissionClassSpecified = True : _M.emissionClass = clsData.get_data("mcyc", 122, 0, 0)
            If clsData.get_data("mcyc", 123, 0, 0) = "" Then Else _M.consumptionMpgCombinedSpecified = True : _M.consumptionMpgCombined = clsData.get_data("mcyc", 123, 0, 0)
            If clsData.get_data("mcyc", 124, 0, 0) = "" Then Else _M.consumptionMpgUrbanSpecified = True : _M.consumptionMpgUrban = clsData.get_data("mcyc", 124, 0, 0)
            If clsData.get_data("mcyc", 125, 0, 0) = "" Then Else _M.consumptionMpgExtraUrbanSpecified = True : _M.consumptionMpgExtraUrban = clsData.get_data("mcyc", 125, 0, 0)


            _ad.Item = _M

            Return _ad

        Catch ex As Exception

            clsDmsData.DmsMsgbox($"Ebay Data Validation Error{Environment.NewLine}{ex.Message}", MsgBoxStyle.OkOnly, Nothing)
            Return New ad

        End Try

    End Function

    ''' <summary>
    ''' Builds a motorhome advert from fields 131 to 170, plus the shared fields 1 to 14. Only the
    ''' make goes through the back-office lookup; the model is sent as the free text in field 131.
    ''' Field 150 holds the best-offer values. There is no feature flag list for this type.
    ''' </summary>
    Private Function BuildMotorhome(EbayRecord As DynamicArray) As ad

        Dim clsData As New clsDmsData

        Try

            clsData.CreateRecordOnly("mhome")
            ' The record is wrapped as "mhome". The shared fields 1 to 14 and the image id follow
            ' the same reads as in the other builders.
            clsData.set_record("mhome", EbayRecord)

            'General'''''''''''''''''''''''''''''''''''''''''''''
            Dim _ad As New ad
            _ad.location = clsData.get_data("mhome", 1, 0, 0)
            _ad.title = clsData.get_data("mhome", 2, 0, 0)
            _ad.subtitle = clsData.get_data("mhome", 3, 0, 0)
            _ad.vehicleDescription = clsData.get_data("mhome", 4, 0, 0).Replace("ü", " ")
            _ad.customTemplate = clsData.get_data("mhome", 5, 0, 0).Replace("ü", " ")
            _ad.internalNumber = clsData.get_data("mhome", 6, 0, 0)
            _ad.exportToGumtreeSpecified = True
            _ad.exportToGumtree = clsData.get_data("mhome", 8, 0, 0) = "1"
            _ad.showAboutUsSpecified = True
            _ad.showAboutUs = clsData.get_data("mhome", 9, 0, 0) = "1"
            _ad.showTermsAndConditionsSpecified = True
            _ad.showTermsAndConditions = clsData.get_data("mhome", 10, 0, 0) = "1"
            _ad.showWarrantySpecified = True
            _ad.showWarranty = clsData.get_data("mhome", 11, 0, 0) = "1"
            _ad.showReasonsToBuyFromUsSpecified = True
            _ad.showReasonsToBuyFromUs = clsData.get_data("mhome", 12, 0, 0) = "1"
            _ad.videoUrl = clsData.get_data("mhome", 13, 0, 0)
            _ad.websiteLink = clsData.get_data("mhome", 14, 0, 0)
            Dim adt = ItemsChoiceType.imageId
            _ad.ItemsElementName = {adt}
            Dim cv As String = Split(clsData.get_data("mhome", 6, 0, 0), ".")(0)
            _ad.Items = {cv}

            'Motorhome''''''''''''''''''''''''''
            clsData.CreateRecordOnly("welm")
            clsData.CreateRecordOnly("welmout")
            ' Only the make is sent for lookup and only reply field 1 is read. This matches the
            ' motorhome list file, which is a make list rather than a make and model list.
            clsData.set_data("welm", 1, 0, 0, "4") 'Motorhome
            clsData.set_data("welm", 2, 0, 0, clsData.get_data("mhome", 202, 0, 0)) 'make
            clsData.set_record("welmout", clsData.CallProg("WIN.EBAY.LOOKUP.MAKE.MODEL", clsData.get_record("welm")))
            Dim SelMake As String = clsData.get_data("welmout", 1, 0, 0)

            Dim _MH As New motorhome
            _MH.make = SelMake
            _MH.modelName = clsData.get_data("mhome", 131, 0, 0)
            _MH.customMakeName = clsData.get_data("mhome", 132, 0, 0)
            ' Type is optional here and has a Specified flag. The truck and motorcycle builders
            ' copy type without any check.
            If clsData.get_data("mhome", 133, 0, 0) = "" Then Else _MH.typeSpecified = True : _MH.type = clsData.get_data("mhome", 133, 0, 0)
            ' Subtype in field 134 is copied even when empty.
            _MH.subtype = clsData.get_data("mhome", 134, 0, 0)
            If clsData.get_data("mhome", 135, 0, 0) = "" Then Else _MH.colorSpecified = True : _MH.color = clsData.get_data("mhome", 135, 0, 0)
            ' Model year in field 136 is assigned without an empty check.
            _MH.modelYear = clsData.get_data("mhome", 136, 0, 0)
            If clsData.get_dataDate("mhome", 137, 0, 0) = "" Then Else _MH.firstRegistrationDateSpecified = True : Dim dDate = Convert.ToDateTime(clsData.get_dataDate("mhome", 137, 0, 0)) : Dim dStringDate As String = dDate.ToString("yyyy-MM-dd") : _MH.firstRegistrationDate = dStringDate
            ' Mileage is always flagged to be sent, unlike the optional values around it.
            _MH.mileageSpecified = True
            _MH.mileage = clsData.get_data("mhome", 138, 0, 0)
            If clsData.get_data("mhome", 139, 0, 0) = "" Then Else _MH.engineSizeSpecified = True : _MH.engineSize = clsData.get_data("mhome", 139, 0, 0)
            If clsData.get_data("mhome", 140, 0, 0) = "" Then Else _MH.powerSpecified = True : _MH.power = clsData.get_data("mhome", 140, 0, 0)
            If clsData.get_data("mhome", 141, 0, 0) = "" Then Else _MH.transmissionSpecified = True : _MH.transmission = clsData.get_data("mhome", 141, 0, 0)
            If clsData.get_data("mhome", 142, 0, 0) = "" Then Else _MH.fuelSpecified = True : _MH.fuel = clsData.get_data("mhome", 142, 0, 0)
            If clsData.get_data("mhome", 143, 0, 0) = "" Then Else _MH.conditionSpecified = True : _MH.condition = clsData.get_data("mhome", 143, 0, 0)
            If clsData.get_data("mhome", 144, 0, 0) = "" Then Else _MH.numPreviousOwnersSpecified = True : _MH.numPreviousOwners = clsData.get_data("mhome", 144, 0, 0)
            ' Road tax is the only year-and-month date for this type. No MOT or
            ' manufacturer-warranty date is read; fields 154, 155 and 160 carry those topics as
            ' plain optional values instead.
            If clsData.get_dataDate("mhome", 145, 0, 0) = "" Then Else Dim rtd = Convert.ToDateTime(clsData.get_dataDate("mhome", 145, 0, 0)) : _MH.roadTaxDate = rtd.ToString("yyyy-MM")
            If clsData.get_data("mhome", 146, 0, 0) = "" Then Else _MH.wheelSpecified = True : _MH.wheel = clsData.get_data("mhome", 146, 0, 0)
            _MH.consumerPrice = clsData.get_data("mhome", 147, 0, 0)
            If clsData.get_data("mhome", 148, 0, 0) = "" Then Else _MH.vatInformationSpecified = True : _MH.vatInformation = clsData.get_data("mhome", 148, 0, 0)
            If clsData.get_data("mhome", 149, 0, 0) = "" Then Else _MH.vatPercentSpecified = True : _MH.vatPercent = clsData.get_data("mhome", 149, 0, 0)

            ' Here the best offer is filled from field 150 before it is attached to the motorhome,
            ' the reverse of the order the other builders use.
            Dim offer As New bestOffer
            offer.showBestOffer = clsData.get_data("mhome", 150, 1, 0) = "1"
            If clsData.get_data("mhome", 150, 2, 0) = "" Then Else offer.bestOfferAutoRejectPriceSpecified = True : offer.bestOfferAutoRejectPrice = clsData.get_data("mhome", 150, 2, 0)
            _MH.bestOffer = offer

            ' The motorhome-only values in fields 152 to 164 are each sent only when their field
            ' is not empty, except the overseas flag in 159, which is always sent.
            If clsData.get_data("mhome", 152, 0, 0) = "" Then Else _MH.fridgeFreezerSpecified = True : _MH.fridgeFreezer = clsData.get_data("mhome", 152, 0, 0)
            If clsData.get_data("mhome", 153, 0, 0) = "" Then Else _MH.grossVehicleWeightSpecified = True : _MH.grossVehicleWeight = clsData.get_data("mhome", 153, 0, 0)
            If clsData.get_data("mhome", 154, 0, 0) = "" Then Else _MH.manufacturerWarrantySpecified = True : _MH.manufacturerWarranty = clsData.get_data("mhome", 154, 0, 0)
            If clsData.get_data("mhome", 155, 0, 0) = "" Then Else _MH.motCertificateSpecified = True : _MH.motCertificate = clsData.get_data("mhome", 155, 0, 0)
            If clsData.get_data("mhome", 156, 0, 0) = "" Then Else _MH.numberOfAxlesSpecified = True : _MH.numberOfAxles = clsData.get_data("mhome", 156, 0, 0)
            If clsData.get_data("mhome", 157, 0, 0) = "" Then Else _MH.numberOfBedroomsSpecified = True : _MH.numberOfBedrooms = clsData.get_data("mhome", 157, 0, 0)
            If clsData.get_data("mhome", 158, 0, 0) = "" Then Else _MH.numberOfSlideOutsSpecified = True : _MH.numberOfSlideOuts = clsData.get_data("mhome", 158, 0, 0)

            _MH.previouslyRegisteredOverseasSpecified = True
            _MH.previouslyRegisteredOverseas = clsData.get_data("mhome", 159, 0, 0) = "1"

            If clsData.get_data("mhome", 160, 0, 0) = "" Then Else _MH.sellersWarrantySpecified = True : _MH.sellersWarranty = clsData.get_data("mhome", 160, 0, 0)
            If clsData.get_data("mhome", 161, 0, 0) = "" Then Else _MH.totalLengthSpecified = True : _MH.totalLength = clsData.get_data("mhome", 161, 0, 0)
            If clsData.get_data("mhome", 162, 0, 0) = "" Then Else _MH.waterCapacitySpecified = True : _MH.waterCapacity = clsData.get_data("mhome", 162, 0, 0)
            If clsData.get_data("mhome", 163, 0, 0) = "" Then Else _MH.waterTemperatureSpecified = True : _MH.waterTemperature = clsData.get_data("mhome", 163, 0, 0)
            If clsData.get_data("mhome", 164, 0, 0) = "" Then Else _MH.widthSpecified = True : _MH.width = clsData.get_data("mhome", 164, 0, 0)


            ' The registration mark in field 165 is copied as is. Fields 166 to 170 match the
            ' optional emissions and consumption values of the other types.
            _MH.vrm = clsData.get_data("mhome", 165, 0, 0)
            If clsData.get_data("mhome", 166, 0, 0) = "" Then Else _MH.emissionsCO2Specified = True : _MH.emissionsCO2 = clsData.get_data("mhome", 166, 0, 0)
            If clsData.get_data("mhome", 167, 0, 0) = "" Then Else _MH.emissionClassSpecified = True : _MH.emissionClass = clsData.get_data("mhome", 167, 0, 0)
            If clsData.get_data("mhome", 168, 0, 0) = "" Then Else _MH.consumptionMpgCombinedSpecified = True : _MH.consumptionMpgCombined = clsData.get_data("mhome", 168, 0, 0)
            If clsData.get_data("mhome", 169, 0, 0) = "" Then Else _MH.consumptionMpgUrbanSpecified = True : _MH.consumptionMpgUrban = clsData.get_data("mhome", 169, 0, 0)
            If clsData.get_data("mhome", 170, 0, 0) = "" Then Else _MH.consumptionMpgExtraUrbanSpecified = True : _MH.consumptionMpgExtraUrban = clsData.get_data("mhome", 170, 0, 0)


            ' The motorhome becomes the ad's Item with no features object attached, because this
            ' type reads no flag list.
            _ad.Item = _MH

            Return _ad

        Catch ex As Exception

            clsDmsData.DmsMsgbox($"Ebay Data Validation Error{Environment.NewLine}{ex.Message}", MsgBoxStyle.OkOnly, Nothing)
            Return New ad

        End Try

    End Function

End Class

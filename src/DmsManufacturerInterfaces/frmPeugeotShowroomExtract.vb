' Loads two mapping lists for the user's branch when the form opens. When the first button is
' clicked, it builds a dated XML showroom extract in the temp documents folder. It calls a host
' extract program for the branch, then streams the reply as a header block, a DEALER element and
' one INDIVIDUAL element per customer. Each customer holds nested LEAD elements, and each lead
' makes its own host call to fetch its ACTIVITY elements. The shared dms record "Data" is created
' by the load handler and reused by the extract, so loading must run first. The finished file is
' then opened with the shell's default handler.
Imports System.IO
Imports System.Xml
Imports DorleVo
Imports TalvoTia
Imports frmDmsBase = TalvoTia.frmDmsBase
Public Class frmPeugeotShowroomExtract
    ''' <summary>
    ''' Filled at load by splitting fields 2 and 1 of the "Maps" reply on value marks. They stay
    ''' empty arrays if the load fails.
    ''' </summary>
    Private _Maps() As String = {}
    Private _Typs() As String = {}
    ''' <summary>
    ''' Returns its argument unchanged, so the lead and activity method, source, marketing and type
    ''' nodes carry the raw host value.
    ''' </summary>
    Public Function FindPeuType(ByVal navType As String) As String
        Return navType
    End Function
    Private Sub frmPeugeotShowroomExtract_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Data")
            ' Only the branch number is sent, so the mappings returned are per branch.
            dms.Data("Data", 1, 0, 0) = frmDmsBase.DmsUser.BranchNo
            dms.CreateRecordOnly("Maps")
            dms.Record("Maps") = dms.CallProg("WIN.PSA.SETUP.MAPPINGS.LOAD", dms.Record("Data"))
            ' Element 0 of each array holds the first value of the field, not the second.
            _Maps = dms.Data("Maps", 2, 0, 0).Split(clsDmsData.VM)
            _Typs = dms.Data("Maps", 1, 0, 0).Split(clsDmsData.VM)
        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes one element holding text, and WriteString escapes characters such as ampersand and
    ''' less-than. Exceptions are logged and swallowed, so a failing node does not stop the extract.
    ''' </summary>
    Private Sub createNode(ByVal nodeName As String, ByVal nodeValue As String, ByVal writer As XmlWriter)
        Try
            writer.WriteStartElement(nodeName)
            writer.WriteString(nodeValue)
            writer.WriteEndElement()
        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click
        Dim writer As XmlWriter = Nothing
        Try
            Dim dataFrom As String = DmsTextBox1.Text
            Dim dataTo As String = DmsTextBox2.Text
            ' The name uses day, month and four-digit year in ddMMyyyy order. A second run on the
            ' same day writes to the same path, and XmlTextWriter replaces the earlier file.
            Dim fileName As String = "PEU_SHOWROOM_" & Date.Now.Day.ToString("00") & Date.Now.Month.ToString("00") & Date.Now.Year.ToString("0000") & ".xml"
            Dim fileDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, fileName)
            ' A Nothing encoding makes XmlTextWriter write UTF-8 without an encoding attribute in
            ' the declaration.
            writer = New XmlTextWriter(fileDir, Nothing)
            ' True marks the declaration standalone="yes".
            writer.WriteStartDocument(True)
            ' This element stays open until the end of the loop, so it acts as the document root
            ' and holds DEALER and every INDIVIDUAL.
            writer.WriteStartElement("TECHNICAL_HEADER")
            createNode("COUNTRY_CODE", "GB", writer)
            createNode("AP_AC", "AP", writer)
            createNode("FIRST_DATE", dataFrom, writer)
            createNode("LAST_DATE", dataTo, writer)
            createNode("FILE_TYPE", "Data for GDO REPORTING", writer)
            ' Date.Today is converted to text implicitly with the current culture's date format,
            ' so the output varies with machine settings.
            createNode("TRANSFER_DATE", Date.Today, writer)
            createNode("EXTRACT_VERSION", "01", writer)
            dms.CreateRecordOnly("res")
            dms.Data("Data", 1, 0, 0) = frmDmsBase.DmsUser.BranchNo
            ' The host query takes its dates from fields 1 and 2 of the "params" record, not from
            ' the text boxes. The text box values only go into the header and the activity calls.
            dms.Data("Data", 2, 0, 0) = dms.DataDate("params", 1, 0, 0)
            dms.Data("Data", 3, 0, 0) = dms.DataDate("params", 2, 0, 0)
            dms.PleaseWait("Obtaining Showroom Data...")
            ' In the reply, field 1 holds the dealer code. Fields 2 to 29 carry one value per
            ' customer. Fields 100 to 133 carry one value per customer, with one subvalue per
            ' lead.
            dms.Record("res") = dms.CallProg("WIN.PSA.SHOWROOM.EXTRACT.LEADS", dms.Record("Data"))
            writer.WriteStartElement("DEALER")
            createNode("DEALER_CODE", dms.Data("res", 1, 0, 0), writer)
            writer.WriteEndElement()
            Dim custArray As String() = dms.Record("res").StringVal.Split(DorleVo.clsDmsData.AM)
            ' The customer count comes from the values in field 2, the customer id. If it is zero,
            ' the loop is skipped and no INDIVIDUAL elements are written.
            Dim t As Integer = dms.Dcount("res", 2, 0)
            Dim vmArray As String()
            Dim cc As Integer
            For c As Integer = 1 To t
                writer.WriteStartElement("INDIVIDUAL")
                createNode("EXT_ID_URN", dms.Data("res", 2, c, 0), writer)
                createNode("ORIGINATING_SYSTEM", dms.Data("res", 3, c, 0), writer)
                createNode("INDIVIDUAL_CREATION_DATE", dms.Data("res", 4, c, 0), writer)
                createNode("INDIVIDUAL_LAST_UPDATE", dms.Data("res", 5, c, 0), writer)
                createNode("INDIVIDUAL_TYPE", dms.Data("res", 6, c, 0), writer)
                createNode("INDIVIDUAL_TITLE", dms.Data("res", 7, c, 0), writer)
                createNode("INDIVIDUAL_GENDER", dms.Data("res", 8, c, 0), writer)
                createNode("INDIVIDUAL_NAME1", dms.Data("res", 9, c, 0), writer)
                createNode("INDIVIDUAL_NAME2", dms.Data("res", 10, c, 0), writer)
                createNode("INDIVIDUAL_FIRSTNAME", dms.Data("res", 11, c, 0), writer)
                createNode("INDIVIDUAL_CONTACT_NAME", dms.Data("res", 12, c, 0), writer)
                createNode("INDIVIDUAL_CONTACT_FIRSTNAME", dms.Data("res", 13, c, 0), writer)
                createNode("INDIVIDUAL_DOB", dms.Data("res", 14, c, 0), writer)
                ' Elements are written in this fixed output order, so the post code from field 15
                ' comes after the two address lines from fields 16 and 17.
                createNode("INDIVIDUAL_ADDRESS1", dms.Data("res", 16, c, 0), writer)
                createNode("INDIVIDUAL_ADDRESS2", dms.Data("res", 17, c, 0), writer)
                createNode("INDIVIDUAL_POST_CODE", dms.Data("res", 15, c, 0), writer)
                createNode("INDIVIDUAL_ADDRESS3", dms.Data("res", 18, c, 0), writer)
                createNode("INDIVIDUAL_ADDRESS4", dms.Data("res", 19, c, 0), writer)
                createNode("INDIVIDUAL_ADDRESS5", dms.Data("res", 20, c, 0), writer)
                createNode("INDIVIDUAL_PERSONAL_TELEPHONE", dms.Data("res", 21, c, 0), writer)
                createNode("INDIVIDUAL_MOBILE", dms.Data("res", 22, c, 0), writer)
                createNode("INDIVIDUAL_PRO_TELEPHONE", dms.Data("res", 23, c, 0), writer)
                createNode("INDIVIDUAL_EMAIL", dms.Data("res", 24, c, 0), writer)
                createNode("INDIVIDUAL_FLAG1", dms.Data("res", 25, c, 0), writer)
                createNode("INDIVIDUAL_FLAG2", dms.Data("res", 26, c, 0), writer)
                createNode("INDIVIDUAL_FLAG3", dms.Data("res", 27, c, 0), writer)
                createNode("INDIVIDUAL_FLAG4", dms.Data("res", 28, c, 0), writer)
                createNode("INDIVIDUAL_DELETE_DATE", dms.Data("res", 29, c, 0), writer)
                'Leads
                vmArray = dms.Data("res", 104, c, 0).Split(clsDmsData.SVM)
                For cc = 1 To dms.Dcount("res", 100, c)
                    ' A lead is written only when its owner subvalue in field 100 matches this
                    ' customer's id in field 2. For example, with id X and field 100 holding X, Y,
                    ' X, leads 1 and 3 are written and lead 2 is skipped.
                    If dms.Data("res", 100, c, cc) = dms.Data("res", 2, c, 0) Then
                        writer.WriteStartElement("LEAD")
                        createNode("ENQUIRY_ID", dms.Data("res", 101, c, cc), writer)
                        createNode("LEAD_CREATION_DATE", dms.Data("res", 102, c, cc), writer)
                        createNode("LEAD_UPDATE", dms.Data("res", 103, c, cc), writer)
                        createNode("LEAD_METHOD", FindPeuType(dms.Data("res", 104, c, cc)), writer)
                        createNode("LEAD_SOURCE", FindPeuType(dms.Data("res", 105, c, cc)), writer)
                        createNode("LEAD_TYPE", dms.Data("res", 106, c, cc), writer)
                        createNode("LEAD_TYPE_OPP", dms.Data("res", 107, c, cc), writer)
                        createNode("LEAD_DATE_FIRST_CONTACT", dms.Data("res", 108, c, cc), writer)
                        createNode("LEAD_NATURE", dms.Data("res", 109, c, cc), writer)
                        createNode("LEAD_MARKETING_ID", FindPeuType(dms.Data("res", 110, c, cc)), writer)
                        createNode("LEAD_LABEL", dms.Data("res", 111, c, cc), writer)
                        createNode("LEAD_APV", dms.Data("res", 112, c, cc), writer)
                        createNode("LEAD_FINANCE", dms.Data("res", 113, c, cc), writer)
                        createNode("LEAD_ACTUAL_MAKE", dms.Data("res", 114, c, cc), writer)
                        createNode("LEAD_ACTUAL_MODEL", dms.Data("res", 115, c, cc), writer)
                        createNode("LEAD_ACTUAL_CAP", dms.Data("res", 116, c, cc), writer)
                        createNode("LEAD_ACTUAL_EXPERIAN", dms.Data("res", 117, c, cc), writer)
                        createNode("LEAD_ACTUAL_EXCHANGE", dms.Data("res", 118, c, cc), writer)
                        createNode("LEAD_ACTUAL_REG_NO", dms.Data("res", 119, c, cc), writer)
                        createNode("LEAD_ACTUAL_MILEAGE", dms.Data("res", 120, c, cc), writer)
                        createNode("LEAD_INTEREST_MAKE", dms.Data("res", 121, c, cc), writer)
                        createNode("LEAD_INTEREST_MODEL", dms.Data("res", 122, c, cc), writer)
                        createNode("LEAD_INTEREST_TYPE", dms.Data("res", 123, c, cc), writer)
                        createNode("LEAD_INTEREST_MILEAGE", dms.Data("res", 124, c, cc), writer)
                        createNode("LEAD_PURCHASED_MAKE", dms.Data("res", 125, c, cc), writer)
                        createNode("LEAD_PURCHASED_MODEL", dms.Data("res", 126, c, cc), writer)
                        createNode("LEAD_PURCHASED_TYPE", dms.Data("res", 127, c, cc), writer)
                        createNode("LEAD_PURCHASED_REG_NUM", dms.Data("res", 128, c, cc), writer)
                        createNode("LEAD_PURCHASED_MILEAGE", dms.Data("res", 129, c, cc), writer)
                        createNode("LEAD_PURCHASED_CAP", dms.Data("res", 130, c, cc), writer)
                        createNode("LEAD_PURCHASED_EXPERIAN", dms.Data("res", 131, c, cc), writer)
                        createNode("LEAD_STATUS", dms.Data("res", 132, c, cc), writer)
                        createNode("LEAD_DELETE_DATE", dms.Data("res", 133, c, cc), writer)
                        'Activities
                        dms.CreateRecordOnly("getact")
                        dms.Data("getact", 1, 0, 0) = dms.Data("res", 101, c, cc)
                        dms.Data("getact", 2, 0, 0) = dataFrom
                        dms.Data("getact", 3, 0, 0) = dataTo
                        dms.Record("Activities") = dms.CallProg("WIN.PSA.SHOWROOM.EXTRACT.ACTIVITIES", dms.Record("getact"))
                        ' In this reply each attribute is one activity, and its values 1 to 6 are
                        ' that activity's fields. The indexing is transposed compared with "res".
                        For acount As Integer = 1 To dms.Dcount("Activities", 0, 0)
                            writer.WriteStartElement("ACTIVITY")
                            createNode("ACTIVITY_ID", dms.Data("Activities", acount, 1, 0), writer)
                            createNode("ACTIVITY_CREATION_DATE", dms.Data("Activities", acount, 2, 0), writer)
                            createNode("ACTIVITY_UPDATE", dms.Data("Activities", acount, 3, 0), writer)
                            createNode("ACTIVITY_TYPE", FindPeuType(dms.Data("Activities", acount, 4, 0)), writer)
                            createNode("ACTIVTY_DEALER", dms.Data("Activities", acount, 5, 0), writer)
                            createNode("ACTIVITY_METHOD", FindPeuType(dms.Data("Activities", acount, 6, 0)), writer)
                            writer.WriteEndElement()
                        Next acount
                        ' Closes LEAD only after its activities are written, so each ACTIVITY is
                        ' nested inside its LEAD.
                        writer.WriteEndElement()
                    End If
                Next cc
                ' Closes INDIVIDUAL, which encloses all of that customer's leads.
                writer.WriteEndElement()
            Next c
            ' Closes TECHNICAL_HEADER, the root, before WriteEndDocument.
            writer.WriteEndElement()
            writer.WriteEndDocument()
            dms.PleaseWaitClear()
            ' Closing flushes the output and releases the file before it is handed to another
            ' process.
            writer.Close()
            If IO.File.Exists(fileDir) = True Then
                Dim Proc As New Process
                ' Opens the file with whatever application the shell associates with .xml.
                Process.Start(fileDir)
            End If
        Catch ex As Exception
            ' On any failure the writer is closed to release the file handle. The partly written
            ' file stays on disk and is not opened.
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            If writer IsNot Nothing Then writer.Close()
            Exit Sub
        End Try
    End Sub
End Class

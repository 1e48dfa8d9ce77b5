' Collects extra criteria for one mailshot list and stores each one at a numbered attribute, value
' and subvalue of the record the shared dms store keeps under the name "Mailshot". Construction
' opens that record and a small "ListNo" record. Load then adds customer and vehicle user-defined
' fields to the tree from two parameter records, fills the grid and refreshes the bound boxes. A
' sub-form's Add event passes only the sub-form, so the generic pickers park their target
' attribute, value and operator attribute in form fields until the matching handler reads them
' back. Every removal from panelSelection re-runs PopulateSelection, so the grid follows the
' record, and picking a grid row deletes the positions that row names.
Imports DevExpress.XtraEditors
Imports DorleVo.clsDmsData
Imports DorleVo.frmDmsDates
Imports DorleVo.frmDmsBooleanSelector
Imports DmsObjects
''' <summary>
''' Adds extra "or" criteria to a mailshot campaign. Picking a tree leaf docks a sub-form in
''' panelSelection, and the sub-form's Add handler writes into the Mailshot record and removes the
''' sub-form. The grid is then rebuilt from the record, and btnSave_Click writes the record.
''' </summary>
Public Class frmNewMarketingSelectAdditionalSelectionMode
	''' <summary>
	''' The list number passed to either constructor. It is the key of the Mailshot record, it is
	''' written into the ListNo record, and the ListNo property returns it.
	''' </summary>
	Private _ListNo As String
	''' <summary>
	''' Set only by the first constructor. The second constructor leaves it Nothing.
	''' </summary>
	Private _selectedSelection As String
    ''' <summary>
    ''' Set True only by btnSave_Click after the Mailshot record is written; closing the form any
    ''' other way leaves it False.
    ''' </summary>
    Public ChangedOrNot As Boolean = False
    ''' <summary>
    ''' Use this constructor when the record should carry a fresh description, staff number and
    ''' attribute 9. It also opens the records, like the other constructor. ListNo must contain a
    ''' "." or this constructor throws, as the description step below shows.
    ''' </summary>
    Public Sub New(ListNo As String, SelectedSelection As Integer)
		' InitializeComponent builds the tree, panel, grid and bound boxes. It also sets the
		' designer order of the top-level tree nodes, which PopulateVehicleUserDefined depends on
		' when it indexes Nodes(1).
		MyBase.new()
		Me.InitializeComponent()
		' Assigned before createrecord because the record key, the description and the ListNo
		' record all come from this field.
		_ListNo = ListNo
		' The Integer is stored as its decimal text through VB's implicit conversion, so 3 becomes
		' "3".
		_selectedSelection = SelectedSelection

        ' ReadOrCreate opens the stored Mailshot record for this list number, or starts one if
        ' there is none. This overload then writes attributes 7, 8 and 9 in both cases, replacing
        ' whatever an existing record held there.
        dms.createrecord("Mailshot", "FOLLOW.UP,MAILSHOT.LISTS", _ListNo, ReadAction.ReadOrCreate)
        ' ListNo must contain a "." because the text before the first "." becomes the campaign
        ' number in the description. For example, "1234.2" gives "Or criteria in addition to
        ' campaign 1234". With no "." IndexOf returns -1, Substring throws
        ' ArgumentOutOfRangeException and the constructor fails.
        dms.set_data("Mailshot", 7, 0, 0, "Or criteria in addition to campaign " & _ListNo.Substring(0, _ListNo.IndexOf(".")))

        ' Attribute 8 takes the staff number from dmsuser. Once the record is saved, it names
        ' whoever last opened it through this constructor, not whoever first created it.
        dms.set_data("Mailshot", 8, 0, 0, dmsuser.StaffNo)
        ' Attribute 9 gets whatever Date() returns at construction. Like the other values, it
        ' reaches storage only if btnSave_Click later writes the record.
        dms.set_data("Mailshot", 9, 0, 0, [Date]())
        ' The ListNo record holds the list number in attribute 1. The disabled Campaign Ref box is
        ' bound to RecordName "ListNo", Amc 1, and is refreshed by dms.RefreshControls in the Load
        ' handler.
        dms.CreateRecordOnly("ListNo")
        ' Written before Load runs RefreshControls, so the Campaign Ref box has a value when the
        ' form first appears. btnSave_Click writes only Mailshot, so this record is never written
        ' back.
        dms.set_data("ListNo", 1, 0, 0, _ListNo)


    End Sub
    ''' <summary>
    ''' Opens the same record without writing description, staff number or attribute 9, so an
    ''' existing record keeps those values as stored.
    ''' </summary>
    Public Sub New(ListNo As String)
        ' Use this constructor when the record should be opened as stored. No Substring is taken
        ' on ListNo, so a list number without a "." does not throw here. _selectedSelection stays
        ' Nothing.
        MyBase.new()
        Me.InitializeComponent()
        _ListNo = ListNo

        ' Same ReadOrCreate open as the other constructor. An unknown list number still gets a
        ' started record, but nothing is stored until btnSave_Click writes it.
        dms.createrecord("Mailshot", "FOLLOW.UP,MAILSHOT.LISTS", _ListNo, ReadAction.ReadOrCreate)
        dms.CreateRecordOnly("ListNo")
        dms.set_data("ListNo", 1, 0, 0, _ListNo)


    End Sub

    ''' <summary>
    ''' Returns the RetMailShot record that PopulateSelection last set. The constructors do not
    ''' create it, so read it after the form has loaded.
    ''' </summary>
    Public ReadOnly Property RetMailshot As Object
        Get
            Return dms.get_record("RetMailshot")
        End Get
    End Property
#Region "Select Options"
	''' <summary>
	''' Routes a tree pick to the sub-form for that field. Errors are logged, not shown, so a
	''' failing node just shows nothing.
	''' </summary>
	Private Sub treeSelection_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeSelection.AfterSelect
		' Receives the clicked leaf's Tag. PopulateUserDefined and PopulateVehicleUserDefined set
		' that Tag to the field's position i, and the Object-to-Integer assignment relies on
		' implicit conversion.
		Dim vUserDefinedAmc As Integer
        Dim UserDefinedType As String

        ' One Try covers the whole routing. An exception from get_data, from a Tag conversion or
        ' from a picker is logged, and the click leaves no visible trace.
        Try

            ' e.Node.Index is the node's position among its siblings, not in the whole tree, so
            ' different nodes can log the same index. FullPath is what tells them apart in the
            ' log.
            WriteDiagnostics("Node = " + CStr(e.Node.Index) + " " + e.Action.ToString() + " " + e.Node.FullPath, Nothing)

            ' Customer user-defined fields sit under the top-level "User Defined" node that
            ' PopulateUserDefined appends, so their path is "User Defined\<group>\<field>". Only
            ' leaves are handled here, and a leaf's Tag is the field's value position in the
            ' UserDefined record.
            If e.Node.FullPath.StartsWith("User Defined\") AndAlso e.Node.GetNodeCount(0) = 0 Then 'Item is a user defined item
                ' The field position serves two purposes. It reads that field's label (attribute
                ' 1), type (2) and lookup item (3), and it is the value number under Mailshot
                ' attributes 65 and 66, so each user-defined field has its own slot.
                vUserDefinedAmc = e.Node.Tag
                ' Attribute 2 of the parameter record holds one type code per field. The Select
                ' below turns that code into the matching generic sub-form.
                UserDefinedType = dms.get_data("UserDefined", 2, vUserDefinedAmc, 0)
                Select Case UserDefinedType
                    Case "S" 'String
                        ' Worked example: a text field at position 3 stores its text at 65/3 and
                        ' the sub-form's operator at 66/3, both at subvalue -1, through
                        ' Generic_Text_Event.
                        Call Generic_Text(dms.get_data("UserDefined", 1, vUserDefinedAmc, 0), 65, vUserDefinedAmc, 66)
                    Case "L" 'Lookup
                        ' Attribute 3 names the lookup list for this field, and this branch always
                        ' reads that list from PROFILE.TABLES. The picked code goes to 65/position
                        ' and "=" to 66/position.
                        Call Generic_Lookup(dms.get_data("UserDefined", 1, vUserDefinedAmc, 0), dms.get_data("UserDefined", 3, vUserDefinedAmc, 0), 65, vUserDefinedAmc, 66, "PROFILE.TABLES")
                    Case "N" 'Numeric
                        ' Numeric fields store From and To as subvalues 1 and 2 of 65/position,
                        ' and "N" at subvalue 1 of 66/position.
                        Call Generic_Numeric(dms.get_data("UserDefined", 1, vUserDefinedAmc, 0), 65, vUserDefinedAmc, 66)
                    Case "D" 'Date
                        ' Date fields store From and To as subvalues 1 and 2 of 65/position, with
                        ' "D" at subvalue 0 of 66/position. For example, field 4 fills 65/4
                        ' subvalues 1 and 2 and puts "D" at 66/4.
                        Call Generic_Date(dms.get_data("UserDefined", 1, vUserDefinedAmc, 0), 65, vUserDefinedAmc, 66)
                    Case "B" 'Boolean
                        ' Boolean fields store the checkbox answer at subvalue 0 of 65/position,
                        ' and "=" at 66/position, but only when an answer is given.
                        Call Generic_Boolean(dms.get_data("UserDefined", 1, vUserDefinedAmc, 0), 65, vUserDefinedAmc, 66)
                    ' "M" and "T" show no sub-form, and neither does any other code, because this
                    ' branch has no Case Else. The panel keeps what it had, and PopulateSelection
                    ' still runs.
                    Case "M" 'Multiline Text
                    Case "T" 'Time
                End Select

                ' Returning here keeps user-defined leaves out of the fixed-path Select Case
                ' below.
                Call PopulateSelection()
                Exit Sub
            End If

            ' Vehicle user-defined fields follow the same scheme from the VehicleUserDefined
            ' record, using attributes 67 and 68. Unlike the customer branch, an unknown type code
            ' falls back to a text sub-form.
            If e.Node.FullPath.StartsWith("Vehicle\User Defined\") Then
                ' This is logged for every node on the vehicle user-defined path, group nodes
                ' included. The later log leaves this path out, so no node is logged twice.
                WriteDiagnostics("Processing tree node selection: " + e.Node.FullPath, Nothing)
                ' A group node such as "Vehicle\User Defined\Default" has children, so it skips
                ' this block. The fixed Select Case below has no case for it either, so picking a
                ' group does nothing.
                If e.Node.GetNodeCount(0) = 0 Then
                    ' Example: vehicle field 2 writes under 67/2 with its operator under 68/2.
                    ' This mirrors the 65/66 pair the customer fields use, so customer and vehicle
                    ' field 2 never share a slot.
                    vUserDefinedAmc = e.Node.Tag
                    UserDefinedType = dms.get_data("VehicleUserDefined", 2, vUserDefinedAmc, 0)
                    Select Case UserDefinedType
                        Case "S" 'String
                            Call Generic_Text(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68)
                        Case "L" 'Lookup
                            Call Generic_Lookup(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), dms.get_data("VehicleUserDefined", 3, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68, "PROFILE.TABLES")
                        Case "N" 'Numeric
                            Call Generic_Numeric(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68)
                        Case "D" 'Date
                            Call Generic_Date(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68)
                        Case "B" 'Boolean
                            Call Generic_Boolean(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68)
                        Case "M" 'Multiline Text
                        Case "T" 'Time
                        Case Else
                            Call Generic_Text(dms.get_data("VehicleUserDefined", 1, vUserDefinedAmc, 0), 67, vUserDefinedAmc, 68)
                    End Select

                    ' Runs as soon as the sub-form is docked, before the user enters anything. The
                    ' grid is rebuilt even though the record has not changed yet.
                    Call PopulateSelection()
                    Exit Sub
                End If
            End If

            ' The And evaluates both tests. Vehicle user-defined nodes were logged above and
            ' customer leaves have already returned, so only fixed nodes and customer group nodes
            ' are logged here.
            If Not e.Node.FullPath.StartsWith("Vehicle\User Defined\") And Not e.Node.FullPath.StartsWith("User Defined\") Then
                WriteDiagnostics("Processing tree node selection: " + e.Node.FullPath, Nothing)
            End If

            ' Dispatch is by exact FullPath, which is the node Text values joined with the
            ' TreeView's "\" separator. There is no Case Else, so if a node's Text in the designer
            ' or a string here changes, that node silently does nothing when picked.
            Select Case e.Node.FullPath
                Case "Sales Enquiry\Enquiry Date"
                    ' Sales enquiry criteria sit under attribute 69, one value number per field
                    ' from 1 to 9, with operators under 70 at the same value number. For example,
                    ' the enquiry date range fills subvalues 1 and 2 of 69/1 and puts "D" at 70/1.
                    Call Generic_Date("Enquiry Date", 69, 1, 70)
                Case "Sales Enquiry\Enquiry Source"
                    ' The chosen source code goes to 69/2 and "=" to 70/2, both at subvalue -1.
                    Call Generic_Lookup("Enquiry Source", "ENQUIRY.SOURCE", 69, 2, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Sales Executive"
                    ' Reads lookup list "6" from PROFILE.TABLES. The pick is stored at 69/3 with
                    ' "=" at 70/3.
                    Call Generic_Lookup("Sales Executive", "6", 69, 3, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Enquiry Type"
                    Call Generic_Lookup("Enquiry Type", "ENQUIRY.TYPES", 69, 4, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Next Contact Date"
                    ' Next contact and lost sale dates use values 5 and 6 under 69, with the same
                    ' From/To subvalue layout as the enquiry date.
                    Call Generic_Date("Next Contact", 69, 5, 70)
                Case "Sales Enquiry\Lost Sale Date"
                    Call Generic_Date("Lost Sale", 69, 6, 70)
                Case "Sales Enquiry\Lost Sale Reason"
                    ' Lost sale reasons come from CUSTOMER.LOST.SALE.TYPES and are stored at 69/7
                    ' with "=" at 70/7.
                    Call Generic_Lookup("Lost Sale Reason", "CUSTOMER.LOST.SALE.TYPES", 69, 7, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Vehicle Make"
                    ' Makes come from the MODEL.DATA file, not PROFILE.TABLES. The make chosen
                    ' here, stored at 69/8, is what the Vehicle Model case reads to build its list
                    ' name.
                    Call Generic_Lookup("Vehicle Make", "MAKES", 69, 8, 70, "MODEL.DATA")
                Case "Sales Enquiry\Vehicle Model"
                    ' The model list is named after the make already stored at 69/8; for example,
                    ' a make of "FORD" gives the list "FORD.MODELS". With no make stored, the user
                    ' is told to pick one first and no sub-form opens.
                    If dms.get_data("Mailshot", 69, 8, 0) = "" Then
                        ' Showing the message is the only effect. The record and the panel stay as
                        ' they were.
                        DmsMsgbox("Must Select Make First!", MsgBoxStyle.Exclamation, "Vehicle Model")
                    Else
                        ' The model list is also read from MODEL.DATA, and the chosen model goes
                        ' to 69/9 with "=" at 70/9. If the make row is later deleted from the
                        ' grid, picking this node again shows the message instead.
                        Call Generic_Lookup("Vehicle Model", dms.get_data("Mailshot", 69, 8, 0) & ".MODELS", 69, 9, 70, "MODEL.DATA")
                    End If


                ' Each customer field has its own picker method and its own Add handler, which
                ' holds that field's fixed positions instead of using the parked generic targets.
                Case "Customer\Surname"
                    Call Customer_Surname()
                Case "Customer\Address"
                    Call Customer_Address()
                Case "Customer\Telephone No"
                    Call Customer_Telephone()
                Case "Customer\Original Enquiry Source"
                    Call Customer_EnquirySource()
                Case "Customer\Has Email Address"
                    ' AmcForEquality 0 makes Generic_Boolean_Event store only the answer, at
                    ' subvalue 0 of 5/38. Mobile and company name follow the same pattern at 5/39
                    ' and 5/40.
                    Call Generic_Boolean("Has Email Address?", 5, 38, 0)
                Case "Customer\Has Mobile No"
                    Call Generic_Boolean("Has Mobile No?", 5, 39, 0)
                Case "Customer\Has Company Name"
                    Call Generic_Boolean("Has Company Name?", 5, 40, 0)
                ' Make and model both write 13/1 and 43/1, so whichever was added last is the one
                ' kept.
                Case "Vehicle\Make"
                    Call Vehicle_Make()
                Case "Vehicle\Model"
                    Call Vehicle_Model()
                Case "Vehicle\Chassis"
                    ' The number passed becomes the value slot under attributes 14 and 44. It does
                    ' not follow the node's place in the list.
                    Call Vehicle_Id(1)
                Case "Vehicle\Engine No"
                    Call Vehicle_Id(3)
                Case "Vehicle\VIN No"
                    Call Vehicle_Id(2)
                Case "Vehicle\Gearbox No"
                    Call Vehicle_Id(4)
                Case "Vehicle\Registration No"
                    Call Vehicle_RegNo()
                Case "Vehicle\Reg Date"
                    Call Vehicle_RegDate()
                Case "Vehicle\Delivery Date"
                    Call Vehicle_DeliveryDate()
                Case "Vehicle\Finance\Finance Company"
                    ' The finance company is chosen as a customer record through a select-customer
                    ' sub-form, not from a lookup list.
                    Call Vehicle_Finance_FinanceCo()
                Case "Vehicle\Finance\Finance Expiry"
                    ' Finance expiry is stored under attribute 27, not under 17 like most vehicle
                    ' date ranges.
                    Call Vehicle_Finance_FinanceExpiry()
                Case "Vehicle\Sale Price"
                    Call Vehicle_SalePrice()
                Case "Vehicle\Warranty Expiry"
                    Call Vehicle_WarrantyExpiry()
                Case "Vehicle\Mileage"
                    Call Vehicle_Mileage()
                Case "Vehicle\Service Due Date"
                    Call Vehicle_ServiceDueDate()
                Case "Vehicle\MOT Due Date"
                    Call Vehicle_MOTDueDate()
                Case "Vehicle\PMI Due Date"
                    Call Vehicle_PMIDueDate()
                Case "Vehicle\VOSA Due Date"
                    Call Vehicle_VOSADueDate()
                Case "Vehicle\Last Workshop Job"
                    Call Vehicle_LastWorkshopJob()
                Case "Vehicle\Vehicle Type"
                    Call Vehicle_VehicleType()
                Case "Vehicle\New / Used"
                    Call Vehicle_NewUsed()
                Case "Vehicle\Service Plan\Supplier"
                    ' Service plan fields use values 39 to 42 of attribute 17. Both lookups pass 0
                    ' for AmcForEquality, so Generic_Lookup_Event writes only the code and no "=".
                    Call Generic_Lookup("Service Plan Supplier", "SERVICE.PLAN.SUPPLIER", 17, 39, 0, "PROFILE.TABLES") '22/07/24 Now free type
                Case "Vehicle\Service Plan\Type"
                    Call Generic_Lookup("Service Plan Type", "SERVICE.PLAN.TYPE", 17, 40, 0, "PROFILE.TABLES") '22/07/24 Now free type
                Case "Vehicle\Service Plan\Start Date"
                    ' The start and finish ranges fill subvalues 1 and 2 of 17/41 and 17/42.
                    Call Generic_Date("Service Plan Start", 17, 41, 0)
                Case "Vehicle\Service Plan\Finish Date"
                    Call Generic_Date("Service Plan Finish", 17, 42, 0)
                Case "Transactions\Date of Creation"
                    Call Transactions_DateOfCreation()
                Case "Transactions\Parts Invoice Date"
                    Call Transactions_PartsInvoiceDate()
                Case "Transactions\Workshop Invoice Date"
                    Call Transactions_WorkshopInvoiceDate()
                Case "Transactions\Last Sales Order Type"
                    Call Transactions_LastSalesOrderType()
                Case "Transactions\Last Sales Order Date"
                    Call Transactions_LastSalesOrderDate()
                Case "Transactions\Next Service Appointment"
                    Call Transactions_NextServiceAppointment()
                Case "Transactions\Last Update Date"
                    ' The last update range fills subvalues 1 and 2 of 17/43.
                    Call Generic_Date("Last Update Date", 17, 43, 0)
                Case "Profiles\Sales\Category"
                    ' Sales profile criteria are stored under attribute 4 with their "=" under 34.
                    ' Workshop uses 3 and 33, and parts 2 and 32. In this code the operator
                    ' attribute is the criterion attribute plus 30 for these, as also for 5/35,
                    ' 13/43, 14/44 and 15/45.
                    Call Profiles_Sales_Category()
                Case "Profiles\Sales\Order Nos"
                    Call Profiles_Sales_OrderNo()
                Case "Profiles\Sales\Turnover"
                    Call Profiles_Sales_Turnover()
                Case "Profiles\Sales\Marital Status"
                    Call Profiles_Sales_MaritalStatus()
                Case "Profiles\Sales\Hobbies"
                    Call Profiles_Sales_Hobbies()
                Case "Profiles\Sales\Sports"
                    Call Profiles_Sales_Sports()
                Case "Profiles\Sales\Purchase Type"
                    'PURCHASE TYPES
                    'Null – New
                    'FMF – Franchise Manufacturer Finance
                    'FBF – Franchise Bank Finance
                    'NFF – Non Franchise Finance
                    'C – Cash
                    Call Generic_Lookup("Purchase Type", "S11", 4, 8, 34, "PROFILE.TABLES")

                Case "Profiles\Sales\Finance Method"
                    'F – Finance (CC only usage)
                    'FMF – Franchise Manufacturer Finance
                    'FBF – Franchise Bank Finance
                    'NFF – Non Franchise Finance
                    'C – Cash
                    Call Generic_Lookup("Finance Method", "S12", 4, 9, 34, "PROFILE.TABLES") ' Was S14

                Case "Profiles\Sales\Customer Care"
                    ' Sales Executive, sales Customer Care and workshop Customer Care all use
                    ' lookup list "6". Each stores its pick under its own attribute and value.
                    Call Generic_Lookup("Sales Person", "6", 4, 11, 34, "PROFILE.TABLES")
                Case "Profiles\Sales\Date of Birth"
                    ' Handled by its own method, which stores the birth date range in subvalues 1
                    ' and 2 of 4/13.
                    Call Profiles_Sales_DateofBirth()
                Case "Profiles\Workshop\Category"
                    ' Workshop category uses list "W1" and is stored at 3/1 with "=" at 33/1. The
                    ' workshop lookups that follow use values 4 to 9 of attribute 3 in the same
                    ' way.
                    Call Generic_Lookup("Category", "W1", 3, 1, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Order Nos Required?"
                    Call Profiles_Workshop_OrderNo()
                Case "Profiles\Workshop\Turnover"
                    Call Profiles_Workshop_Turnover()
                Case "Profiles\Workshop\Franchise"
                    Call Generic_Lookup("Franchise", "10", 3, 4, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Non Franchise"
                    Call Generic_Lookup("Non Franchise", "11", 3, 5, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Private Workshop"
                    Call Generic_Lookup("Private Workshop", "12", 3, 6, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Government"
                    Call Generic_Lookup("Government", "13", 3, 7, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Privilege Card"
                    Call Generic_Lookup("Privilege Card", "PRIVILEGE.CARDS", 3, 8, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Customer Care"
                    Call Generic_Lookup("Staff Name", "6", 3, 9, 33, "PROFILE.TABLES")
                Case "Profiles\Parts\Category"
                    ' The only parts criterion uses list "P1" and is stored at 2/1 with "=" at
                    ' 32/1.
                    Call Generic_Lookup("Category", "P1", 2, 1, 32, "PROFILE.TABLES")
                Case "Profiles\Marketing\Branch No"
                    ' Branch number appears under Marketing in the tree but is handled by the
                    ' customer branch method, which stores the branch list at 17/31.
                    Call Customer_BranchNo()
                Case "Profiles\Marketing\Allow Mailshots?"
                    Call Profiles_Marketing_AllowMailshot()
                Case "Profiles\Marketing\Mosaic Group"
                    ' The Mosaic group is free text at 4/12, with the operator chosen in the text
                    ' sub-form stored at 34/12.
                    Call Generic_Text("Mosaic Group Code", 4, 12, 34)
                Case "Profiles\Marketing\Mosaic Type"
                    Call Generic_Text("Mosaic Type Code", 4, 13, 34)
                Case "Data Cleansed Flags"
                    ' This node has no parent, so its FullPath is just its own text.
                    Call Data_Cleansed_Flags()
            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.treeSelection_AfterSelect - Error: " & ex.Message, Nothing)
        End Try
	End Sub
    'Customer
    '1.Surname
    Private Sub Customer_Surname()
        ' Each picker method follows the same order. It builds a sub-form, sets its labels or
        ' list, turns off TopLevel, clears the panel, docks the sub-form, wires its Add event,
        ' then shows it.
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Surname Begins with"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Alpha

                ' A Form must have TopLevel False before it can be added to another control's
                ' Controls collection; otherwise WinForms throws ArgumentException.
                .TopLevel = False
                ' Clear takes out the previous sub-form and raises ControlRemoved, which
                ' disposes it and rebuilds the grid.
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                ' Each call makes a new sub-form with one handler, so the handler only ever
                ' receives the instance it was attached to.
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Customer_Surname_Event

                ' A form added as a child control starts hidden, so Show is needed before it
                ' appears inside the panel.
                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Surname - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The prefix goes to attribute 16, value 1, at subvalue -1.
    ''' </summary>
    Private Sub Customer_Surname_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' The first box holds the surname prefix. It is written even when blank, because this
            ' handler has no blank check.
            dms.set_data("Mailshot", 16, 1, -1, frm.item(1))
            ' Disposing the sub-form removes it from panelSelection, which raises ControlRemoved
            ' and rebuilds the grid. The Clear below then finds the panel empty and raises nothing
            ' more.
            frm.Dispose()
            ' This only clears the local parameter. The caller's reference is unaffected.
            frm = Nothing
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Surname_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    '2.Address Post Code
    Private Sub Customer_Address()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Post Code"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Alpha
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Customer_Address_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Address - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Customer_Address_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' The post code goes to 15/1 at subvalue -1, and it is written even when blank.
            dms.set_data("Mailshot", 15, 1, -1, frm.item(1))
            ' The "=" is written at value 0, subvalue 0 of attribute 45, not under value 1 like
            ' the post code.
            dms.set_data("Mailshot", 45, 0, 0, "=") 'Equality
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Address_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    '3.Telephone Number
    Private Sub Customer_Telephone()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "STD Dial Code"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Telephone

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Customer_Telephone_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Telephone - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Customer_Telephone_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' The dial code is stored at 17/33, subvalue -1, with no operator attribute and no
            ' blank check.
            dms.set_data("Mailshot", 17, 33, -1, frm.item(1))
            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Telephone_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    '4.Enquiry Source
    Private Sub Customer_EnquirySource()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Enquiry Source"
                ' Only the list item is set. LookupFileName keeps whatever the lookup sub-form
                ' holds, whereas Generic_Lookup always sets a file name.
                .LookupItemName = "FIRST.CONTACT"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Customer_EnquirySource_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_EnquirySource - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Customer_EnquirySource_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            ' Blank means no source was chosen, so neither the code nor its "=" is written.
            If frm.item(1) <> "" Then
                ' The code and its "=" share value number 1 under attributes 5 and 35.
                dms.set_data("Mailshot", 5, 1, -1, frm.item(1))
                dms.set_data("MailShot", 35, 1, -1, "=")
            End If
            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_EnquirySource_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    '5.Branch
    Private Sub Customer_BranchNo()
        Try
            Dim frmMarketingBuildBranchForm As New frmNewMarketingBuildBranchForm
            With frmMarketingBuildBranchForm
                ' This sub-form takes its caption through Label, not Label_1 as the input and
                ' lookup sub-forms do.
                .Label = "Customer Branch"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildBranchForm)
                frmMarketingBuildBranchForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildBranchForm.Add, AddressOf Customer_BranchNo_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_BranchNo - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Customer_BranchNo_Event(ByVal frm As frmNewMarketingBuildBranchForm)
        Try
            ' An empty branch list writes nothing and leaves any earlier branch criterion in
            ' place.
            If frm.BranchList <> "" Then
                ' The whole branch list replaces 17/31 at subvalue 0.
                dms.set_data("Mailshot", 17, 31, 0, frm.BranchList)
            End If
            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_BranchNo_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

	Private Sub Vehicle_Make()
        Try
            ' Nothing is set on the make sub-form before docking. It returns ModelCode and
            ' SelectionType itself.
            Dim frmMarketingBuildMakeCodeForm As New frmNewMarketingBuildMakeCodeForm
            With frmMarketingBuildMakeCodeForm
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildMakeCodeForm)
                frmMarketingBuildMakeCodeForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildMakeCodeForm.Add, AddressOf Vehicle_Make_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Make - Error: " & ex.Message, Nothing)
        End Try

    End Sub
	''' <summary>
	''' Writes the same attributes and positions as Vehicle_Model_Event, so make and model
	''' selections land in one place. There is no Clear here; disposing the sub-form takes it out of
	''' the panel, which raises ControlRemoved.
	''' </summary>
	Private Sub Vehicle_Make_Event(ByVal frm As frmNewMarketingBuildMakeCodeForm)
        Try
            ' ModelCode and SelectionType share value 1 under attributes 13 and 43, both at
            ' subvalue -1.
            dms.set_data("Mailshot", 13, 1, -1, frm.ModelCode)
            dms.set_data("MailShot", 43, 1, -1, frm.SelectionType)

            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Make_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_Model()
        Try
            Dim frmMarketingModelCodeForm As New frmNewMarketingModelCodeForm
            With frmMarketingModelCodeForm
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingModelCodeForm)
                frmMarketingModelCodeForm.Dock = DockStyle.Fill
                AddHandler frmMarketingModelCodeForm.Add, AddressOf Vehicle_Model_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Model - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_Model_Event(ByVal frm As frmNewMarketingModelCodeForm)
        Try
            dms.set_data("Mailshot", 13, 1, -1, frm.ModelCode)
            dms.set_data("MailShot", 43, 1, -1, frm.SelectionType)

            frm.Dispose()
            panelSelection.Controls.Clear()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Model_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

	''' <summary>
	''' IdNo chooses the label and is passed to the sub-form as Amc, and Vehicle_Id_Event uses it as
	''' the value number under attributes 14 and 44. The tree maps Chassis 1, VIN 2, Engine 3,
	''' Gearbox 4, which is not the order the nodes appear in.
	''' </summary>
	Private Sub Vehicle_Id(ByVal IdNo As Integer)
        Try
            Dim frmMarketingBuildModelIdForm As New frmNewMarketingBuildModelIdForm
            With frmMarketingBuildModelIdForm
                .TopLevel = False
                ' A value outside 1 to 4 leaves the designer's label text in place, but Amc is
                ' still set to it.
                Select Case IdNo
                    ' IdNo is an Integer compared with string cases. VB converts for the
                    ' comparison, so 1 matches "1".
                    Case "1"
                        .Label1.Text = "Chassis No"
                    Case "2"
                        .Label1.Text = "VIN No"
                    Case "3"
                        .Label1.Text = "Engine No"
                    Case "4"
                        .Label1.Text = "GearBox No"
                End Select
                ' The slot travels on the sub-form itself rather than in parked fields on this
                ' form. Vehicle_Id_Event reads frm.Amc back, so it must be set before the sub-form
                ' can raise Add.
                .Amc = IdNo
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildModelIdForm)
                frmMarketingBuildModelIdForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildModelIdForm.Add, AddressOf Vehicle_Id_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Id - Error: " & ex.Message, Nothing)
        End Try

    End Sub
	Private Sub Vehicle_Id_Event(ByVal frm As frmNewMarketingBuildModelIdForm)
        Try
            ' The identifier and its selection type share the value number frm.Amc, so each
            ' identifier kind has its own slot under 14 and 44.
            dms.set_data("Mailshot", 14, frm.Amc, -1, frm.txt)
            dms.set_data("MailShot", 44, frm.Amc, -1, frm.SelectionType)

            frm.Dispose()
            panelSelection.Controls.Clear()



        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Id_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_RegNo()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                ' Two boxes: the registration prefix or year, and the suffix.
                .Label_1 = "Reg Prefix or Year"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Alpha
                .Label_2 = "Reg Suffix"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Alpha
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_RegNo_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegNo - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_RegNo_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Each box is written only when filled, so a blank box keeps any earlier value at that
            ' position instead of clearing it.
            If frm.Item(1) <> "" Then
                ' The prefix goes to 17/1 and the suffix to 17/2, both at subvalue -1.
                dms.set_data("Mailshot", 17, 1, -1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 2, -1, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegNo_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_RegDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Reg Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Reg Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_RegDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_RegDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Registration date From and To sit at 17/3 and 17/4 at subvalue 0, whereas the
                ' registration text uses subvalue -1.
                dms.set_data("Mailshot", 17, 3, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 4, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_DeliveryDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Delivery Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Delivery Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_DeliveryDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_DeliveryDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_DeliveryDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The delivery date range uses 17/5 and 17/6, subvalue 0, with each end written
                ' only when filled.
                dms.set_data("Mailshot", 17, 5, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 6, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_DeliveryDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_Finance_FinanceCo()
        Try
            Dim frmMarketingBuildSelectCustomerForm As New frmNewMarketingBuildSelectCustomerForm
            With frmMarketingBuildSelectCustomerForm
                ' The caption is set on the sub-form's Label1 control directly, since this
                ' sub-form is given no label property here.
                .Label1.Text = "Finance Company"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildSelectCustomerForm)
                frmMarketingBuildSelectCustomerForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildSelectCustomerForm.Add, AddressOf Vehicle_Finance_FinanceCo_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceCo - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_Finance_FinanceCo_Event(ByVal frm As frmNewMarketingBuildSelectCustomerForm)
        Try
            ' The customer chosen as finance company goes to attribute 18 at value -1.
            dms.set_data("Mailshot", 18, -1, 0, frm.CustomerId)
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceCo_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The same two-date input form as the other ranges. Both labels are set here because the input
    ''' sub-form has no defaults of its own in this code.
    ''' </summary>
    Private Sub Vehicle_Finance_FinanceExpiry()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Finance Expiry Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Finance Exiry Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_Finance_FinanceExpiry_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceExpiry - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_Finance_FinanceExpiry_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Finance expiry has its own attribute, 27, with From at value 1 and To at value
                ' 2.
                dms.set_data("Mailshot", 27, 1, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 27, 2, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceExpiry_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_SalePrice()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Sale Price From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Money
                .Label_2 = "Sale Price To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Money
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_SalePrice_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_SalePrice - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_SalePrice_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Sale price From and To go to 17/7 and 17/8, each only when filled.
                dms.set_data("Mailshot", 17, 7, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 8, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_SalePrice_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_WarrantyExpiry()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Extended Warranty Expiry Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Extended Warranty Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_WarrantyExpiry_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_WarrantyExpiry - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_WarrantyExpiry_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The warranty expiry range uses 17/15 and 17/16.
                dms.set_data("Mailshot", 17, 15, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 16, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_WarrantyExpiry_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_Mileage()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Mileage From"
                ' The mileage bounds use the Telephone data type, as do the dial code and the
                ' report year boxes. The third box is a date.
                .DataType_1 = DorleVo.DmsTextBox.DataType.Telephone
                .Label_2 = "Mileage To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Telephone
                .Label_3 = "Date Mileage Last Updated Since"
                .DataType_3 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_Mileage_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Mileage - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_Mileage_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 17, 9, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                ' From sits at 17/9 on its own, while To and the last-updated date are subvalues 1
                ' and 2 of 17/10.
                dms.set_data("Mailshot", 17, 10, 1, frm.item(2))
            End If
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 17, 10, 2, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Mileage_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_ServiceDueDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Next Service Due Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Next Service Due Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_ServiceDueDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_ServiceDueDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_ServiceDueDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The next service due range uses 17/11 and 17/12.
                dms.set_data("Mailshot", 17, 11, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 12, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_ServiceDueDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_VehicleType()
        Try
            Dim frmMarketingBuildVehicleTypeForm As New frmNewMarketingBuildVehicleTypeForm
            With frmMarketingBuildVehicleTypeForm
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildVehicleTypeForm)
                frmMarketingBuildVehicleTypeForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildVehicleTypeForm.Add, AddressOf Vehicle_VehicleType_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleType - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_VehicleType_Event(ByVal frm As frmNewMarketingBuildVehicleTypeForm)
        Try
            ' The vehicle type text goes to 17/36 at subvalue -1.
            dms.set_data("MailShot", 17, 36, -1, frm.txt)

            frm.Dispose()
            panelSelection.Controls.Clear()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleType_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Nothing is set on this sub-form before docking. Its answer comes back in txt.
    ''' </summary>
    Private Sub Vehicle_NewUsed()
        Try
            Dim frmMarketingBuildVehicleNewUsed As New frmNewMarketingBuildVehicleNewUsed
            With frmMarketingBuildVehicleNewUsed
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildVehicleNewUsed)
                frmMarketingBuildVehicleNewUsed.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildVehicleNewUsed.Add, AddressOf Vehicle_VehicleNewUsed_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_NewUsed - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_VehicleNewUsed_Event(ByVal frm As frmNewMarketingBuildVehicleNewUsed)
        Try
            ' The new/used text goes to 26/1.
            dms.set_data("MailShot", 26, 1, 0, frm.txt)

            frm.Dispose()

            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VehicleNewUsed_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_MOTDueDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Next MOT Due Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Next MOT Due Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_MotDueDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_MOTDueDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_MotDueDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The MOT due range uses 17/13 and 17/14.
                dms.set_data("Mailshot", 17, 13, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 14, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_MotDueDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_PMIDueDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Next PMI Due Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Next PMI Due Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_PmiDueDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_PmiDueDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_PmiDueDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The PMI due range uses 17/21 and 17/22.
                dms.set_data("Mailshot", 17, 21, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 22, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_PmiDueDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_VOSADueDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Next VOSA Due Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Next VOSA Due Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_VosaDueDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VosaDueDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_VosaDueDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The VOSA due range uses 17/23 and 17/24.
                dms.set_data("Mailshot", 17, 23, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 24, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_VosaDueDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Vehicle_LastWorkshopJob()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Last Workshop Job Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Last Workshop Job Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Vehicle_LastWorkshopJob_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_LastWorkshopJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Vehicle_LastWorkshopJob_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The last workshop job range uses 17/17 and 17/18, subvalue 0.
                dms.set_data("Mailshot", 17, 17, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 18, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_LastWorkshopJob_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Transactions_DateOfCreation()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Created Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Created Due Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Transactions_DateOfCreation_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_DateOfCreation - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_DateOfCreation_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' The creation date range has its own attribute, 24, with values 1 and 2.
                dms.set_data("Mailshot", 24, 1, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 24, 2, 0, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildCampaign.Transactions_DateOfCreation_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Transactions_PartsInvoiceDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Parts Invoice Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Parts Invoice Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .Label_3 = "or No Parts Invoice since"
                .DataType_3 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Transactions_PartsInvoiceDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_PartsInvoiceDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_PartsInvoiceDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 17, 19, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 20, 0, frm.item(2))
            End If
            ' The "no invoice since" date takes priority over a range. It runs after the range
            ' writes, then sets 17/19 to 0 and 17/20 to blank, so a range entered in the same
            ' submission is discarded.
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 17, 19, 0, 0)
                dms.set_data("Mailshot", 17, 20, 0, "")
                ' The parts "since" date is stored at 17/30, next to the workshop one at 17/29.
                dms.set_data("Mailshot", 17, 30, 0, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_PartsInvoiceDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Same three-box layout as parts invoices. The handler decides how the third box interacts
    ''' with the range.
    ''' </summary>
    Private Sub Transactions_WorkshopInvoiceDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Workshop Invoice Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Workshop Invoice Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .Label_3 = "or No Workshop Invoice since"
                .DataType_3 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Transactions_WorkshopInvoiceDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_WorkshopInvoiceDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_WorkshopInvoiceDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' These are the same positions Vehicle_LastWorkshopJob_Event writes, so a workshop
            ' invoice range and a last workshop job range replace each other.
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 17, 17, 0, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 18, 0, frm.item(2))
            End If
            ' As for parts invoices, a "since" date clears the range at 17/17 and 17/18 and is
            ' stored at 17/29.
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 17, 17, 0, 0)
                dms.set_data("Mailshot", 17, 18, 0, "")
                dms.set_data("Mailshot", 17, 29, 0, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_WorkshopInvoiceDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Transactions_LastSalesOrderDate()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Sales Order Date From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Sales Order Date To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .Label_3 = "or No Sales Order since"
                .DataType_3 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Transactions_LastSalesOrderDate_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderDate - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_LastSalesOrderDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Sales order criteria all share 17/34 as subvalues: 1 From, 2 To, 3 the
                ' no-order-since date, and 4 the order type written by
                ' Transactions_LastSalesOrderType_Event.
                dms.set_data("Mailshot", 17, 34, 1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 34, 2, frm.item(2))
            End If
            ' The "no order since" date goes to subvalue 3 after subvalue 0 is cleared. The From
            ' and To dates at subvalues 1 and 2 are left as entered.
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 17, 34, 0, "")
                dms.set_data("Mailshot", 17, 34, 3, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderDate_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Transactions_LastSalesOrderType()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Last Sales Order Type"
                ' Reads list NEWUSED from the TEXT file instead of PROFILE.TABLES.
                .LookupFileName = "TEXT"

                .LookupItemName = "NEWUSED"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Transactions_LastSalesOrderType_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderType - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_LastSalesOrderType_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            ' There is no blank check, so an empty pick overwrites subvalue 4 of 17/34 with blank.
            dms.set_data("Mailshot", 17, 34, 4, frm.item(1))
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderType_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Transactions_NextServiceAppointment()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Next Service Appointment from"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Next Service Appointment To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Transactions_NextServiceAppointment_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_NextServiceAppointment - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Transactions_NextServiceAppointment_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' From goes to 17/37 and To to 17/38, each at subvalue 1, instead of both ends
                ' sharing one value.
                dms.set_data("Mailshot", 17, 37, 1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 17, 38, 1, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_NextServiceAppointment_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Profiles_Sales_Category()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Sales Category"

                ' List "S1" supplies the sales categories. The handler stores the code at 4/1 with
                ' "=" at 34/1.
                .LookupItemName = "S1"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Profiles_Sales_Category_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Category - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_Category_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 4, 1, -1, frm.item(1))
                dms.set_data("MailShot", 34, 1, -1, "=") 'Equality
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Category_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' A single checkbox question. Its handler stores the answer at 4/2, subvalue 0, only when one
    ''' is given.
    ''' </summary>
    Private Sub Profiles_Sales_OrderNo()
        Try
            Dim frmMarketingBuildCheckboxForm As New frmNewMarketingBuildCheckboxForm
            With frmMarketingBuildCheckboxForm
                .Label_1 = "Sales Order No Required?"

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildCheckboxForm)
                frmMarketingBuildCheckboxForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildCheckboxForm.Add, AddressOf Profiles_Sales_OrderNo_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_OrderNo - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_OrderNo_Event(ByVal frm As frmNewMarketingBuildCheckboxForm)
        Try
            If frm.txt <> "" Then
                ' No operator is written for this answer, unlike the lookup-based sales profiles.
                dms.set_data("Mailshot", 4, 2, 0, frm.txt)
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_OrderNo_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Three boxes: turnover From, turnover To, and the year to report on.
    ''' </summary>
    Private Sub Profiles_Sales_Turnover()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Turnover From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Money
                .Label_2 = "Turnover To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Money
                .Label_3 = "Year to report on (4 digit)"
                ' The year box uses the Telephone data type. The four-digit wording is in the
                ' label only.
                .DataType_3 = DorleVo.DmsTextBox.DataType.Telephone
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Profiles_Sales_Turnover_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Turnover - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_Turnover_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' From, To and the report year are subvalues 1 to 3 of 4/3. A blank box leaves its
                ' subvalue as it was.
                dms.set_data("Mailshot", 4, 3, 1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 4, 3, 2, frm.item(2))
            End If
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 4, 3, 3, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Turnover_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Profiles_Sales_MaritalStatus()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Marital Status"

                ' List "S5". The status goes to 4/4 with "=" at 34/4.
                .LookupItemName = "S5"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Profiles_Sales_MaritalStatus_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_MaritalStatus - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_MaritalStatus_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 4, 4, -1, frm.item(1))
                dms.set_data("MailShot", 34, 4, -1, "=") 'Equality
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_MaritalStatus_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Profiles_Sales_Hobbies()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Hobby"

                ' List "S9". The hobby goes to 4/6 with "=" at 34/6.
                .LookupItemName = "S9"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Profiles_Sales_Hobbies_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Hobbies - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_Hobbies_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 4, 6, -1, frm.item(1))
                dms.set_data("MailShot", 34, 6, -1, "=") 'Equality
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Hobbies_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Profiles_Sales_Sports()
        Try
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = "Sport"

                ' List "S10". The sport goes to 4/7 with "=" at 34/7.
                .LookupItemName = "S10"
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Profiles_Sales_Sports_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Sports - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_Sports_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 4, 7, -1, frm.item(1))
                dms.set_data("MailShot", 34, 7, -1, "=") 'Equality
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Sports_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Shows a lookup sub-form for any field. Amc and vmc say where the chosen code goes, and
    ''' AmcForEquality says which attribute gets the "=" at the same value number, with 0 meaning
    ''' none. LookupItemName and LookupItemFileName pick the list.
    ''' </summary>
    Private Sub Generic_Lookup(ByVal Label As String, ByVal LookupItemName As String, ByVal Amc As Integer, ByVal vmc As Integer, ByVal AmcForEquality As Integer, Optional ByVal LookupItemFileName As String = "PROFILE.TABLES")
        Try
            ' Appears only when the user's diagnostic window is set, as Diagnostics checks.
            Diagnostics("Begin Generic_Lookup: " & Label & "." & LookupItemName)
            ' The target is kept in fields because the sub-form's Add event passes only the form,
            ' and Generic_Lookup_Event reads the target back from them. Only the latest call's
            ' target is kept, which matches there being one sub-form in the panel at a time.
            _Generic_Lookup_Amc = Amc
            _Generic_Lookup_AmcForEquality = AmcForEquality
            _Generic_Lookup_Vmc = vmc

            Diagnostics("Initialising lookup form: ~\JalriTo\Marketing\Campaigns\(SelectionSubForms)\frmMarketingBuildLookupForm")
            Dim frmMarketingBuildLookupForm As New frmNewMarketingBuildLookupForm
            With frmMarketingBuildLookupForm
                .Label_1 = Label
                ' LookupItemFileName defaults to PROFILE.TABLES, but every call in this form
                ' passes it. All calls use PROFILE.TABLES except the make and model lookups, which
                ' pass MODEL.DATA.
                .LookupFileName = LookupItemFileName
                .LookupItemName = LookupItemName
                .TopLevel = False
                ' The targets above are already parked when this Clear raises ControlRemoved for
                ' the previous sub-form. That rebuild therefore runs with the new targets in
                ' place, which is harmless because it only reads the record.
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildLookupForm)
                frmMarketingBuildLookupForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildLookupForm.Add, AddressOf Generic_Lookup_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Lookup - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The attribute, value and operator attribute for the lookup sub-form now docked. All start at
    ''' 0 and each Generic_Lookup call overwrites them.
    ''' </summary>
    Private _Generic_Lookup_Amc As Integer
    Private _Generic_Lookup_Vmc As Integer
    Private _Generic_Lookup_AmcForEquality As Integer
    Private Sub Generic_Lookup_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            ' A blank choice writes neither the code nor the "=", so any earlier value stays in
            ' place.
            If frm.Item(1) <> "" Then
                ' Worked example: Generic_Lookup("Franchise", "10", 3, 4, 33) followed by a pick
                ' writes the picked code at 3/4 and "=" at 33/4, both at subvalue -1.
                dms.set_data("Mailshot", _Generic_Lookup_Amc, _Generic_Lookup_Vmc, -1, frm.item(1))
                ' When AmcForEquality is 0 the field has no operator attribute, and only the code
                ' is written.
                If _Generic_Lookup_AmcForEquality <> 0 Then dms.set_data("MailShot", _Generic_Lookup_AmcForEquality, _Generic_Lookup_Vmc, -1, "=")
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Lookup_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same parking scheme as Generic_Lookup, in separate fields, so a boolean pick never
    ''' takes a lookup's target or the other way round.
    ''' </summary>
    Private Sub Generic_Boolean(ByVal Label As String, ByVal Amc As Integer, ByVal vmc As Integer, ByVal AmcForEquality As Integer)
        Try
            _Generic_Boolean_Amc = Amc
            _Generic_Boolean_AmcForEquality = AmcForEquality
            _Generic_Boolean_Vmc = vmc

            Dim frmMarketingBuildCheckboxForm As New frmNewMarketingBuildCheckboxForm
            With frmMarketingBuildCheckboxForm
                .Label_1 = Label
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildCheckboxForm)
                frmMarketingBuildCheckboxForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildCheckboxForm.Add, AddressOf Generic_Boolean_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Boolean - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The target of the checkbox sub-form now docked, set by Generic_Boolean and read by
    ''' Generic_Boolean_Event.
    ''' </summary>
    Private _Generic_Boolean_Amc As Integer
    Private _Generic_Boolean_Vmc As Integer
    Private _Generic_Boolean_AmcForEquality As Integer
    Private Sub Generic_Boolean_Event(ByVal frm As frmNewMarketingBuildCheckboxForm)
        Try
            ' Blank means no answer, so nothing is stored. Checkbox answers go to subvalue 0, not
            ' -1.
            If frm.txt <> "" Then
                dms.set_data("Mailshot", _Generic_Boolean_Amc, _Generic_Boolean_Vmc, 0, frm.txt)
                If _Generic_Boolean_AmcForEquality <> 0 Then dms.set_data("MailShot", _Generic_Boolean_AmcForEquality, _Generic_Boolean_Vmc, 0, "=")
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Boolean_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Free-text picker. It uses the same parking scheme with its own fields, and its sub-form also
    ''' returns the comparison operator to store.
    ''' </summary>
    Private Sub Generic_Text(ByVal Label As String, ByVal Amc As Integer, ByVal vmc As Integer, ByVal AmcForEquality As Integer)
        Try
            _Generic_Text_Amc = Amc
            _Generic_Text_AmcForEquality = AmcForEquality
            _Generic_Text_Vmc = vmc

            Dim frmMarketingBuildTextForm As New frmNewMarketingBuildTextForm
            With frmMarketingBuildTextForm
                .Label_1 = Label

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildTextForm)
                frmMarketingBuildTextForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildTextForm.Add, AddressOf Generic_Text_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Text - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The target of the text sub-form now docked, set by Generic_Text and read by
    ''' Generic_Text_Event.
    ''' </summary>
    Private _Generic_Text_Amc As Integer
    Private _Generic_Text_Vmc As Integer
    Private _Generic_Text_AmcForEquality As Integer
    Private Sub Generic_Text_Event(ByVal frm As frmNewMarketingBuildTextForm)
        Try
            If frm.txt <> "" Then
                ' The text is written at subvalue -1 of the parked attribute and value.
                dms.set_data("Mailshot", _Generic_Text_Amc, _Generic_Text_Vmc, -1, frm.txt)
                ' The text sub-form supplies its own operator in SelectionType, written in place
                ' of "=". Blank text writes nothing at all.
                If _Generic_Text_AmcForEquality <> 0 Then dms.set_data("MailShot", _Generic_Text_AmcForEquality, _Generic_Text_Vmc, -1, frm.SelectionType)
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Text_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Numeric range picker. Generic_Numeric_Event stores the range under the value passed here,
    ''' using subvalues 1 and 2.
    ''' </summary>
    Private Sub Generic_Numeric(ByVal Label As String, ByVal Amc As Integer, ByVal vmc As Integer, ByVal AmcForEquality As Integer)
        Try
            _Generic_Numeric_Amc = Amc
            _Generic_Numeric_AmcForEquality = AmcForEquality
            _Generic_Numeric_Vmc = vmc

            Dim frmMarketingBuildNumericForm As New frmNewMarketingBuildNumericForm
            With frmMarketingBuildNumericForm
                .Label = Label

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildNumericForm)
                frmMarketingBuildNumericForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildNumericForm.Add, AddressOf Generic_Numeric_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Numeric - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The target of the numeric sub-form now docked, set by Generic_Numeric and read by
    ''' Generic_Numeric_Event.
    ''' </summary>
    Private _Generic_Numeric_Amc As Integer
    Private _Generic_Numeric_Vmc As Integer
    Private _Generic_Numeric_AmcForEquality As Integer
    Private Sub Generic_Numeric_Event(ByVal frm As frmNewMarketingBuildNumericForm)
        Try
            ' From goes to subvalue 1 and To to subvalue 2, with "N" at subvalue 1 of the
            ' AmcForEquality attribute. There is no blank check, so both ends are written as the
            ' sub-form returns them.
            dms.set_data("Mailshot", _Generic_Numeric_Amc, _Generic_Numeric_Vmc, 1, frm.NumericFrom)
            dms.set_data("Mailshot", _Generic_Numeric_Amc, _Generic_Numeric_Vmc, 2, frm.NumericTo)
            ' Generic_Numeric is called only from the user-defined branches, with 66 or 68 here.
            dms.set_data("MailShot", _Generic_Numeric_AmcForEquality, _Generic_Numeric_Vmc, 1, "N")

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Numeric_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

	''' <summary>
	''' Date range picker shared by the sales enquiry dates, the service plan dates, the last update
	''' date and date-typed user-defined fields.
	''' </summary>
	Private Sub Generic_Date(ByVal Label As String, ByVal Amc As Integer, ByVal vmc As Integer, ByVal AmcForEquality As Integer)
		Try
            _Generic_Date_Amc = Amc
            _Generic_Date_AmcForEquality = AmcForEquality
            _Generic_Date_Vmc = vmc

            Dim frmMarketingBuildDateForm As New frmNewMarketingBuildDateForm
            With frmMarketingBuildDateForm
                .Label = Label

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildDateForm)
                frmMarketingBuildDateForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildDateForm.Add, AddressOf Generic_Date_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Date - Error: " & ex.Message, Nothing)
        End Try

    End Sub
	''' <summary>
	''' The target of the date sub-form now docked, set by Generic_Date and read by
	''' Generic_Date_Event.
	''' </summary>
	Private _Generic_Date_Amc As Integer
	Private _Generic_Date_Vmc As Integer
    Private _Generic_Date_AmcForEquality As Integer
    Private Sub Generic_Date_Event(ByVal frm As frmNewMarketingBuildDateForm)
		Try
			' From goes to subvalue 1 and To to subvalue 2, with "D" at subvalue 0 of the
			' AmcForEquality attribute. Both ends are written even when blank, so picking the node
			' again replaces the whole range.
			dms.set_data("Mailshot", _Generic_Date_Amc, _Generic_Date_Vmc, 1, frm.DateFrom)
			dms.set_data("Mailshot", _Generic_Date_Amc, _Generic_Date_Vmc, 2, frm.DateTo)
            dms.set_data("MailShot", _Generic_Date_AmcForEquality, _Generic_Date_Vmc, 0, "D")

            frm.Dispose()
			panelSelection.Controls.Clear()
		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Date_Event - Error: " & ex.Message, Nothing)
		End Try

	End Sub
#End Region
    'Sales
    'Date of Birth
    Private Sub Profiles_Sales_DateofBirth()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Date of Birth From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Date
                .Label_2 = "Date of Birth To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Date
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Profiles_Sales_DateofBirth_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_DateofBirth - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Sales_DateofBirth_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' From and To are subvalues 1 and 2 of 4/13.
                dms.set_data("Mailshot", 4, 13, 1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 4, 13, 2, frm.item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_DateofBirth_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    'Workshop
    Private Sub Profiles_Workshop_OrderNo()
        Try
            Dim frmMarketingBuildCheckboxForm As New frmNewMarketingBuildCheckboxForm
            With frmMarketingBuildCheckboxForm
                .Label_1 = "Workshop Order No Required?"

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildCheckboxForm)
                frmMarketingBuildCheckboxForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildCheckboxForm.Add, AddressOf Profiles_Workshop_OrderNo_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_OrderNo - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Workshop_OrderNo_Event(ByVal frm As frmNewMarketingBuildCheckboxForm)
        Try
            If frm.txt <> "" Then
                ' The workshop answer goes to 3/2, matching the sales answer at 4/2.
                dms.set_data("Mailshot", 3, 2, 0, frm.txt)
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_OrderNo_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Profiles_Workshop_Turnover()
        Try
            Dim frmMarketingBuildInputDataForm As New frmNewMarketingBuildInputDataForm
            With frmMarketingBuildInputDataForm
                .Label_1 = "Turnover From"
                .DataType_1 = DorleVo.DmsTextBox.DataType.Money
                .Label_2 = "Turnover To"
                .DataType_2 = DorleVo.DmsTextBox.DataType.Money
                .Label_3 = "Year to report on (4 digit)"
                .DataType_3 = DorleVo.DmsTextBox.DataType.Telephone
                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildInputDataForm)
                frmMarketingBuildInputDataForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildInputDataForm.Add, AddressOf Profiles_Workshop_Turnover_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_Turnover - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Workshop_Turnover_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Same layout as the sales turnover, under 3/3.
                dms.set_data("Mailshot", 3, 3, 1, frm.item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 3, 3, 2, frm.item(2))
            End If
            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 3, 3, 3, frm.item(3))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_Turnover_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    'Marketing
    Private Sub Data_Cleansed_Flags()
        Try
            ' Nothing is set on the data cleansed flags sub-form before docking. Its handler reads
            ' Flags.
            Dim frmMarketingBuildDataCleansedFlags As New frmNewMarketingBuildDataCleansedFlags
            With frmMarketingBuildDataCleansedFlags

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildDataCleansedFlags)
                frmMarketingBuildDataCleansedFlags.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildDataCleansedFlags.Add, AddressOf Data_Cleansed_Flags_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Data_Cleansed_Flags - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Data_Cleansed_Flags_Event(ByVal frm As frmNewMarketingBuildDataCleansedFlags)
        Try
            ' The flags from the sub-form replace attribute 30 as a whole, with no blank check.
            dms.set_data("Mailshot", 30, 0, 0, frm.Flags)
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Data_Cleansed_Flags_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Marketing_AllowMailshot()
        Try
            Dim frmMarketingBuildCheckboxForm As New frmNewMarketingBuildCheckboxForm
            With frmMarketingBuildCheckboxForm
                ' The sub-form asks whether to exclude customers marked do-not-mailshot, and the
                ' answer goes to 25/4 only when given.
                .Label_1 = "Exclude Do Not Mailshot?"

                .TopLevel = False
                panelSelection.Controls.Clear()
                panelSelection.Controls.Add(frmMarketingBuildCheckboxForm)
                frmMarketingBuildCheckboxForm.Dock = DockStyle.Fill
                AddHandler frmMarketingBuildCheckboxForm.Add, AddressOf Profiles_Marketing_AllowMailshot_Event

                .Show()

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Marketing_AllowMailshot - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Profiles_Marketing_AllowMailshot_Event(ByVal frm As frmNewMarketingBuildCheckboxForm)
        Try
            If frm.txt <> "" Then
                dms.set_data("Mailshot", 25, 4, 0, frm.txt)
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Marketing_AllowMailshot_Event - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Every way a sub-form leaves the panel ends up here. That covers the Clear before a new
    ''' sub-form is docked, the Clear in each Add handler, and disposing the sub-form, since
    ''' disposing a child control also removes it from its parent. So the grid is rebuilt after each
    ''' criterion is stored or abandoned.
    ''' </summary>
    Private Sub panelSelection_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles panelSelection.ControlRemoved
        Try
            ' A sub-form taken out by Clear is not disposed by Clear itself, so it is disposed
            ' here; one already being disposed by its Add handler is left alone.
            If e.Control IsNot Nothing AndAlso Not e.Control.IsDisposed AndAlso Not e.Control.Disposing Then e.Control.Dispose()
            ' Runs once for each removed control. With one sub-form in the panel, each Clear or
            ' Dispose brings exactly one rebuild. A user-defined pick also rebuilds again at the
            ' end of treeSelection_AfterSelect.
            Call PopulateSelection()
            ' Clearing the selection lets the user pick the same node again straight away.
            ' TreeView raises no AfterSelect for a click on the node that is already selected.
            treeSelection.SelectedNode = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.panelSelection_ControlRemoved - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Selecting a grid row is the delete action. The criterion is removed from the Mailshot record
    ''' only if the user answers Yes; otherwise nothing changes.
    ''' </summary>
    Private Sub rptSelection_RowSelected(ByVal RowNo As Integer) Handles rptSelection.RowSelected
        Try

            ' Column 3 is the row's display text, shown in the Yes/No prompt.
            If DmsMsgbox("Delete Test : """ & rptSelection.Item(RowNo, 3),
                         MsgBoxStyle.YesNo, "Marketing Campaign") = MsgBoxResult.Yes Then
                Dim Amc() As String
                ' Column 0 can hold several attribute numbers for one displayed row, separated by
                ' commas. Each one is deleted at the value and subvalue taken from columns 1 and
                ' 2. For example, "4,34" in column 0 with 6 in column 1 deletes value 6 of
                ' attribute 4 and value 6 of attribute 34, which matches how the lookup handlers
                ' write a code and its "=" under the same value number.
                If rptSelection.Item(RowNo, 0).IndexOf(",") <> -1 Then
                    ' Example: "4,34" becomes the array {"4", "34"}, and each element is converted
                    ' with CInt in the loop.
                    Amc = rptSelection.Item(RowNo, 0).Split(","c)
                Else
                    ' A single attribute becomes a one-element array, so the loop below handles
                    ' both shapes the same way.
                    ReDim Amc(0)
                    Amc(0) = rptSelection.Item(RowNo, 0)
                End If

                For Each CurrentAmc As String In Amc
                    ' Each delete has its own Try, so a failed delete, or an entry CInt cannot
                    ' convert, skips only that attribute and the rest are still tried.
                    Try
                        ' These conversions sit inside the inner Try. A non-numeric value or
                        ' subvalue column therefore makes every delete for this row fail quietly,
                        ' since both columns are shared by all attributes in the row.
                        Dim vmc As Integer = rptSelection.Item(RowNo, 1)
                        Dim svmc As Integer = rptSelection.Item(RowNo, 2)
                        ' Removes the item at that attribute, value and subvalue. Nothing in this
                        ' method writes the record to storage; btnSave_Click does that.
                        dms.Delete("Mailshot", CInt(CurrentAmc), CInt(rptSelection.Item(RowNo, 1)), CInt(rptSelection.Item(RowNo, 2)))

                    Catch
                    End Try
                Next

                ' The grid is rebuilt from the record, so row numbers taken before the delete no
                ' longer apply.
                Call PopulateSelection()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.rptSelection_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' ChangedOrNot becomes True, and the form closes, only if WriteRecord returns
            ' normally. An exception is logged and leaves the form open with ChangedOrNot False.
            ' Only the Mailshot record is written here.
            dms.WriteRecord("Mailshot")
            ChangedOrNot = True
            ' Close comes after the flag is set, so code that checks ChangedOrNot once the form
            ' has closed sees True.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property ListNo As String
        Get
            Return _ListNo
        End Get
    End Property
    ''' <summary>
    ''' Attribute 7 is the text the first constructor writes and the Description box (Amc 7) shows.
    ''' </summary>
    Public ReadOnly Property Description As String
        Get
            Return dms.get_data("Mailshot", 7, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for anything Int32.Parse rejects: Nothing, blank, non-numeric or outside Integer
    ''' range. For example, "12" gives 12, while "12a" and "3000000000" give 0.
    ''' </summary>
    Private Function GetInt(Val As String) As Integer
        Dim IVal As Integer = 0
        Try
            IVal = Int32.Parse(Val)
            Return IVal
        Catch
            Return IVal
        End Try

    End Function

#Region "Diagnostics"
    ''' <summary>
    ''' Shows text in the user's diagnostic window only when both dmsuser and User.Diag are set;
    ''' otherwise it does nothing.
    ''' </summary>
    Private Sub Diagnostics(Text As String)
        Try
            If Not IsNothing(dmsuser) AndAlso Not IsNothing(User.Diag) Then
                User.Diag.ShowMsg(Text)
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Diagnostics - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The user-defined nodes are added before the first PopulateSelection, so the tree is complete
    ''' before the grid is filled. RefreshControls then refreshes the boxes bound to the ListNo and
    ''' Mailshot records.
    ''' </summary>
    Private Sub frmNewMarketingBuildCampaign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both steps are logged through WriteDiagnostics whatever the user's settings, unlike
            ' the Diagnostics helper, which needs the diagnostic window.
            WriteDiagnostics("frmMarketingBuildCampaign_Load: Invoking frmMarketingBuildCampaign.PopulateUserDefined()...", Nothing)
            Call PopulateUserDefined()
            WriteDiagnostics("frmMarketingBuildCampaign_Load: Invoking frmMarketingBuildCampaign.PopulateSelection selection fields...", Nothing)
            Call PopulateSelection()
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.frmMarketingBuildCampaign_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateUserDefined()

        Try
            ' Parameters are opened with Read, not ReadOrCreate, so this form only reads the field
            ' definitions.
            dms.createrecord("UserDefined", "PARAMETERS",
                             "CUSTOMER.USER.DEFINED.FIELDS", ReadAction.Read)
            ' The count of attribute 1 is the number of fields. Field i's label, type, lookup item
            ' and group are value i of attributes 1, 2, 3 and 5.
            Dim UserDefinedCount As Integer = dms.get_Dcount("UserDefined", 1, 0)
            Dim NodeToBeFound As String
            Dim NodeTBC As TreeNode
            Dim nodeExists As Boolean

            ' Appends the customer group as the last top-level node. Load is the only caller; a
            ' second call would add a second "User Defined" node.
            Dim NodeUserDefined As TreeNode = treeSelection.Nodes.Add("User Defined")
            ' The Default group is added before any field, so it is always the first child and
            ' exists even when every field has a group. With zero fields it is the only child, and
            ' it is empty.
            Dim NodeDefault As New TreeNode
            NodeDefault.Tag = "Default"
            NodeDefault.Text = "Default"
            NodeUserDefined.Nodes.Add(NodeDefault)

            Diagnostics("Loading " & CStr(UserDefinedCount) & " user field(s)...")
            ' Runs zero times when the count is 0, leaving just the empty Default group under
            ' "User Defined".
            For i = 1 To CInt(UserDefinedCount)
                ' Attribute 5 names the group a field belongs to, and fields without one go under
                ' "Default". Groups are matched by Tag, so fields with the same group name share
                ' one node whatever order they come in.
                NodeToBeFound = dms.get_data("UserDefined", 5, CInt(i), 0)
                If NodeToBeFound = "" Then NodeToBeFound = "Default"

                ' Reset for each field before the groups are searched, so a match for an earlier
                ' field does not carry over.
                nodeExists = False
                For Each NodeTBC In NodeUserDefined.Nodes
                    ' Tags are compared as text, and the Try stops one odd Tag from ending the
                    ' search.
                    Try
                        ' Tag is an Object, so this is a late-bound comparison against the group
                        ' name text.
                        If NodeTBC.Tag = NodeToBeFound Then
                            nodeExists = True
                            Exit For
                        End If
                    Catch
                    End Try
                Next

                ' When the group already exists, Exit For leaves NodeTBC on it; otherwise the new
                ' node is assigned here. Either way the field below goes under the right group.
                If Not nodeExists Then
                    NodeTBC = New TreeNode
                    NodeTBC.Tag = NodeToBeFound
                    NodeTBC.Text = NodeToBeFound
                    NodeUserDefined.Nodes.Add(NodeTBC)

                End If

                Dim NodeField As New TreeNode
                ' Tag i is the field's value position, read back in treeSelection_AfterSelect as
                ' vUserDefinedAmc.
                NodeField.Tag = i
                ' The field's label comes from attribute 1 at the same position as its Tag.
                NodeField.Text = dms.get_data("UserDefined", 1, i, 0)

                NodeTBC.Nodes.Add(NodeField)

            Next


            ' Called at the end of the Try, so an exception while loading the customer fields also
            ' skips the vehicle fields.
            Call PopulateVehicleUserDefined()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateUserDefined - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateVehicleUserDefined()
        Try
            ' Vehicle field definitions are read, with Read, from the WIN.VEHICLE.ID.NUMBERS
            ' parameter record.
            dms.createrecord("VehicleUserDefined", "PARAMETERS",
                             "WIN.VEHICLE.ID.NUMBERS", ReadAction.Read)
            ' The count of attribute 1 is the number of vehicle fields. Each field's label, type,
            ' lookup item and group are value i of attributes 1, 2, 3 and 5.
            Dim UserDefinedCount As Integer = dms.get_Dcount("VehicleUserDefined", 1, 0)
            Dim NodeToBeFound As String
            Dim NodeTBC As TreeNode
            Dim nodeExists As Boolean

            ' Nodes(1) is the designer's "Vehicle" node, because the designer adds the top-level
            ' nodes in the order Customer, Vehicle, Transactions, Profiles, Data Cleansed Flags,
            ' Sales Enquiry. If Vehicle is moved in the designer, this group lands under another
            ' node and the "Vehicle\User Defined\" test in treeSelection_AfterSelect stops
            ' matching. The customer "User Defined" node is appended last, so it does not shift
            ' this index.
            Dim NodeUserDefined As TreeNode = treeSelection.Nodes(1).Nodes.Add("User Defined")
            ' Same Default group as the customer tree. It is always the first child under the
            ' vehicle "User Defined" node.
            Dim NodeDefault As New TreeNode
            NodeDefault.Tag = "Default"
            NodeDefault.Text = "Default"
            NodeUserDefined.Nodes.Add(NodeDefault)

            Diagnostics("Populating user defined vehicle fields...")
            ' Same layout as the customer fields: value i of attributes 1, 2, 3 and 5 describes
            ' vehicle field i.
            For i = 1 To CInt(UserDefinedCount)
                NodeToBeFound = dms.get_data("VehicleUserDefined", 5, CInt(i), 0)
                If NodeToBeFound = "" Then NodeToBeFound = "Default"
                nodeExists = False
                ' Same group search by Tag text as in PopulateUserDefined. The inner Try keeps one
                ' odd Tag from ending the search.
                For Each NodeTBC In NodeUserDefined.Nodes
                    Try
                        If NodeTBC.Tag = NodeToBeFound Then
                            nodeExists = True
                            Exit For
                        End If
                    Catch
                    End Try
                Next
                If Not nodeExists Then
                    NodeTBC = New TreeNode
                    NodeTBC.Tag = NodeToBeFound
                    NodeTBC.Text = NodeToBeFound
                    NodeUserDefined.Nodes.Add(NodeTBC)
                End If

                Dim NodeField As New TreeNode
                ' Tag i is the position that the vehicle branch of treeSelection_AfterSelect reads
                ' back as vUserDefinedAmc.
                NodeField.Tag = i
                NodeField.Text = dms.get_data("VehicleUserDefined", 1, CInt(i), 0)
                NodeTBC.Nodes.Add(NodeField)
            Next
            Diagnostics("Loaded " & CStr(UserDefinedCount) & " vehicle field(s)")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateVehicleUserDefined - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#Region "Select Operations"
    ''' <summary>
    ''' Copies Mailshot into RetMailShot for the RetMailshot property, then asks
    ''' WIN.MAILSHOT.DISPLAY.SELECTION to fill the grid from the current Mailshot record. It runs
    ''' after every change, so grid rows follow the record.
    ''' </summary>
    Private Sub PopulateSelection()
        Try
            ' Logs the raw Mailshot record before and after the call.
            Diagnostics("Mailshot Before Call : " & dms.get_record("MailShot").StringVal)
            ' RetMailShot is recreated on every call before set_record fills it from Mailshot. The
            ' RetMailshot property therefore returns what the latest rebuild gave it.
            dms.CreateRecordOnly("RetMailShot")
            dms.set_record("RetMailShot", dms.get_record("Mailshot"))
            ' rptSelection_RowSelected treats columns 0, 1 and 2 of the returned rows as attribute
            ' list, value and subvalue for dms.Delete, and column 3 as prompt text. The routine's
            ' rows must keep that layout for deletion to work.
            rptSelection.PopulateCallAsync("WIN.MAILSHOT.DISPLAY.SELECTION",
                                           dms.get_record(("Mailshot")),
                               False)
            Diagnostics("Mailshot After Call : " & dms.get_record("MailShot").StringVal)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateSelection - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region
End Class

' Turns a click on a leaf of the selection tree into the editor for that campaign criterion. The
' node's full path is the only key used to choose the editor. Leaves under the two user-defined
' branches take their caption and type code from the "UserDefined" or "VehicleUserDefined" data
' for the profile number in the node's Tag. Those leaves call PopulateSelection after their editor
' and then return. Every other path is matched exactly against a fixed table that calls a Generic_
' helper or a dedicated method, and any exception is only written to the diagnostics log.
Imports DorleVo.DmsNavigatorException
Imports DevExpress.XtraEditors
Imports DorleVo
Imports System.Net.Mail
Imports System.Windows.Forms

Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Runs once for each selection change. The numeric arguments passed to the Generic_ helpers,
    ''' such as 65 and 66, are used as the code gives them and are not computed here.
    ''' </summary>
    Private Sub treeSelection_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles treeSelection.AfterSelect


        Try
            ' FullPath joins node texts with the tree's PathSeparator, which is a backslash by
            ' default. Every prefix and path test below relies on that separator and on the exact
            ' node text.
            WriteDiagnostics("Node = " & e.Node.Index & " " & e.Action.ToString & " " & e.Node.FullPath, Nothing)

            ' Only leaf nodes count here. A parent under "User Defined\" falls through to the path
            ' table below, matches no case and does nothing.
            If e.Node.FullPath.StartsWith("User Defined\") AndAlso e.Node.GetNodeCount(False) = 0 Then
                'This is a user defined node

                Dim intProfile As Integer = e.Node.Tag

                ' Field 2 of the profile's record holds a one-letter type code, field 1 the
                ' caption, and field 3 the lookup table for "L". For example, profile 4 with code
                ' "N" calls Generic_Numeric(caption, 65, 4, 66).
                Select Case dms.get_data("UserDefined", 2, intProfile)
                    Case "S"
                        Generic_Text(dms.get_data("UserDefined", 1, intProfile), 65, intProfile, 66)
                    Case "L"
                        Generic_Lookup(dms.get_data("UserDefined", 1, intProfile), dms.get_data("UserDefined", 3, intProfile), 65, intProfile, 66, "PROFILE.TABLES")
                    Case "N"
                        Generic_Numeric(dms.get_data("UserDefined", 1, intProfile), 65, intProfile, 66)
                    Case "D"
                        Generic_Date(dms.get_data("UserDefined", 1, intProfile), 65, intProfile, 66)
                    ' "M" and "T" open no editor but still reach PopulateSelection. This branch
                    ' has no Case Else, so an unknown code also opens nothing.
                    Case "M"

                    Case "T"

                    Case "B"
                        Generic_Boolean(dms.get_data("UserDefined", 1, intProfile), 65, intProfile, 66)
                End Select


                ' Exit Sub stops the path table below from also handling this node.
                PopulateSelection()
                Exit Sub
            End If
            ' This test must run in addition to the plain "User Defined\" test, because a
            ' "Vehicle\User Defined\..." path does not start with "User Defined\". It uses its own
            ' numbers, 67 and 68.
            If e.Node.FullPath.StartsWith("Vehicle\User Defined\") Then
                WriteDiagnostics("Processing tree node selection: " & e.Node.FullPath, Nothing)
                ' The diagnostic above is written for parent nodes too, but only leaves open an
                ' editor.
                If e.Node.GetNodeCount(False) = 0 Then
                    'This is a user defined node
                    Dim intProfile As Integer = CInt(e.Node.Tag)

                    Select Case dms.get_data("VehicleUserDefined", 2, intProfile)
                        Case "S"
                            Generic_Text(dms.get_data("VehicleUserDefined", 1, intProfile), 67, intProfile, 68)
                        Case "L"
                            Generic_Lookup(dms.get_data("VehicleUserDefined", 1, intProfile), dms.get_data("VehicleUserDefined", 3, intProfile), 67, intProfile, 68, "PROFILE.TABLES")
                        Case "N"
                            Generic_Numeric(dms.get_data("VehicleUserDefined", 1, intProfile), 67, intProfile, 68)
                        Case "D"
                            Generic_Date(dms.get_data("VehicleUserDefined", 1, intProfile), 67, intProfile, 68)
                        Case "M"

                        Case "T"

                        Case "B"
                            Generic_Boolean(dms.get_data("VehicleUserDefined", 1, intProfile), 67, intProfile, 68)
                        ' Unlike the customer branch, any unrecognised type code here falls back
                        ' to a text editor.
                        Case Else
                            Generic_Text(dms.get_data("VehicleUserDefined", 1, intProfile), 67, intProfile, 68)
                    End Select


                    PopulateSelection()
                    Exit Sub
                End If
            End If

            ' This avoids logging vehicle user-defined paths a second time. Parent nodes under
            ' "User Defined\" are not logged anywhere. The non-short-circuit And evaluates both
            ' tests, which is harmless here.
            If Not e.Node.FullPath.StartsWith("Vehicle\User Defined\") And
               Not e.Node.FullPath.StartsWith("User Defined\") Then
                WriteDiagnostics("Processing tree node selection: " & e.Node.FullPath, Nothing)
            End If

            ' Paths are matched in full, so category nodes and any path not listed do nothing.
            Select Case e.Node.FullPath
                ' All sales enquiry criteria share 69 and 70, with positions 1 to 9.
                Case "Sales Enquiry\Enquiry Date" : Generic_Date("Enquiry Date", 69, 1, 70)
                Case "Sales Enquiry\Enquiry Source" : Generic_Lookup("Enquiry Source", "ENQUIRY.SOURCE", 69, 2, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Sales Executive" : Generic_Lookup("Sales Executive", "6", 69, 3, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Enquiry Type" : Generic_Lookup("Enquiry Type", "ENQUIRY.TYPES", 69, 4, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Next Contact Date" : Generic_Date("Next Contact", 69, 5, 70)
                Case "Sales Enquiry\Lost Sale Date" : Generic_Date("Lost Sale", 69, 6, 70)
                Case "Sales Enquiry\Lost Sale Reason" : Generic_Lookup("Lost Sale Reason", "CUSTOMER.LOST.SALE.TYPES", 69, 7, 70, "PROFILE.TABLES")
                Case "Sales Enquiry\Vehicle Make" : Generic_Lookup("Vehicle Make", "MAKES", 69, 8, 70, "MODEL.DATA")
                ' The model list depends on the make already chosen at position 8 of the same
                ' "Mailshot" data. For example, make "ABC" gives the table name "ABC.MODELS".
                Case "Sales Enquiry\Vehicle Model"
                    '-- use data stored in this screen

                    If dms.get_data("Mailshot", 69, 8) = "" Then
                        ' With no make stored, the user is warned and no editor opens.
                        clsDmsData.DmsMsgbox("Must Select Make First!", MsgBoxStyle.Exclamation, "Vehicle Model")
                        Exit Sub
                    End If

                    Generic_Lookup("Vehicle Model", dms.get_data("Mailshot", 69, 8) & ".MODELS", 69, 9, 70, "MODEL.DATA")

                Case "Customer\Surname" : Customer_Surname()
                Case "Customer\Address" : Customer_Address()
                Case "Customer\Telephone No" : Customer_Telephone()
                Case "Customer\Original Enquiry Source" : Customer_EnquirySource()
                ' These four boolean criteria share 5 and 0, with positions 38 to 41.
                Case "Customer\Has Email Address" : Generic_Boolean("Has Email Address?", 5, 38, 0)
                Case "Customer\Has Mobile No" : Generic_Boolean("Has Mobile No?", 5, 39, 0)
                Case "Customer\Has Company Name" : Generic_Boolean("Has Company Name?", 5, 40, 0)
                Case "Customer\Changed GDPR Preferences By Portal" : Generic_Boolean("Changed GDPR Preferences By Portal?", 5, 41, 0)
                Case "Vehicle\Make" : Vehicle_Make()
                Case "Vehicle\Model" : Vehicle_Model()
                ' The Vehicle_Id numbers do not follow the tree order: Chassis is 1, VIN is 2,
                ' Engine is 3 and Gearbox is 4.
                Case "Vehicle\Chassis" : Vehicle_Id(1)
                Case "Vehicle\Engine No" : Vehicle_Id(3)
                Case "Vehicle\VIN No" : Vehicle_Id(2)
                Case "Vehicle\Gearbox No" : Vehicle_Id(4)
                Case "Vehicle\Registration No" : Vehicle_RegNo()
                Case "Vehicle\Reg Date" : Vehicle_RegDate()
                Case "Vehicle\Delivery Date" : Vehicle_DeliveryDate()
                Case "Vehicle\Finance\Finance Company" : Vehicle_Finance_FinanceCo()
                Case "Vehicle\Finance\Finance Expiry" : Vehicle_Finance_FinanceExpiry()
                Case "Vehicle\Sale Price" : Vehicle_SalePrice()
                Case "Vehicle\Warranty Expiry" : Vehicle_WarrantyExpiry()
                Case "Vehicle\Mileage" : Vehicle_Mileage()
                Case "Vehicle\Service Due Date" : Vehicle_ServiceDueDate()
                Case "Vehicle\MOT Due Date" : Vehicle_MOTDueDate()
                Case "Vehicle\PMI Due Date" : Vehicle_PMIDueDate()
                Case "Vehicle\VOSA Due Date" : Vehicle_VOSADueDate()
                Case "Vehicle\Last Workshop Job" : Vehicle_LastWorkshopJob()
                Case "Vehicle\Vehicle Type" : Vehicle_VehicleType()
                Case "Vehicle\New / Used" : Vehicle_NewUsed()
                ' The service plan criteria and Last Update Date share 17 and 0, with positions 39
                ' to 43.
                Case "Vehicle\Service Plan\Supplier" : Generic_Lookup("Service Plan Supplier", "SERVICE.PLAN.SUPPLIER", 17, 39, 0, "PROFILE.TABLES")
                Case "Vehicle\Service Plan\Type" : Generic_Lookup("Service Plan Type", "SERVICE.PLAN.TYPE", 17, 40, 0, "PROFILE.TABLES")
                Case "Vehicle\Service Plan\Start Date" : Generic_Date("Service Plan Start", 17, 41, 0)
                Case "Vehicle\Service Plan\Finish Date" : Generic_Date("Service Plan Finish", 17, 42, 0)
                Case "Transactions\Date of Creation" : Transactions_DateOfCreation()
                Case "Transactions\Parts Invoice Date" : Transactions_PartsInvoiceDate()
                Case "Transactions\Workshop Invoice Date" : Transactions_WorkshopInvoiceDate()
                Case "Transactions\Last Sales Order Type" : Transactions_LastSalesOrderType()
                Case "Transactions\Last Sales Order Date" : Transactions_LastSalesOrderDate()
                Case "Transactions\Next Service Appointment" : Transactions_NextServiceAppointment()
                Case "Transactions\Last Update Date" : Generic_Date("Last Update Date", 17, 43, 0)
                Case "Profiles\Sales\Category" : Profiles_Sales_Category()
                Case "Profiles\Sales\Order Nos" : Profiles_Sales_OrderNo()
                Case "Profiles\Sales\Turnover" : Profiles_Sales_Turnover()
                Case "Profiles\Sales\Marital Status" : Profiles_Sales_MaritalStatus()
                Case "Profiles\Sales\Hobbies" : Profiles_Sales_Hobbies()
                Case "Profiles\Sales\Sports" : Profiles_Sales_Sports()
                ' The sales profile lookups share 4 and 34, at positions 8, 9 and 11. The Mosaic
                ' text criteria use the same pair at positions 12 and 13.
                Case "Profiles\Sales\Purchase Type" : Generic_Lookup("Purchase Type", "S11", 4, 8, 34, "PROFILE.TABLES")
                Case "Profiles\Sales\Finance Method" : Generic_Lookup("Finance Method", "S12", 4, 9, 34, "PROFILE.TABLES")
                Case "Profiles\Sales\Customer Care" : Generic_Lookup("Sales Person", "6", 4, 11, 34, "PROFILE.TABLES")

                Case "Profiles\Sales\Date of Birth" : Profiles_Sales_DateofBirth()
                ' The workshop profile lookups use 3 and 33, with positions 1 to 9. The parts
                ' category uses 2 and 32.
                Case "Profiles\Workshop\Category" : Generic_Lookup("Category", "W1", 3, 1, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Order Nos Required?" : Profiles_Workshop_OrderNo()
                Case "Profiles\Workshop\Turnover" : Profiles_Workshop_Turnover()
                Case "Profiles\Workshop\Franchise" : Generic_Lookup("Franchise", "10", 3, 4, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Non Franchise" : Generic_Lookup("Non Franchise", "11", 3, 5, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Private Workshop" : Generic_Lookup("Private Workshop", "12", 3, 6, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Government" : Generic_Lookup("Government", "13", 3, 7, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Privilege Card" : Generic_Lookup("Privilege Card", "PRIVILEGE.CARDS", 3, 8, 33, "PROFILE.TABLES")
                Case "Profiles\Workshop\Customer Care" : Generic_Lookup("Staff Name", "6", 3, 9, 33, "PROFILE.TABLES")
                Case "Profiles\Parts\Category" : Generic_Lookup("Category", "P1", 2, 1, 32, "PROFILE.TABLES")
                Case "Profiles\Marketing\Branch No" : Customer_BranchNo()
                Case "Profiles\Marketing\Allow Mailshots?" : Profiles_Marketing_AllowMailshot()
                Case "Profiles\Marketing\Mosaic Group" : Generic_Text("Mosaic Group Code", 4, 12, 34)
                Case "Profiles\Marketing\Mosaic Type" : Generic_Text("Mosaic Type Code", 4, 13, 34)
                ' This is the only case matched on a top-level node, so its path contains no
                ' separator.
                Case "Data Cleansed Flags" : Data_Cleansed_Flags()

            End Select


        Catch ex As Exception
            ' Only the message is logged. The exception is not rethrown and the user is not told,
            ' so a failed editor simply leaves the selection unchanged.
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.treeSelection_AfterSelect - Error: " & ex.Message,
                             Nothing)
        End Try


    End Sub

End Class

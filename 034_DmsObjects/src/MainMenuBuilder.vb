Imports DevExpress.XtraBars.Navigation

''' <summary>
''' Builds the main menu of the side panel for the logged-in user. Every item opens an entry class
''' or form of a part at run time through Functions.LoadMeByName, so DmsObjects needs no reference
''' to the parts above it. An item is enabled only when the user holds the privilege and the
''' licence that the opened code checks. MenuClicked is raised after an item has been opened.
''' </summary>
Public Class MainMenuBuilder

    ''' <summary>
    ''' Root groups in menu order; NavigatorMainMenuControl has an icon for each. "Open Forms" is
    ''' always added because the open windows are listed in it.
    ''' </summary>
    Private Shared ReadOnly RootGroups As String() = {
        "Vehicles", "Workshop", "Marketing", "Parts", "Awnings", "Accounts", "Hire System", "Utilities", "Retail", "Most Visited", "Open Forms"}

    ''' <summary>
    ''' The items of all parts, one line an item: root group, caption, DLL file, class (with its
    ''' namespace), method called on the new object ("" = the class is a form and is shown),
    ''' privilege code and licence code checked by the opened code ("" = none).
    ''' </summary>
    Private Shared ReadOnly Rows As (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String)() = {
        ("Utilities", "Messages", "DMSDiary.dll", "DMSDiary.Message", "ViewMessages", "", ""),
        ("Accounts", "Expense Purchase Orders", "DmsPurchaseOrder.dll", "DmsPurchaseOrder.PurchaseOrder", "showPurchaseOrderSystem", "", ""),
        ("Accounts", "Post Sub-Contract Invoice", "DmsPurchaseOrder.dll", "DmsPurchaseOrder.PurchaseOrder", "PostSubContract", "", ""),
        ("Vehicles", "HPI Interface Test", "MinoZa.dll", "MinoZa.Hpi", "HpiTest", "", ""),
        ("Utilities", "Provenance Setup", "MinoZa.dll", "MinoZa.Hpi", "setupProvenance", "", ""),
        ("Utilities", "V2 Test", "Navigator.exe", "Navigator.frmV2Test", "", "", "")
    }

    Private ReadOnly _user As User

    Public Event MenuClicked(sender As Object, e As EventArgs)

    Public Sub New(user As User)
        _user = user
    End Sub

    Public Function Build() As DorleVo.NavigatorMainMenuControl
        Dim menu As New DorleVo.NavigatorMainMenuControl()
        For Each group As String In RootGroups
            ' A group without items stays hidden.
            menu.AddRootGroup(group, group, group = "Open Forms" OrElse Rows.Any(Function(r) r.Group = group))
        Next
        For Each row In Rows
            Dim enabled As Boolean = _user.HasPrivilege(row.Privilege) AndAlso _user.HasLicence(row.Licence)
            Dim item As AccordionControlElement = menu.AddChildItem(row.Caption, row.Group, enabled)
            item.Tag = row
            AddHandler item.Click, AddressOf ItemClicked
        Next
        Return menu
    End Function

    Private Sub ItemClicked(sender As Object, e As EventArgs)
        Dim row = CType(CType(sender, AccordionControlElement).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
        Dim target As Object = Functions.LoadMeByName(row.DllFile, row.ClassName, Nothing)
        If target Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show($"{row.Caption} could not be opened ({row.DllFile} not found).", row.Caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If row.Method = "" Then
            CType(target, Form).Show()
        Else
            CallByName(target, row.Method, CallType.Method)
        End If
        RaiseEvent MenuClicked(Me, EventArgs.Empty)
    End Sub

End Class

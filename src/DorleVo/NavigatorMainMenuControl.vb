' Builds a navigation menu on a DevExpress accordion, with top-level groups, nested subgroups and
' leaf items, each child placed under a parent found by matching its Name. The top-level group
' whose Name is "Open Forms" serves as a list of open windows: AddActiveForm appends an item that
' carries the form in its Tag, and ClearActiveForms empties the group. Both need that group to
' exist first, made through AddRootGroup with parentElementName "Open Forms". Each method that
' changes elements wraps its work in BeginUpdate/EndUpdate, so the control redraws once per call.
Imports System.Collections.Concurrent
Imports DevExpress.XtraBars.Navigation

''' <summary>
''' Custom Accordion.
''' </summary>
Public Class NavigatorMainMenuControl
    Inherits DevExpress.XtraBars.Navigation.AccordionControl

#Region "Properties"

    ''' <summary>
    ''' Public map from string keys to accordion elements; ConcurrentDictionary allows reads and
    ''' writes from several threads without outside locking.
    ''' </summary>
    Public ActiveForms As ConcurrentDictionary(Of String, AccordionControlElement)

    ''' <summary>
    ''' Finds the top-level group whose Name is "Open Forms" and removes all of its children,
    ''' leaving the group itself in place.
    ''' </summary>
    Public Sub ClearActiveForms()
        BeginUpdate()
        Elements _
        .FirstOrDefault(Function(x) _
            x.Name = "Open Forms").Elements.Clear()
        EndUpdate()
    End Sub

    Private _CloseOnClick As Boolean

    Public Property CloseOnClick As Boolean
        Get
            Return _CloseOnClick
        End Get
        Set(value As Boolean)
            _CloseOnClick = value
        End Set

    End Property

    ''' <summary>
    ''' Creates a top-level group only when no top-level element already has parentElementName as
    ''' its Name; otherwise the call changes nothing. parentElementName becomes the lookup Name,
    ''' while elementName becomes the shown Text that the Select below matches on. Example:
    ''' AddRootGroup("Workshop", "G2", True, True) makes group G2 with the wrench image, and the
    ''' group is collapsed even though isExpanded is True.
    ''' </summary>
    Public Sub AddRootGroup(ByVal elementName As String, ByVal parentElementName As String, ByVal isEnabled As Boolean, Optional ByVal isExpanded As Boolean = False)
        BeginUpdate()

        Dim root As DevExpress.XtraBars.Navigation.AccordionControlElement = Elements.FirstOrDefault(Function(x) x.Name = parentElementName)

        If root Is Nothing Then

            Dim group As DevExpress.XtraBars.Navigation.AccordionControlElement = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Group)

            With group
                .Name = parentElementName
                .Style = DevExpress.XtraBars.Navigation.ElementStyle.Group
                .Expanded = isExpanded
                .Text = elementName
                .Enabled = isEnabled
                ' Visibility follows isEnabled, so a disabled root group is also hidden.
                .Visible = isEnabled
                Select Case .Text
                    Case "Vehicles"
                        .ImageOptions.Image = My.Resources.CarOut
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize

                        .Expanded = False
                    Case "Workshop"
                        .ImageOptions.Image = My.Resources.Wrench
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Marketing"
                        .ImageOptions.Image = My.Resources.user
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Parts"
                        .ImageOptions.Image = My.Resources.parts
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Awnings"
                        .ImageOptions.Image = My.Resources.Awning
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Accounts"
                        .ImageOptions.Image = My.Resources.Accounting
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Hire System"
                        .ImageOptions.Image = My.Resources.Hire
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Utilities"
                        .ImageOptions.Image = My.Resources.Utilities
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    Case "Retail"
                        .ImageOptions.Image = My.Resources.Retail
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = False
                    ' Most Visited sets no Expanded value, so it keeps the isExpanded argument;
                    ' text that matches no case gets no image and also keeps isExpanded.
                    Case "Most Visited"
                        .ImageOptions.Image = My.Resources.Favourite
                        .ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize

                    ' Forced expanded, whatever isExpanded says.
                    Case "Open Forms"
                        group.ImageOptions.Image = My.Resources.OpenForms
                        group.ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.OriginalSize
                        .Expanded = True
                End Select

            End With

            ' Runs after the Select, so every new root group ends with Stretch layout, replacing
            ' the OriginalSize set inside the cases.
            group.ImageLayoutMode = DevExpress.XtraBars.Navigation.ImageLayoutMode.Stretch

            Elements.Add(group)

        End If

        EndUpdate()
    End Sub

    ''' <summary>
    ''' Adds a collapsed subgroup under the element whose Name equals GroupName, looked up through
    ''' GetElements rather than the top-level Elements. menuIndex becomes the new group's Name, so
    ''' AddChildItem can target it by that value; name is only the shown Text. Visible is not tied
    ''' to isEnabled here, so a disabled subgroup stays visible. When no element matches, nothing is
    ''' added.
    ''' </summary>
    Public Sub AddChildGroup(ByVal name As String, ByVal menuIndex As String, ByVal GroupName As String, ByVal isEnabled As Boolean)
        BeginUpdate()

        Try

            Dim subMenu As DevExpress.XtraBars.Navigation.AccordionControlElement = New DevExpress.XtraBars.Navigation.AccordionControlElement

            ' get the group
            Dim grp As DevExpress.XtraBars.Navigation.AccordionControlElement = GetElements.FirstOrDefault(Function(x) x.Name = GroupName)

            If grp IsNot Nothing Then
                With subMenu
                    .Name = menuIndex
                    .Style = DevExpress.XtraBars.Navigation.ElementStyle.Group
                    .Expanded = False
                    .Text = name
                    .Enabled = isEnabled
                End With

                grp.Elements.Add(subMenu)


                ' Shows the parent even if AddRootGroup hid it because it was created disabled.
                grp.Visible = True


            End If

        Catch ex As Exception

        End Try

        ' Placed after the Try, so an exception inside is swallowed and the update block is still
        ' closed.
        EndUpdate()

    End Sub

    ''' <summary>
    ''' Appends an item for an open form under the top-level "Open Forms" group, with Name and Text
    ''' both set to Name and the form object stored in Tag for later retrieval from the element. It
    ''' returns Nothing for an empty name or when that group does not exist; otherwise it returns
    ''' the new element. Names are not checked for duplicates, so the same name can be added twice.
    ''' </summary>
    Public Function AddActiveForm(ByVal Name As String, ByVal isEnabled As Boolean,
                                  ByVal formObj As Form) As DevExpress.XtraBars.Navigation.AccordionControlElement
        ' Checked before BeginUpdate, so this early exit leaves no update block open.
        If Name = "" Then Return Nothing
        Dim group As Object = Nothing

        BeginUpdate()

        Dim GroupName As String = "Open Forms"

        Dim subMenu As DevExpress.XtraBars.Navigation.AccordionControlElement = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item)

        ' get the group
        Dim grp As DevExpress.XtraBars.Navigation.AccordionControlElement = Elements.FirstOrDefault(Function(x) x.Name = GroupName)

        If grp IsNot Nothing Then

            Dim subPoint As DevExpress.XtraBars.Navigation.AccordionControlElement = Elements.FirstOrDefault(Function(x) x.Name = GroupName)

            With subMenu
                .Name = Name
                .Expanded = True
                .Visible = isEnabled
                .Enabled = isEnabled
                .Text = Name
                .Tag = formObj
            End With

            ' Shows the group in case it was created disabled and therefore hidden.
            subPoint.Visible = True

            subPoint.Elements.Add(subMenu)

            group = subMenu

        End If

        EndUpdate()

        Return group

    End Function

    ''' <summary>
    ''' Adds a leaf item, with Name and Text both set to name, under the element found through
    ''' GetElements whose Name is groupName; that element can be a subgroup made by AddChildGroup
    ''' and addressed by its menuIndex. The item's visibility and enabled state both follow
    ''' isEnabled.
    ''' </summary>
    Public Function AddChildItem(ByVal name As String, ByVal groupName As String, ByVal isEnabled As Boolean, Optional ByVal fHandle As Date = Nothing) As AccordionControlElement

        BeginUpdate()
        Dim group As Object = Nothing

        Try

            Dim subMenu As DevExpress.XtraBars.Navigation.AccordionControlElement = New DevExpress.XtraBars.Navigation.AccordionControlElement

            ' get the group
            Dim grp As DevExpress.XtraBars.Navigation.AccordionControlElement = GetElements.FirstOrDefault(Function(x) x.Name = groupName)
            If grp IsNot Nothing Then
                With subMenu
                    .Name = name
                    .Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
                    .Expanded = False
                    .Visible = isEnabled
                    .Enabled = isEnabled
                    .Text = name
                End With

                grp.Visible = True

                grp.Elements.Add(subMenu)

            End If

            ' Assigned outside the If, so when no group matches, the caller still gets the new
            ' element but it is not attached to the menu; the result is Nothing only if an
            ' exception occurs first.
            group = subMenu

        Catch ex As Exception

        End Try

        EndUpdate()

        Return group

    End Function

#End Region

#Region "Constructive"
#End Region

End Class

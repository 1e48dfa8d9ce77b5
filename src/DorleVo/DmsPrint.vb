Imports System.Drawing.Printing
Imports System.Windows.Forms.HorizontalAlignment


''' <summary>
''' Collects text and box widgets per page, plus a header drawn on every page, and renders them
''' through a PrintDocument.
''' </summary>
Public Class DmsPrint


    Dim WithEvents PrintDialog As New PrintDialog() 'Dialogue used to choose the printer.
    Private PageHeader As PrinterPages.PrinterPage = New PrinterPages.PrinterPage
    Dim Pages As New PrinterPages
    Dim StdFont As New Font("Arial", "10", FontStyle.Regular, GraphicsUnit.Point)
    Dim CurrentPage As Integer = 1 'Current report page being processed.
    Dim NextRowPos As Integer = 0
    Dim TopMargin As Integer = 0
    Dim BottomMargin As Integer = 0
    Dim DocumentName As String = "DMS Printout"
    Dim Widget As PrinterPages.PrinterPage.Printdetails
    Dim CurrentPageDetails As PrinterPages.PrinterPage

    ''' <summary>
    ''' Creating the first page here gives printText and drawBox a target before any NextPage call.
    ''' </summary>
    Public Sub New()
        ' Creates the initial state for the printer.
        ' At present this sets up the current page so the client does not have to.
        CurrentPageDetails = Pages.add
    End Sub

    Private m_landscape As Boolean = False
    Public Property Landscape() As Boolean
        Get
            Return m_landscape
        End Get
        Set(ByVal value As Boolean)
            m_landscape = value
        End Set
    End Property

    ''' <summary>
    ''' Widgets added after this call go to the new page; earlier pages keep theirs.
    ''' </summary>
    Public Sub NextPage()
        'Creates the start of the next page.
        CurrentPageDetails = Pages.add
    End Sub

    Sub PrintReport(ByVal Report As String, ByVal Preview As Boolean)
        'Given a formatted report, it reformats it into something that can be
        'used by the given pages routines.
        Try
            Dim Pages() As String
            'Split into pages.
            Pages = Report.Split(Chr(12))
            Dim pageCount As Integer = 0
            'Set the font type.
            StdFont = New Font("Courier", 9, FontStyle.Regular, GraphicsUnit.Point)
            For Each Page As String In Pages
                'add each line one at a time
                'Remove the line feed characters.
                Dim newline As String
                ' LF becomes a space and CR ends a line, so after a CR LF pair the next line
                ' starts with one space.
                newline = Page.Replace(Chr(10), " ")
                Dim lines() As String
                lines = newline.Split(Chr(13)) 'split the lines
                Dim linenumber As Integer = 0
                For Each line As String In lines
                    printText(line, 0, CDec((linenumber / 60) * 100) & "%", "100%", HorizontalAlignment.Left, False)
                    linenumber += 1 'inc line count
                Next line
                pageCount += 1
                If pageCount < Pages.Length Then NextPage()
            Next Page
            ' Must be set before PrintPreview, which reads m_landscape when it builds the
            ' document.
            Landscape = True
            PrintPreview()
        Catch ex As Exception
            LogError("DmsPrint_PrintReport - Error: " & ex.Message)
        End Try
    End Sub 'PrintReport

    'Draw a box on the report page. Heading parameter designates if on the report header or current page.
    ' Box itself is defined by widths/lengths given - negative lengths may not print well!
    Function drawBox(ByVal left As Integer, ByVal top As Integer, ByVal width As String, ByVal height As String, ByVal Heading As Boolean)
        ' Width and height are measured from the box's own left and top, not from the page margin.
        Try
            ' Header widgets are repeated on every printed page.
            If Heading Then
                Widget = PageHeader.add 'Add to report header.
            Else
                Widget = CurrentPageDetails.add 'Add to current page
            End If
            ' 2 matches PrintType.Box and the Case 2 branch in PrintDetails.
            Widget.type = 2 'BOX
            Widget.left = left 'start x pos
            Widget.top = top 'start y pos
            Widget.width = width 'box width
            Widget.height = height 'box height
            Return Nothing
        Catch ex As Exception
            LogError("DmsPrint_drawBox - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Private Sub LogError(ByVal Msg As String)
    End Sub

    ''' <summary>
    ''' left, top and width take either a number or a value ending in "%", which is read as a
    ''' percentage.
    ''' </summary>
    Function printText(ByVal text As String, ByVal left As String, ByVal top As String, ByVal width As String, ByVal justification As HorizontalAlignment, ByVal Heading As Boolean)

        'This puts the details we need to print at the current page widget. These
        'Will be read in the the current document print page command and printed out.

        If Heading Then
            'The heading is a set of details which must be printed on each page of the report.
            Widget = PageHeader.add 'Add to report header.
        Else
            Widget = CurrentPageDetails.add 'Add to current page
        End If
        'TextPage
        Widget.type = 1
        ' 1 matches PrintType.Text and the Case 1 branch in PrintDetails.
        Widget.text = text
        Widget.left = left 'place at position in rowpos
        Widget.top = top 'Add text at current row position.
        Widget.width = width
        Widget.justification = justification
        ' Stores the font current at this moment, so a later change of StdFont affects only
        ' widgets added afterwards.
        Widget.font = StdFont

        Return Nothing

    End Function

    ''' <summary>
    ''' Builds a new document on each call; widgets are read from Pages only when each page is
    ''' rendered.
    ''' </summary>
    Public Sub PrintPreview()
        ' Prints the various pages of objects added to the object list (Pages).
        ' Page Interated through the individual objects to be printed on the page (Pagedetails) to 
        ' display (PrintDetails).

        ' Create preview window.
        Dim printPreviewDlg As New PrintPreviewDialog()
        Dim printDocument1 As System.Drawing.Printing.PrintDocument

        printDocument1 = New System.Drawing.Printing.PrintDocument()

        'Run printpage for each page added to the document by the object calling routines.
        AddHandler printDocument1.PrintPage, AddressOf PrintPage

        ' Landscape is only read here, so it has to be set before this call.
        printDocument1.DefaultPageSettings.Landscape = m_landscape

        Try

            printPreviewDlg.Document = printDocument1
            printPreviewDlg.Width = 800 'width of preview window
            printPreviewDlg.Height = 600 'height of preview window
            printPreviewDlg.Text = "Print Out" 'display
            printPreviewDlg.PrintPreviewControl.Zoom = 1.0 'default zoom

            printPreviewDlg.ShowDialog()
        Catch ex As Exception
            LogError("DmsPrint_PrintPreview - Error: " & ex.Message)

        Finally
            printPreviewDlg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' This path always prints portrait, whatever the Landscape property holds.
    ''' </summary>
    Public Sub Print()
        Try
            Dim pd As PrintDocument = New PrintDocument
            AddHandler pd.PrintPage, AddressOf PrintPage
            pd.DefaultPageSettings.Landscape = False
            PrintDialog.Document = pd
            If PrintDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            pd.DocumentName = "DMS Printout"
            pd.Print()
        Catch ex As Exception
            LogError("DmsPrint_Print - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The Static counter survives between documents. With 3 pages, calls render items 0, 1 and 2;
    ''' the next document's first call finds 3 &gt;= 3 and restarts at 0.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' Handles the printing of each page.
        ' Fetches the page object - prints it out.
        Static NextPage As Integer

        If NextPage >= Pages.Count Then NextPage = 0
        NextPage = NextPage + 1

        ' The header is drawn first, so page widgets are drawn over it.
        PrintDetails(PageHeader, ev)
        PrintDetails(Pages.items(NextPage - 1), ev)

        ' HasMorePages goes False only after the last added page.
        If NextPage = Pages.Count Then
            ev.HasMorePages = False
        Else
            ev.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Any exception is logged and the remaining widgets on this page are not drawn.
    ''' </summary>
    Private Sub PrintDetails(ByVal PageDetail As PrinterPages.PrinterPage, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' Interrogates the passed in page widget to print details to specific part of page.

            Dim X As Single = 0 'Width coordinate on page
            Dim Y As Single 'Height coordinate on page
            Dim text As String 'Text to print.
            Dim colNum As Single = 0

            Dim leftMargin = ev.MarginBounds.Left
            Dim topMargin = ev.MarginBounds.Top
            Dim MaxWidth = ev.MarginBounds.Width
            Dim fmt As New StringFormat   'text position format
            Dim pos As RectangleF ' position in container
            Static indentpos = 0
            ' Only indexes 1 to 4 are used; index 0 stays empty.
            Dim box As Integer() = New Integer(4) {} '1 = Left, 2 = Top, 3 = Right, 4 = Bottom

            ' From here coordinates passed to DrawString and DrawRectangle, and MeasureString
            ' results, are in millimetres.
            ev.Graphics.PageUnit = GraphicsUnit.Millimeter 'use mm as measurements - 25.4 mm to an inch

            ' Loop through the pages widget 
            Dim PageWidget As PrinterPages.PrinterPage.Printdetails
            For Each PageWidget In PageDetail
                ' Select statement dependant on type
                Select Case PageWidget.type
                    Case 1 'PrintType.TEXT 
                        box(1) = setxcoordinate(PageWidget.left, 0, ev)
                        box(2) = setycoordinate(PageWidget.top, 0, ev)

                        'print details of pagingdetails
                        text = PageWidget.text 'Get the text
                        ' The width is computed with the text's left position as its margin, so a
                        ' percentage width comes back as the right edge.
                        colNum = setxcoordinate(PageWidget.width, box(1), ev)
                        If PageWidget.width.EndsWith("%") Then colNum -= box(1)

                        ' Drops one character at a time until the text fits. An empty string
                        ' measures 0, so a negative column width makes Substring throw and ends
                        ' the page at the catch.
                        While (ev.Graphics.MeasureString(text, PageWidget.font).Width > colNum)
                            text = text.Substring(0, text.Length - 1)
                        End While 'Cut text down to fit in column

                        ' LineAlignment follows the horizontal choice, so right-justified text
                        ' sits at the bottom of its one-line rectangle and centred text in its
                        ' middle.
                        Select Case PageWidget.justification
                            Case HorizontalAlignment.Right
                                'Align the column on the right.
                                fmt.Alignment = StringAlignment.Far
                                fmt.LineAlignment = StringAlignment.Far
                            Case HorizontalAlignment.Left
                                'Align the column on the left
                                fmt.Alignment = StringAlignment.Near
                                fmt.LineAlignment = StringAlignment.Near
                            Case HorizontalAlignment.Center
                                'Align the column in the middle.
                                fmt.Alignment = StringAlignment.Center
                                fmt.LineAlignment = StringAlignment.Center
                        End Select

                        fmt.FormatFlags = StringFormatFlags.NoWrap 'Nowrap text
                        pos.Width = colNum
                        ' GetHeight uses the Graphics units, so this height is in millimetres.
                        pos.Height = PageWidget.font.GetHeight(ev.Graphics) 'Get the height from the font
                        'Position of column
                        pos.Location = New PointF(box(1), box(2))
                        ev.Graphics.DrawString(text, PageWidget.font, Brushes.Black, pos, fmt)
                    Case 2 'PrintType.BOX
                        box(1) = setxcoordinate(PageWidget.left, 0, ev)
                        box(2) = setycoordinate(PageWidget.top, 0, ev)
                        box(3) = setxcoordinate(PageWidget.width, box(1), ev)
                        box(4) = setycoordinate(PageWidget.height, box(2), ev)
                        Dim rectBox As New Rectangle
                        rectBox.X = box(1)
                        rectBox.Y = box(2)
                        ' Example: top 20 and bottom 50 give a height of 30.
                        rectBox.Height = box(4) - box(2)
                        rectBox.Width = box(3) - box(1)

                        ev.Graphics.DrawRectangle(Pens.Black, rectBox)
                End Select
            Next

        Catch ex As Exception
            LogError("DmsPrint_PrintDetails - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A margin of 0 means the page's left margin, so an explicit zero offset cannot be passed. On
    ''' a conversion error it returns Nothing, which becomes 0 when assigned to Integer.
    ''' </summary>
    Private Function setxcoordinate(ByVal data As String, ByVal margin As Integer, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        'Given a percent string or a numeric string in, gives the equivalent
        'value of the given percent or measurement string.
        Try
            Dim pageLeft As Boolean = (margin = 0)
            If margin = 0 Then margin = ev.MarginBounds.Left
            If data.EndsWith("%") Then
                ' MarginBounds is in hundredths of an inch; 0.254 turns it into millimetres.
                If pageLeft Then margin = margin * 0.254
                Return Int(CDec((data.Substring(0, data.Length - 1) / 100) * ev.MarginBounds.Width * 0.254) + margin)
            Else
                Return Int(data * 1 + (margin / ev.Graphics.DpiX))
            End If
        Catch ex As Exception
            LogError("DmsPrint_setxcoordinate - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Has no Try, so non-numeric input throws to PrintDetails, which stops drawing that page.
    ''' </summary>
    Private Function setycoordinate(ByVal data As String, ByVal margin As Integer, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        'Given a percent string or a numeric string in, gives the equivalent
        'value of the given percent or measurement string.
        Dim pageTop As Boolean = (margin = 0)
        If margin = 0 Then margin = ev.MarginBounds.Top

        If data.EndsWith("%") Then
            ' Example: "50%" with MarginBounds.Height 1000 and a default top margin of 100 gives 152 (millimetres).
            If pageTop Then margin = margin * 0.254
            Return Int(CDec((data.Substring(0, data.Length - 1) / 100) * ev.MarginBounds.Height * 0.254) + margin)
        Else
            Return Int(data * 1 + (margin / ev.Graphics.DpiY))
        End If

    End Function

    'This is the object that contains the report details to be printed.
    Public Class PrinterPages
        Inherits System.Collections.CollectionBase

        ' Add a page. Each page contains the objects to be printed on it.
        Public Function add() As PrinterPage
            Dim Page As New PrinterPage
            ' Pages keep the order they were added; index 0 is the first page.
            List.Add(Page)
            Return Page
        End Function


        Default Public Property items(ByVal index As Integer) As PrinterPage
            Get
                ' The index is zero-based; an index outside the list throws
                ' ArgumentOutOfRangeException.
                Return CType(List(index), PrinterPage)
            End Get
            Set(ByVal value As PrinterPage)
                List(index) = value
            End Set
        End Property

        'Each page may contain one or more components. Eg text or a box. 
        Public Class PrinterPage
            Inherits System.Collections.CollectionBase
            ' PrinterPage contains the page details. A page may contain one or more components (text/shape etc)
            ' Add an object for this page.
            Public Function add() As Printdetails
                Dim Item As New Printdetails
                List.Add(Item)
                Return Item
            End Function

            Private printdetail() As Printdetails

            'Each object has a type.
            Public Class Printdetails
                'This is the type of object to be printed.
                Public Enum PrintType
                    ''' <summary>
                    ''' These values must match the literal Case values in PrintDetails.
                    ''' </summary>
                    Text = 1
                    Box = 2
                End Enum

                Private m_type As PrintType

                Private Structure TextDetails
                    Public font As Font
                    Public left As String
                    Public top As String
                    Public width As String
                    Public forecolor As Color
                    Public backcolor As Color
                    Public text As String
                    Public justification As HorizontalAlignment
                End Structure

                Private Structure BoxDetails
                    Public top As String
                    Public left As String
                    Public width As String
                    Public height As String
                End Structure

                Private m_text As TextDetails
                Private m_box As BoxDetails

                Public Property type() As PrintType
                    Get
                        Return m_type
                    End Get
                    Set(ByVal value As PrintType)
                        m_type = value
                    End Set
                End Property

                Public Property top() As String
                    Get
                        ' Any type other than Text, including the default 0, reads the box fields.
                        If type = PrintType.Text Then
                            Return m_text.top
                        Else
                            Return m_box.top
                        End If
                    End Get
                    Set(ByVal value As String)
                        ' Both copies are written so the value is right whichever type is set
                        ' before or after.
                        m_text.top = value
                        m_box.top = value
                    End Set
                End Property

                Public Property left() As String
                    Get
                        If type = PrintType.Text Then
                            Return m_text.left
                        Else
                            Return m_box.left
                        End If
                    End Get
                    Set(ByVal value As String)
                        m_text.left = value
                        m_box.left = value
                    End Set
                End Property

                Public Property width() As String
                    Get
                        If type = PrintType.Text Then
                            Return m_text.width
                        Else
                            Return m_box.width
                        End If
                    End Get
                    Set(ByVal value As String)
                        m_text.width = value
                        m_box.width = value
                    End Set
                End Property

                Public Property height() As String
                    Get
                        Return m_box.height
                    End Get
                    Set(ByVal value As String)
                        m_box.height = value
                    End Set
                End Property


                Public Property font() As Font
                    Get
                        'Sort out a default font.
                        If IsNothing(m_text.font) Then
                            ' A widget without a font still gets one for measuring and drawing;
                            ' each read returns a new Font object.
                            Return New Font("Arial", "10", FontStyle.Regular, GraphicsUnit.Point)
                        Else
                            Return m_text.font
                        End If
                    End Get
                    Set(ByVal value As Font)
                        m_text.font = value
                    End Set
                End Property

                Public Property text() As String
                    Get
                        Return m_text.text
                    End Get
                    Set(ByVal value As String)
                        m_text.text = value
                    End Set
                End Property


                Public Property justification() As HorizontalAlignment
                    Get
                        Return m_text.justification
                    End Get
                    Set(ByVal value As HorizontalAlignment)
                        m_text.justification = value
                    End Set
                End Property


            End Class

        End Class
    End Class
End Class

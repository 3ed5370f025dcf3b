' Prints or previews a DataGridView, splitting it into pages down the rows and, when the columns
' are wider than the printable area, into column bands across. Print sets up a PrintDocument and a
' dialog, then builds a PagePaginator, whose constructor reads the page size and margins; it is
' therefore created only after the document's settings are final. Each PrintPage event calls
' PrintNextPage. That call measures column widths on the first page, draws the page label, header
' text and column headers in PrintBegin, then fills rows in PrintGrid until the page is full. All
' row pages of one band print before the next band starts, and page numbers run on across bands.
Imports System.Drawing.Printing
Imports System.Globalization

''' <summary>
''' Prints or previews a DataGridView. Options are held here through the Get/Set pairs and are
''' copied into a new PagePaginator on each Print call, so a change affects only later jobs.
''' </summary>
Friend NotInheritable Class DataGridPrinter
    Implements IDisposable

    ''' <summary>
    ''' One paginator serves one job: layout is measured once, and the row cursor, band index and
    ''' page number advance with each PrintNextPage call, wrapping back to the start after the last
    ''' band.
    ''' </summary>
    Private NotInheritable Class PagePaginator
#Region "Member Variables"
        Private dgv As DataGridView
        Private doc As PrintDocument
        Private centerAlign As Boolean
        Private printHeader As Boolean
        Private headerText As String
        Private headerFont As Font
        Private headerColor As Color
        Private printPageLabel As Boolean

        ''' <summary>
        ''' Shared, so every paginator reads and writes the same row cursor and page number; the
        ''' constructor sets both to 0, which also restarts them for any other paginator still in
        ''' use.
        ''' </summary>
        Private Shared crntRowIndexPrinted As Integer
        Private Shared numPage As Integer
        ''' <summary>
        ''' Largest page number reached at the end of a full pass; it is known before the first real
        ''' page only when paginateFirst runs the counting pass, and only then is it printed.
        ''' </summary>
        Private pageCount As Integer = 0

        ''' <summary>
        ''' Page size in hundredths of an inch, with width and height swapped in landscape.
        ''' </summary>
        Private docWidth As Integer
        Private docHeight As Integer
        ''' <summary>
        ''' Left and top are the margin minus the hard margin; right and bottom are the margin plus
        ''' the hard margin.
        ''' </summary>
        Private leftMargin As Integer
        Private topMargin As Integer
        Private rightMargin As Integer
        Private bottomMargin As Integer

        Private isLastColDrawn As Boolean

        ''' <summary>
        ''' Vertical drawing position on the current page; PrintBegin resets it to topMargin, and
        ''' every label, header and row moves it down.
        ''' </summary>
        Private gridHeight As Single
        ''' <summary>
        ''' Each column overwrites this, so the header row takes the height measured for the last
        ''' column's header text.
        ''' </summary>
        Private colHdrHeight As Single

        ''' <summary>
        ''' Row heights indexed by row; PrintGrid overwrites the current row's entry with
        ''' MeasureRowHeight before drawing the row.
        ''' </summary>
        Private arrRowsHeights As List(Of Single)
        ''' <summary>
        ''' One width per grid column, hidden columns included, so indexes match dgv.Columns.
        ''' </summary>
        Private arrColsWidths As List(Of Single)
        Private gridWidth As Single
        ''' <summary>
        ''' Each entry is {start, end}: the columns from start to end - 1 are printed together on
        ''' one page across.
        ''' </summary>
        Private arrPagesColumnsDraw As List(Of Integer())
        ''' <summary>
        ''' Total visible width of each band, used for centering and as the background width of the
        ''' header row and of each row.
        ''' </summary>
        Private arrPagesColumnsWidth As List(Of Single)
        ''' <summary>
        ''' Band being printed; it moves on only after every row of the band has been printed.
        ''' </summary>
        Private intColumnToDraw As Integer
        ''' <summary>
        ''' True until Calculations has measured the grid for this job.
        ''' </summary>
        Private isFirstPrintOfCurrentDocument As Boolean

        Private paginateFirst As Boolean
        Private pageLabel As String
#End Region

#Region "Constructors"
        Friend Sub New(ByVal g As DataGridView, ByVal d As PrintDocument, ByVal _centerAlign As Boolean, ByVal _printHeader As Boolean, ByVal _headerText As String, ByVal _headerFont As Font, ByVal _headerColor As Color, ByVal _printPageLabel As Boolean, ByVal _paginateFirst As Boolean, Optional ByVal pn As String = "Page")
            dgv = g
            doc = d
            centerAlign = _centerAlign
            printHeader = _printHeader
            headerText = _headerText
            headerFont = _headerFont
            headerColor = _headerColor
            printPageLabel = _printPageLabel
            paginateFirst = _paginateFirst
            pageLabel = pn

            numPage = 0

            isFirstPrintOfCurrentDocument = True
            arrRowsHeights = New List(Of Single)
            arrColsWidths = New List(Of Single)

            arrPagesColumnsDraw = New List(Of Integer())
            arrPagesColumnsWidth = New List(Of Single)

            ' Example: an 850 by 1100 sheet in landscape gives docWidth 1100 and docHeight 850.
            If Not doc.DefaultPageSettings.Landscape Then
                docWidth = doc.DefaultPageSettings.PaperSize.Width
                docHeight = doc.DefaultPageSettings.PaperSize.Height
            Else
                docHeight = doc.DefaultPageSettings.PaperSize.Width
                docWidth = doc.DefaultPageSettings.PaperSize.Height
            End If

            ' Example: a left margin of 100 with HardMarginX 25 gives leftMargin 75, and a right
            ' margin of 100 gives rightMargin 125, so docWidth - leftMargin - rightMargin is still
            ' 850 - 200 = 650.
            leftMargin = CInt(doc.DefaultPageSettings.Margins.Left - doc.DefaultPageSettings.HardMarginX)
            topMargin = CInt(doc.DefaultPageSettings.Margins.Top - doc.DefaultPageSettings.HardMarginY)

            rightMargin = CInt(doc.DefaultPageSettings.Margins.Right + doc.DefaultPageSettings.HardMarginX)
            bottomMargin = CInt(doc.DefaultPageSettings.Margins.Bottom + doc.DefaultPageSettings.HardMarginY)

            ' CalculateLinesPerPage must come last, because its counting pass needs every field
            ' set above.
            crntRowIndexPrinted = 0
            CalculateLinesPerPage()
        End Sub
#End Region

#Region "Methods"

        ''' <summary>
        ''' When paginateFirst is on, this prints the whole job onto a temporary control's Graphics
        ''' to learn pageCount, then rewinds so the real job starts at row 0 of band 0; otherwise it
        ''' does nothing and measuring waits for the first real page.
        ''' </summary>
        Private Sub CalculateLinesPerPage()
            If paginateFirst Then
                isFirstPrintOfCurrentDocument = True
                pageCount = 0
                Using ctrlTemp As New Control
                    Using g As Graphics = ctrlTemp.CreateGraphics
                        ' The loop stops on the pass's last page, by which point PrintGrid has
                        ' already set pageCount and reset numPage and the band index to 0.
                        While PrintNextPage(g)
                            'counting the pages
                        End While
                    End Using
                End Using
                crntRowIndexPrinted = 0
                ' Left False so the real pages reuse the widths and bands from the counting pass
                ' instead of measuring again and appending a second set of bands to the lists.
                isFirstPrintOfCurrentDocument = False
            End If
        End Sub

        ''' <summary>
        ''' Runs once per job. Each column's width starts at its header text width plus 5 and grows
        ''' to any wider cell text plus 5; visible columns are then grouped into bands that fit the
        ''' printable width.
        ''' </summary>
        Private Sub Calculations(ByVal g As Graphics)
            If isFirstPrintOfCurrentDocument Then
                Dim rowIndex As Integer
                Dim sizF As SizeF = New SizeF(0, 0)

                Dim fnt As Font
                Dim colWidth As Single

                gridWidth = 0
                For colIndex As Integer = 0 To dgv.Columns.Count - 1
                    fnt = dgv.ColumnHeadersDefaultCellStyle.Font
                    If fnt Is Nothing Then fnt = dgv.DefaultCellStyle.Font
                    sizF = g.MeasureString(dgv.Columns(colIndex).HeaderText, fnt)

                    ' Example: header text 40 wide gives 45; a cell 44 wide is not wider than 45
                    ' and leaves the width unchanged, while a cell 50 wide makes it 55.
                    colWidth = CSng(sizF.Width) + 5
                    colHdrHeight = sizF.Height

                    For rowIndex = 0 To dgv.Rows.Count - 1
                        fnt = dgv.Rows(rowIndex).DefaultCellStyle.Font
                        If fnt Is Nothing Then fnt = dgv.DefaultCellStyle.Font

                        ' An image cell's height comes from the image's pixel size rather than
                        ' from measured text.
                        If TypeOf dgv.Rows(rowIndex).Cells(colIndex) Is DataGridViewImageCell Then
                            If Not dgv.Rows(rowIndex).Cells(colIndex).Value Is Nothing Then
                                Dim image As Image = DirectCast(dgv.Rows(rowIndex).Cells(colIndex).Value, Image)
                                sizF = image.Size
                            End If
                        Else
                            sizF = g.MeasureString(dgv.Rows(rowIndex).Cells(colIndex).EditedFormattedValue.ToString, fnt)
                        End If

                        arrRowsHeights.Add(sizF.Height)
                        ' Width is always taken from the cell's text, image cells included.
                        sizF = g.MeasureString(dgv.Rows(rowIndex).Cells(colIndex).EditedFormattedValue.ToString, fnt)

                        If sizF.Width > colWidth Then
                            colWidth = sizF.Width + 5
                        End If
                    Next

                    ' Hidden columns still get a width entry below but add nothing to gridWidth.
                    If dgv.Columns(colIndex).Visible Then
                        gridWidth += colWidth
                    End If

                    arrColsWidths.Add(colWidth)
                Next

                ' First visible column; stays 0 when no column is visible.
                Dim startColIndex As Integer = 0

                For idx As Integer = 0 To dgv.Columns.Count - 1
                    If dgv.Columns(idx).Visible Then
                        startColIndex = idx
                        Exit For
                    End If
                Next

                ' One past the last visible column; stays Columns.Count when no column is visible.
                Dim endColIndex As Integer = dgv.Columns.Count
                For idx As Integer = dgv.Columns.Count - 1 To 0 Step -1
                    If dgv.Columns(idx).Visible Then
                        endColIndex = idx + 1
                        Exit For
                    End If
                Next

                Dim widthSum As Single = gridWidth
                ' Printable width, e.g. 850 - 75 - 125 = 650.
                Dim maxWidth As Single = docWidth - leftMargin - rightMargin

                ' Greedy split: visible widths are added until the next one would pass maxWidth;
                ' the band then closes before that column, and a new band starts with it. Example
                ' with widths 300, 250 and 200 and maxWidth 650: 550 fits but 750 does not, so
                ' band {0, 2} of width 550 closes, and the last band becomes {2, 3} of width 200.
                If gridWidth > maxWidth Then
                    widthSum = 0

                    For i As Integer = 0 To dgv.Columns.Count - 1
                        If dgv.Columns(i).Visible Then
                            widthSum += arrColsWidths(i)
                            If widthSum > maxWidth Then
                                widthSum -= arrColsWidths(i)
                                arrPagesColumnsDraw.Add(New Integer() {startColIndex, endColIndex})
                                arrPagesColumnsWidth.Add(widthSum)
                                startColIndex = i
                                widthSum = arrColsWidths(i)
                            End If
                        End If

                        ' Holds one past the column just passed, so a band closed at column i ends
                        ' at i.
                        endColIndex = i + 1
                    Next
                End If

                ' Adds the last band, or the only one when the grid fits, which then spans the
                ' first to the last visible column with width gridWidth.
                arrPagesColumnsDraw.Add(New Integer() {startColIndex, endColIndex})
                arrPagesColumnsWidth.Add(widthSum)
                intColumnToDraw = 0
                isFirstPrintOfCurrentDocument = False
            End If
        End Sub

        ''' <summary>
        ''' Starts each page: resets gridHeight, counts the page, draws the optional page label and
        ''' header text, then draws the current band's column header row, leaving gridHeight just
        ''' under it for PrintGrid.
        ''' </summary>
        Private Sub PrintBegin(ByVal g As Graphics)
            gridHeight = topMargin
            ' numPage keeps counting across bands; only PrintGrid resets it, after the last band.
            numPage += 1

            'Prints the page number
            If printPageLabel Then
                ' Produces e.g. "Page 3 of 7" with paginateFirst and "Page 3" without; during the
                ' counting pass pageCount is still 0.
                Dim strPageNum As String = pageLabel & " " & numPage.ToString(CultureInfo.InvariantCulture) & IIf(paginateFirst, " of " & pageCount, String.Empty).ToString
                Dim fnt As Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
                ' Right-aligned across the printable width, starting at the top margin.
                Dim rfc As RectangleF = New RectangleF(leftMargin, gridHeight, docWidth - rightMargin - leftMargin, g.MeasureString(strPageNum, fnt).Height)
                Dim strFormat As StringFormat = New StringFormat
                strFormat.Trimming = StringTrimming.None
                strFormat.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit Or StringFormatFlags.NoClip
                strFormat.Alignment = StringAlignment.Far
                Using blackBrush As New SolidBrush(Color.Black)
                    g.DrawString(strPageNum, fnt, blackBrush, rfc, strFormat)
                End Using

                gridHeight += g.MeasureString(strPageNum, fnt).Height
                fnt.Dispose()
                strFormat.Dispose()
            End If

            If printHeader Then
                'Prints the header text
                Dim strFormat As StringFormat = New StringFormat
                strFormat.Trimming = StringTrimming.None
                strFormat.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit Or StringFormatFlags.NoClip

                If centerAlign Then
                    strFormat.Alignment = StringAlignment.Center
                Else
                    strFormat.Alignment = StringAlignment.Near
                End If

                Dim rfc As RectangleF = New RectangleF(leftMargin, gridHeight, docWidth - rightMargin - leftMargin, g.MeasureString(headerText, headerFont).Height)
                Using headerBrush As New SolidBrush(headerColor)
                    g.DrawString(headerText, headerFont, headerBrush, rfc, strFormat)
                End Using

                gridHeight += g.MeasureString(headerText, headerFont).Height
                strFormat.Dispose()
            End If

            Dim left As Single = leftMargin
            ' Centers the band: with 650 printable and a 550 band, the header starts 50 past
            ' leftMargin.
            If centerAlign Then left += (docWidth - rightMargin - leftMargin - arrPagesColumnsWidth(intColumnToDraw)) / 2

            'Prints the column header
            Dim br, backBrush As Brush
            Dim cColor As Color = dgv.ColumnHeadersDefaultCellStyle.ForeColor
            If cColor.IsEmpty Then cColor = dgv.DefaultCellStyle.ForeColor
            br = New SolidBrush(cColor)
            cColor = dgv.ColumnHeadersDefaultCellStyle.BackColor
            If cColor.IsEmpty Then cColor = dgv.DefaultCellStyle.BackColor
            backBrush = New SolidBrush(cColor)
            Dim gp As Pen = New Pen(dgv.GridColor, 1)
            Dim fnt2 As Font = dgv.ColumnHeadersDefaultCellStyle.Font
            If fnt2 Is Nothing Then fnt2 = dgv.DefaultCellStyle.Font
            ' The background spans the whole band before the headers are drawn over it.
            Dim rect As RectangleF = New RectangleF(left, gridHeight, arrPagesColumnsWidth(intColumnToDraw), colHdrHeight)
            g.FillRectangle(backBrush, rect)
            Dim strF As StringFormat = New StringFormat
            strF.Trimming = StringTrimming.Word
            strF.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit Or StringFormatFlags.NoClip

            ' Columns start to end - 1 of the current band; hidden ones are skipped and take no
            ' space.
            For jc As Integer = CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(0)) To CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(1)) - 1
                If dgv.Columns(jc).Visible Then
                    Dim width As Single = arrColsWidths(jc)

                    ' Matched by name, so any Right or Center alignment, such as MiddleRight or
                    ' TopCenter, maps to that horizontal alignment; every other value, NotSet
                    ' included, aligns near.
                    If dgv.ColumnHeadersDefaultCellStyle.Alignment.ToString.Contains("Right") Then
                        strF.Alignment = StringAlignment.Far
                    ElseIf dgv.ColumnHeadersDefaultCellStyle.Alignment.ToString.Contains("Center") Then
                        strF.Alignment = StringAlignment.Center
                    Else
                        strF.Alignment = StringAlignment.Near
                    End If

                    rect = New RectangleF(left, gridHeight, width, colHdrHeight)

                    g.DrawString(dgv.Columns(jc).HeaderText, fnt2, br, rect, strF)

                    ' The border is drawn only when the grid shows header borders.
                    If dgv.ColumnHeadersBorderStyle <> DataGridViewHeaderBorderStyle.None Then
                        g.DrawRectangle(gp, left, gridHeight, width, colHdrHeight)
                    End If

                    left += width
                End If
            Next

            strF.Dispose()
            backBrush.Dispose()
            br.Dispose()
            gp.Dispose()
            gridHeight += colHdrHeight
        End Sub

        ''' <summary>
        ''' Draws rows of the current band from the shared cursor until one ends below the bottom
        ''' limit, then returns True to ask for another page. When the rows run out, it rewinds to
        ''' row 0, moves to the next band and returns True. After the last band it rewinds
        ''' everything, records pageCount and returns False.
        ''' </summary>
        Private Function PrintGrid(ByVal g As Graphics) As Boolean
            Dim morePages As Boolean

            Dim gridPen As Pen = New Pen(dgv.GridColor, 1)

            Dim stringFormat As StringFormat = New StringFormat
            stringFormat.Trimming = StringTrimming.None
            stringFormat.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit

            While crntRowIndexPrinted < dgv.Rows.Count
                ' Hidden rows are skipped without using space, but they still advance the cursor.
                If dgv.Rows(crntRowIndexPrinted).Visible Then
                    Dim fnt As Font = dgv.Rows(crntRowIndexPrinted).DefaultCellStyle.Font
                    If fnt Is Nothing Then
                        fnt = dgv.DefaultCellStyle.Font
                    End If

                    Dim fcolor As Color = dgv.Rows(crntRowIndexPrinted).DefaultCellStyle.ForeColor
                    If fcolor.IsEmpty Then
                        fcolor = dgv.DefaultCellStyle.ForeColor
                    End If
                    Dim cellsBrush As Brush = New SolidBrush(fcolor)

                    Dim bcolor As Color = dgv.Rows(crntRowIndexPrinted).DefaultCellStyle.BackColor
                    Dim backColorBrush, altBackColorBrush As Brush
                    ' With no row back color, rows use the grid's default and alternating back
                    ' colors; a row's own back color is used for both brushes.
                    If bcolor.IsEmpty Then
                        backColorBrush = New SolidBrush(dgv.DefaultCellStyle.BackColor)
                        altBackColorBrush = New SolidBrush(dgv.AlternatingRowsDefaultCellStyle.BackColor)
                    Else
                        backColorBrush = New SolidBrush(bcolor)
                        altBackColorBrush = New SolidBrush(bcolor)
                    End If

                    ' Re-measured here with wrapping to the column widths, using this page's
                    ' Graphics.
                    arrRowsHeights(crntRowIndexPrinted) = MeasureRowHeight(crntRowIndexPrinted, fnt, stringFormat, g)

                    Dim starting As Single = leftMargin
                    ' Same offset as the header row, so the cells line up under their headers.
                    If centerAlign Then starting += (docWidth - rightMargin - leftMargin - arrPagesColumnsWidth(intColumnToDraw)) / 2
                    Dim current As Single = starting

                    Dim rect As RectangleF = New RectangleF(current, gridHeight, arrPagesColumnsWidth(intColumnToDraw), arrRowsHeights(crntRowIndexPrinted))

                    ' Alternation follows the row index, hidden rows included: rows 0 and 2 both
                    ' take backColorBrush even when row 1 is hidden.
                    If crntRowIndexPrinted Mod 2 = 0 Then
                        g.FillRectangle(backColorBrush, rect)
                    Else
                        g.FillRectangle(altBackColorBrush, rect)
                    End If

                    For colCount As Integer = CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(0)) To CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(1)) - 1
                        If dgv.Columns(colCount).Visible Then
                            If dgv.Columns(colCount).DefaultCellStyle.Alignment.ToString.Contains("Right") Then
                                stringFormat.Alignment = StringAlignment.Far
                            ElseIf dgv.Columns(colCount).DefaultCellStyle.Alignment.ToString.Contains("Center") Then
                                stringFormat.Alignment = StringAlignment.Center
                            Else
                                stringFormat.Alignment = StringAlignment.Near
                            End If

                            Dim width As Single = arrColsWidths(colCount)
                            rect = New RectangleF(current, gridHeight, width, arrRowsHeights(crntRowIndexPrinted))
                            If TypeOf dgv.Rows(crntRowIndexPrinted).Cells(colCount) Is DataGridViewImageCell Then
                                If Not dgv.Rows(crntRowIndexPrinted).Cells(colCount).Value Is Nothing Then
                                    Dim image As Image = DirectCast(dgv.Rows(crntRowIndexPrinted).Cells(colCount).Value, Image)
                                    g.DrawImage(image, rect)
                                End If
                            Else
                                g.DrawString(dgv.Rows(crntRowIndexPrinted).Cells(colCount).EditedFormattedValue.ToString, fnt, cellsBrush, rect, stringFormat)
                            End If

                            If dgv.CellBorderStyle <> DataGridViewCellBorderStyle.None Then
                                g.DrawRectangle(gridPen, current, gridHeight, width, arrRowsHeights(crntRowIndexPrinted))
                            End If

                            current += width
                        End If
                    Next

                    cellsBrush.Dispose()
                    backColorBrush.Dispose()
                    altBackColorBrush.Dispose()

                    gridHeight += arrRowsHeights(crntRowIndexPrinted)

                    ' Checked after the row is drawn, so the row that crosses the limit is still
                    ' printed here and the next page starts at the following row. Example:
                    ' docHeight 1100 and bottom 125 give a limit of 975.
                    If CInt(gridHeight) > docHeight - bottomMargin Then
                        ' The cursor moves past the drawn row here because the Return skips the
                        ' loop's own increment.
                        crntRowIndexPrinted += 1
                        morePages = True
                        gridPen.Dispose()
                        stringFormat.Dispose()
                        Return morePages
                    End If
                End If

                crntRowIndexPrinted += 1
            End While

            gridPen.Dispose()
            stringFormat.Dispose()
            ' The band is done, so rows restart from 0 for the next band.
            crntRowIndexPrinted = 0
            intColumnToDraw += 1

            If intColumnToDraw = arrPagesColumnsDraw.Count Then
                intColumnToDraw = 0
                ' Keeps the highest numPage, which after the final band is the job's page total.
                If pageCount < numPage Then pageCount = numPage
                ' Resets page numbering so the next pass starts at 1.
                numPage = 0
                isFirstPrintOfCurrentDocument = False
                morePages = False
            Else
                morePages = True
            End If

            Return morePages
        End Function

        ''' <summary>
        ''' Called once per page. Any exception is passed on to the caller.
        ''' </summary>
        Friend Function PrintNextPage(ByVal g As Graphics) As Boolean
            Calculations(g)
            PrintBegin(g)
            Return PrintGrid(g)
        End Function

        ''' <summary>
        ''' Returns the height of the tallest cell among the current band's visible columns, each
        ''' measured wrapped to its column width; a row whose cells in the band are all empty
        ''' measures 0.
        ''' </summary>
        Friend Function MeasureRowHeight(ByVal row As Integer, ByVal fnt As Font, ByVal stringFormat As StringFormat, ByVal g As Graphics) As Single
            Dim Height As Single = 0
            Dim colWidth As Single = 0
            Dim sngHeight As Single = 0
            ' Maximum layout height passed for each cell's text.
            Dim maxWidth As Integer = 1000

            For cols As Integer = CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(0)) To CInt(arrPagesColumnsDraw(intColumnToDraw).GetValue(1)) - 1
                If dgv.Columns(cols).Visible Then
                    If dgv.Columns(cols).DefaultCellStyle.Alignment.ToString.Contains("Right") Then
                        stringFormat.Alignment = StringAlignment.Far
                    ElseIf dgv.Columns(cols).DefaultCellStyle.Alignment.ToString.Contains("Center") Then
                        stringFormat.Alignment = StringAlignment.Center
                    Else
                        stringFormat.Alignment = StringAlignment.Near
                    End If

                    colWidth = arrColsWidths(cols)
                    sngHeight = MeasureStringHeight(dgv.Rows(row).Cells(cols).EditedFormattedValue.ToString, fnt, colWidth, maxWidth, stringFormat, g)

                    If sngHeight > Height Then
                        Height = sngHeight
                    End If
                End If
            Next

            Return Height
        End Function

        ''' <summary>
        ''' Null or empty text measures 0 without calling MeasureString; otherwise the text wraps
        ''' inside a layout area of width by maxWidth.
        ''' </summary>
        Friend Shared Function MeasureStringHeight(ByVal str As String, ByVal fnt As Font, ByVal width As Single, ByVal maxWidth As Single, ByVal stringFormat As StringFormat, ByVal g As Graphics) As Single
            Dim mSize As SizeF = New SizeF(width, maxWidth)
            If String.IsNullOrEmpty(str) Then
                mSize.Height = 0
            Else
                mSize = g.MeasureString(str, fnt, mSize, stringFormat)
            End If
            Return mSize.Height
        End Function

#End Region

    End Class

#Region "Member Variables"
    ''' <summary>
    ''' Rebuilt on each Print call from the current option values.
    ''' </summary>
    Private mPrintingClass As PagePaginator
    ''' <summary>
    ''' Declared WithEvents so mDoc_PrintPage handles its pages; Print and ShowPageSetup each assign
    ''' a new document.
    ''' </summary>
    Private WithEvents mDoc As PrintDocument
    Private mDataGrid As DataGridView
    ''' <summary>
    ''' When set, Print applies these printer and page settings to each new document; when Nothing,
    ''' the preview uses margins of 40 and printing takes the chosen printer's defaults.
    ''' </summary>
    Private mPageSettings As PageSettings
    Private mPreviewDlg As PrintPreviewDialog
    Private mPrintDlg As PrintDialog

    ' Print content variables
    Private mHeaderText As String = "Gridxyz"                       ' Text printed at top of page
    Private mHeaderFont As Font                                     ' Font used to print header text
    Private mHeaderColor As Color = Color.Black                     ' Color used to print header text
    Private mPrintHeader As Boolean = True                          ' Should the page header be printed?
    Private mCenterAlign As Boolean = False                         ' Should the header and the grid be centered on the page?
    Private mPrintPageLabel As Boolean = True                       ' Should the page number be printed?
    Private mPaginateFirst As Boolean = True                        ' When true, the pages are counted first so the total can be printed
    Private mPageLabel As String = "Page"                           ' Text printed before the page number

    ' Used to implement IDisposable
    Private disposed As Boolean
#End Region

#Region "Constructors"
    ''' <summary>
    ''' A Nothing grid is rejected at once; the header font starts as the grid's own font.
    ''' </summary>
    Friend Sub New(ByVal dgrid As DataGridView)
        If dgrid Is Nothing Then Throw New System.Data.NoNullAllowedException
        mDataGrid = dgrid
        mHeaderFont = dgrid.Font
    End Sub
#End Region

#Region "Properties"
    Public Function GetHeaderText() As String
        Return mHeaderText
    End Function

    Public Sub SetHeaderText(ByVal value As String)
        mHeaderText = value
    End Sub

    Public Function GetPrintFont() As Font
        Return mHeaderFont
    End Function

    Public Sub SetPrintFont(ByVal value As Font)
        mHeaderFont = value
    End Sub

    Public Function GetPrintColor() As Color
        Return mHeaderColor
    End Function

    Public Sub SetPrintColor(ByVal value As Color)
        mHeaderColor = value
    End Sub

    Public Function GetPrintHeader() As Boolean
        Return mPrintHeader
    End Function

    Public Sub SetPrintHeader(ByVal value As Boolean)
        mPrintHeader = value
    End Sub

    Public Function GetCenterAlign() As Boolean
        Return mCenterAlign
    End Function

    Public Sub SetCenterAlign(ByVal value As Boolean)
        mCenterAlign = value
    End Sub

    Public Function GetPrintPageLabel() As Boolean
        Return mPrintPageLabel
    End Function

    Public Sub SetPrintPageLabel(ByVal value As Boolean)
        mPrintPageLabel = value
    End Sub

    Public Function GetPaginateFirst() As Boolean
        Return mPaginateFirst
    End Function

    Public Sub SetPaginateFirst(ByVal value As Boolean)
        mPaginateFirst = value
    End Sub

    Public Function GetPageLabel() As String
        Return mPageLabel
    End Function

    Public Sub SetPageLabel(ByVal value As String)
        mPageLabel = value
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Called once per page; the returned flag keeps PrintDocument raising PrintPage until the
    ''' paginator reports the job is done, so Print builds mPrintingClass before any preview or
    ''' print starts.
    ''' </summary>
    Private Sub mDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles mDoc.PrintPage
        e.HasMorePages = mPrintingClass.PrintNextPage(e.Graphics)
    End Sub

    ''' <summary>
    ''' Each branch builds the paginator only after the document's page settings are final, because
    ''' its constructor reads paper size and margins only once. Cancelling any dialog returns at
    ''' once, leaving mDoc and mPrintingClass as this call set them.
    ''' </summary>
    Friend Sub Print(ByVal owner As IWin32Window, ByVal printAction As PrintAction)
        ' Create print document
        mDoc = New PrintDocument

        ' If page settings have been specified, use them for the print document
        If Not IsNothing(mPageSettings) Then
            mDoc.PrinterSettings = mPageSettings.PrinterSettings
            mDoc.DefaultPageSettings = mPageSettings
            mDoc.DefaultPageSettings.Margins = mPageSettings.Margins
        End If

        ' For a preview use the PrintPreviewDialog
        ' Otherwise show the Windows print dialog
        If printAction = PrintAction.PrintToPreview Then
            mPreviewDlg = New PrintPreviewDialog
            With mPreviewDlg
                .Document = mDoc
                .Width = 800
                .Height = 600
                .ShowIcon = False

                If IsNothing(mPageSettings) Then
                    ' Margins are in hundredths of an inch, so 40 gives 0.4 inch on each side.
                    mDoc.DefaultPageSettings.Margins = New Drawing.Printing.Margins(40, 40, 40, 40)
                End If

                ' Create new class to handle page printing
                mPrintingClass = New PagePaginator(mDataGrid, mDoc, GetCenterAlign(), GetPrintHeader(), GetHeaderText(), GetPrintFont(), GetPrintColor(), GetPrintPageLabel(), GetPaginateFirst(), GetPageLabel())

                ' The preview raises PrintPage while the dialog is open, so the paginator above
                ' must exist before ShowDialog.
                If .ShowDialog(owner) = System.Windows.Forms.DialogResult.OK Then
                    ' Dispose of preview and free memory
                    .Dispose()
                    mPreviewDlg = Nothing
                Else
                    Return
                End If
            End With

        ElseIf printAction = PrintAction.PrintToPrinter Then
            mPrintDlg = New PrintDialog
            With mPrintDlg
                ' The dialog opens on the document's current printer, which comes from
                ' mPageSettings when those are set.
                .PrinterSettings = mDoc.PrinterSettings
                .PrintToFile = False
                .AllowPrintToFile = False
                .UseEXDialog = True

                If .ShowDialog(owner) = System.Windows.Forms.DialogResult.OK Then
                    ' If the page settings were NOT specified, use printer page settings as defaults.
                    If IsNothing(mPageSettings) Then
                        ' Without stored page settings, the chosen printer's default page replaces
                        ' the document's before the paginator measures it.
                        mDoc.PrinterSettings = .PrinterSettings
                        mDoc.DefaultPageSettings = .PrinterSettings.DefaultPageSettings
                    End If

                    ' Create new class to handle page printing
                    mPrintingClass = New PagePaginator(mDataGrid, mDoc, GetCenterAlign(), GetPrintHeader(), GetHeaderText(), GetPrintFont(), GetPrintColor(), GetPrintPageLabel(), GetPaginateFirst(), GetPageLabel())

                    ' Assigned after the paginator is built, so the paginator's page size and
                    ' margins come from the settings above.
                    mDoc.PrinterSettings = .PrinterSettings
                    mDoc.Print()

                    ' Dispose of dialog and free memory
                    mPrintDlg = Nothing
                Else
                    Return
                End If
            End With
        Else
            mPrintDlg = New PrintDialog
            With mPrintDlg
                ' The print-to-file branch, taken for any action other than preview or printer.
                .PrintToFile = True
                .AllowPrintToFile = True

                ' If the page settings were NOT specified, use printer page settings as defaults.
                If IsNothing(mPageSettings) Then
                    ' Defaults are taken from the dialog's initial printer settings before the
                    ' dialog is shown.
                    mDoc.PrinterSettings = .PrinterSettings
                    mDoc.DefaultPageSettings = .PrinterSettings.DefaultPageSettings
                End If

                .UseEXDialog = True

                If .ShowDialog(owner) = System.Windows.Forms.DialogResult.OK Then
                    ' Create new class to handle page printing
                    mPrintingClass = New PagePaginator(mDataGrid, mDoc, GetCenterAlign(), GetPrintHeader(), GetHeaderText(), GetPrintFont(), GetPrintColor(), GetPrintPageLabel(), GetPaginateFirst(), GetPageLabel())

                    mDoc.Print()

                    ' Dispose of dialog and free memory
                    mPrintDlg = Nothing
                Else
                    Return
                End If
            End With
        End If
        ' Cleared only after a finished job, so the next Print starts fresh.
        mDoc = Nothing
        mPrintingClass = Nothing
    End Sub

    ''' <summary>
    ''' Settings are stored only on OK and take effect on the next Print.
    ''' </summary>
    Friend Sub ShowPageSetup()
        ' A new document gives the dialog page settings to edit, and it replaces any document left
        ' in mDoc.
        Dim pgSetupDlg As PageSetupDialog = New PageSetupDialog
        Try
            mDoc = New PrintDocument()
            pgSetupDlg.Document = mDoc

            If pgSetupDlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                SetPageSettings(pgSetupDlg.PageSettings)
            End If
        Finally
            ' Dispose of the PageSetupDialog and frees memory.
            CType(pgSetupDlg, IDisposable).Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Nothing returns Print to its defaults: preview margins of 40 and the printer dialog's page
    ''' settings.
    ''' </summary>
    Friend Sub SetPageSettings(ByVal value As PageSettings)
        mPageSettings = value
    End Sub
#End Region

#Region "IDisposable Implementation"
    ' IDisposable
    Protected Sub ReleaseResources(ByVal disposing As Boolean)
        ' Cleanup runs only once; later calls only set the flag again.
        If Not Me.disposed Then
            ' Dispose managed objects owned by the class here.
            If Not (mPreviewDlg Is Nothing) Then
                mPreviewDlg.Dispose()
            End If
            If Not (mPrintDlg Is Nothing) Then
                mPrintDlg.Dispose()
            End If
            If Not (mDoc Is Nothing) Then
                mDoc.Dispose()
            End If
        End If

        Me.disposed = True
    End Sub

    ' Put cleanup code in ReleaseResources(ByVal disposing As Boolean).
    Friend Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Disposes any dialogs and document still held, such as those left after a cancelled
        ' dialog.
        ReleaseResources(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class

' Builds landscape letter-size asset reports as PDF files with iTextSharp, writes each one to a
' temporary file, and passes the finished path to OpenDocument. Callers set the write-only
' properties first. PrintAsset draws one row of the AssetData view and lists the Data view below
' it as related files. DetailReport draws a cover page and then every row of Data, nine to a page.
' Both methods draw straight onto the writer's content byte at fixed point coordinates, with
' labels right-aligned to a column edge and values left-aligned 4 points past it, and they share
' ParseNotes for two-line notes and PrintPageNo for page numbers.
Option Strict On

Imports System
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class PDFReport
    ''' <summary>
    ''' Both fonts are the standard Helvetica faces in Windows-1252 and are not embedded, so the PDF
    ''' viewer supplies the glyphs. The bold face f_cb is the one every label, value and heading in
    ''' the shown methods uses.
    ''' </summary>
    Private f_cb As BaseFont = BaseFont.CreateFont(BaseFont.Helvetica_Bold, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
    Private f_cn As BaseFont = BaseFont.CreateFont(BaseFont.Helvetica, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
    ''' <summary>
    ''' The view the loops read: in PrintAsset it is the related-file list (Description, Added,
    ''' FilePath), and in DetailReport it is the full asset list.
    ''' </summary>
    Private cvdv As DataView
    ''' <summary>
    ''' Last row index for DetailReport's listing loop, set to cvdv.Count - 1 just before the file
    ''' is written. It is -1 for an empty view, so the loop does not run.
    ''' </summary>
    Private cviMaxRows As Integer
    Private cvsTitle As String
    Private cvsStart As String
    Private cvsEnd As String
    ''' <summary>
    ''' Asset rows for PrintAsset. Only the row at cviRow is read, and an index the view lacks
    ''' raises inside the outer Try, which shows a message box.
    ''' </summary>
    Private adv As DataView
    Private cviRow As Integer
    Private cvbDetail As Boolean
    Private cvsImageFile As String

    ''' <summary>
    ''' Each setter only stores its value. PrintAsset needs AssetData, Row and Data set before it is
    ''' called, and DetailReport needs Data and ReportName.
    ''' </summary>
    Public WriteOnly Property AssetData() As DataView
        Set(ByVal Value As DataView)
            adv = Value
        End Set
    End Property

    Public WriteOnly Property SnapShot() As String
        Set(ByVal Value As String)
            cvsImageFile = Value
        End Set
    End Property

    Public WriteOnly Property Row() As Integer
        Set(ByVal Value As Integer)
            cviRow = Value
        End Set
    End Property

    Public WriteOnly Property Detail() As Boolean
        Set(ByVal Value As Boolean)
            cvbDetail = Value
        End Set
    End Property

    Public WriteOnly Property Data() As DataView
        Set(ByVal Value As DataView)
            cvdv = Value
        End Set
    End Property

    Public WriteOnly Property ReportName() As String
        Set(ByVal Value As String)
            cvsTitle = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds a name in the temp folder from the current time to the second and the try's number. It
    ''' stops at the first name not on disk or after ten tries, returning the last name built either way.
    ''' </summary>
    Private Function GetTmpFileName() As String
        Dim strFileName As String = ""
        Dim iCnt As Integer
        Dim sT As String = ""
        iCnt = 1
        Do
            sT = IO.Path.GetTempPath & "\"
            ' The hh pattern is the 12-hour hour, and the try number is appended straight after
            ' the seconds, so the third try within one second ends in "...ss3.pdf".
            strFileName = sT & "ezT" & Format(Now, "MMddyyyyhhmmss") & iCnt & ".pdf"
            If Not System.IO.File.Exists(strFileName) Then
                Exit Do
            Else
                iCnt = iCnt + 1
            End If
        Loop Until iCnt > 10
        Return strFileName
    End Function

    ''' <summary>
    ''' Draws one asset's fields in a boxed header with its photo centred below, then a boxed table
    ''' of the rows in cvdv, and opens the file. Any exception that is not swallowed by an inner
    ''' Catch ends in a message box showing its text and stack trace.
    ''' </summary>
    Public Sub PrintAsset()
        Dim Notes() As String
        Dim i As Integer
        Dim strFileName As String
        strFileName = GetTmpFileName()
        Dim iLM As Integer = 10
        Dim nL As String
        Dim yM As Integer = 540
        Try
            i = cviRow
            Using fs As New FileStream(strFileName, FileMode.Create)
                ' Rotated letter is 792 by 612 points, so the 772-point box width below is the
                ' page width less a 10-point margin on each side.
                Dim Doc As New Document(PageSize.LETTER.Rotate)
                Dim wri As PdfWriter = PdfWriter.GetInstance(Doc, fs)
                Doc.Open()

                Dim cb As PdfContentByte = wri.DirectContent

                cb.SetFontAndSize(f_cb, 7)
                ' The header box spans y 540 to 600. Every labelled row below is drawn inside it,
                ' at baselines from 592 down to 542.
                cb.Rectangle(iLM, yM, Doc.PageSize.Width - 20, 60)
                cb.Stroke()

                Try
                    ' A DBNull or unreadable Image value throws here, and the empty Catch drops
                    ' only the photo, leaving the rest of the page. ScaleToFit keeps the aspect
                    ' ratio, so fitting into 70% of both sides scales by exactly 0.7. For example,
                    ' a 400-point-wide image becomes 280 wide and sits at x = 396 - 140 = 256,
                    ' with its bottom edge at y 320.
                    Dim Photo As Image = Image.GetInstance(CType(adv.Item(i)("Image"), Byte()))
                    Photo.ScaleToFit(CSng(Photo.Width * 0.7), CSng(Photo.Height * 0.7))
                    Photo.SetAbsolutePosition(CSng(Doc.PageSize.Width / 2 - Photo.Width * 0.7 / 2), 320)
                    cb.AddImage(Photo)
                Catch
                End Try
                yM += 52
                ' Column edges are 90, 294, 498 and 702. Each label ends at its edge and its value
                ' starts 4 points to the right.
                iLM = 90

                cb.BeginText()
                ' The first argument to ShowTextAligned is the PdfContentByte alignment: 0 left, 1
                ' centre, 2 right.
                cb.ShowTextAligned(2, "Description:", iLM, yM, 0)
                iLM += 4
                cb.ShowTextAligned(0, adv.Item(i)("Description").ToString, iLM, yM, 0)


                iLM += 200
                cb.ShowTextAligned(2, "Manafacturer:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, adv.Item(i)("Manufacturer").ToString, iLM, yM, 0)


                iLM = iLM + 200
                cb.ShowTextAligned(2, "Date Purchased:", iLM, yM, 0)
                iLM = iLM + 4
                nL = adv.Item(i)("PurchaseDate").ToString
                ' DBNull.ToString is empty, so a null date prints as a blank. Any other text must
                ' convert to Date, or the outer Catch stops the report.
                If nL <> "" Then
                    nL = Format(CType(nL, Date), "MM/dd/yyyy")
                Else
                    nL = " "
                End If
                cb.ShowTextAligned(0, nL, iLM, yM, 0)


                iLM = iLM + 200
                cb.ShowTextAligned(2, "Inventoried:", iLM, yM, 0)
                iLM = iLM + 4
                nL = adv.Item(i)("Inventoried").ToString
                If nL <> "" Then
                    nL = Format(CType(nL, Date), "MM/dd/yyyy")
                Else
                    nL = " "
                End If
                cb.ShowTextAligned(0, nL, iLM, yM, 0)

                'Row 2
                yM = yM - 10
                iLM = 90
                cb.ShowTextAligned(2, "Location:", iLM, yM, 0)
                iLM = iLM + 4
                ' Location is read by column position 2, not by name, so this value depends on the
                ' view's column order.
                cb.ShowTextAligned(0, adv.Item(i)(2).ToString, iLM, yM, 0)

                iLM += 200
                cb.ShowTextAligned(2, "Model#:", iLM, yM, 0)
                iLM += 4
                cb.ShowTextAligned(0, adv.Item(i)("ModelNo").ToString, iLM, yM, 0)

                iLM += 200
                cb.ShowTextAligned(2, "Purchased From:", iLM, yM, 0)
                iLM += 4
                cb.ShowTextAligned(0, adv.Item(i)("PurchasedFrom").ToString, iLM, yM, 0)


                iLM = iLM + 200
                cb.ShowTextAligned(2, "Appraised:", iLM, yM, 0)
                nL = adv.Item(i)("DateAppraised").ToString
                iLM = iLM + 4
                If nL <> "" Then
                    nL = Format(CType(nL, Date), "MM/dd/yyyy")
                Else
                    nL = " "
                End If
                cb.ShowTextAligned(0, nL, iLM, yM, 0)

                'Row 3
                yM = yM - 10
                iLM = 90
                cb.ShowTextAligned(2, "Room:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, adv.Item(i)("Room").ToString, iLM, yM, 0)


                iLM = iLM + 200
                cb.ShowTextAligned(2, "Serial#:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, adv.Item(i)("SerialNo").ToString, iLM, yM, 0)


                iLM = iLM + 200
                cb.ShowTextAligned(2, "Purchase Price:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, FormatCurrency(adv.Item(i)("Cost").ToString), iLM, yM, 0)

                iLM = iLM + 200
                cb.ShowTextAligned(2, "Replacement Cost:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, FormatCurrency(adv.Item(i)("ReplacementCost").ToString), iLM, yM, 0)

                iLM = 90
                yM = yM - 10
                cb.ShowTextAligned(2, "Photo File:", iLM, yM, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, adv.Item(i)("Photo").ToString, iLM, yM, 0)

                iLM = 90
                yM = yM - 10
                cb.ShowTextAligned(2, "Notes:", iLM, yM, 0)
                nL = adv.Item(i)("Notes").ToString
                ' Padding to 360 means ParseNotes always sees at least 180 characters. A note
                ' shorter than that stays whole on the first line, and the second line is only
                ' spaces.
                nL = nL.PadRight(360)
                Notes = ParseNotes(nL)
                Try
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, Notes(0), iLM, yM, 0)
                    iLM = iLM - 4
                    yM = yM - 10
                    cb.ShowTextAligned(2, " ", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, Notes(1), iLM, yM, 0)


                Catch
                End Try
                cb.EndText()

                ' yM is 542 after the notes, so the related-files box runs from y 10 to 256. Its
                ' heading sits at 276 and its column titles at 259, both above the box.
                yM = yM - 280
                iLM = 10
                cb.Rectangle(iLM, yM - 252, Doc.PageSize.Width - 20, 246)
                cb.Stroke()
                iLM = iLM + 2

                cb.BeginText()
                cb.SetFontAndSize(f_cb, 10)
                cb.ShowTextAligned(1, "Related Files", 380, yM + 14, 0)
                cb.SetFontAndSize(f_cb, 8)
                cb.ShowTextAligned(0, "Description", iLM, yM - 3, 0)
                cb.ShowTextAligned(0, "Added", iLM + 220, yM - 3, 0)
                cb.ShowTextAligned(0, "Original File", iLM + 280, yM - 3, 0)
                ' Rows start at y 248 and step down 10 points with no page break, so about 24 rows
                ' fit inside the box.
                yM = yM - 14
                Try
                    ' i is reused here, so every field of the asset at cviRow must be read before
                    ' this loop. A bad Added date is left blank.
                    For i = 0 To cvdv.Count - 1
                        cb.ShowTextAligned(0, cvdv.Item(i)("Description").ToString, iLM, yM, 0)
                        cb.ShowTextAligned(0, If(IsDate(cvdv.Item(i)("Added").ToString), Format(CDate(cvdv.Item(i)("Added").ToString), "MM/dd/yyyy"), ""), iLM + 220, yM, 0)
                        cb.ShowTextAligned(0, cvdv.Item(i)("FilePath").ToString, iLM + 280, yM, 0)
                        yM = yM - 10
                    Next i
                Catch
                End Try
                cb.EndText()

                ' The document and stream are closed before OpenDocument, so the viewer reads a
                ' complete file.
                Doc.Close()
                wri.Close()
                fs.Close()

                OpenDocument(strFileName)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Strokes a 1-point horizontal line at height iTM from x iLM to x iRM. The line width stays
    ''' set in the content byte for any later strokes.
    ''' </summary>
    Private Sub DrawLine(ByVal cb As PdfContentByte, ByVal iLM As Integer, ByVal iTM As Integer, ByVal iRM As Integer)
        cb.MoveTo(iLM, iTM)
        cb.SetLineWidth(1)
        cb.LineTo(iRM, iTM)
        cb.Stroke()
    End Sub

    ''' <summary>
    ''' Writes a cover page with the title, today's date, the record count, the total cost and the
    ''' filter text. It then writes listing pages of up to nine boxed records each, with a thumbnail
    ''' and the same fields as PrintAsset, and finally opens the file. OpenDocument failures get
    ''' their own message; other failures inside the Try go to ErrorMsg.
    ''' </summary>
    Public Sub DetailReport()
        Dim Notes() As String
        Dim TotalCost As Double
        Dim i As Integer
        Dim iOnPage As Integer = 0
        Dim iPage As Integer = 0
        Dim iLM As Integer = 130
        Dim nL As String
        Dim yM As Integer = 500
        Dim strFileName As String
        strFileName = GetTmpFileName()
        TotalCost = 0
        Dim sLocation As String = "All"
        Dim sRoom As String = "All"
        Dim sPurchasedDateRange As String = "All"

        ' Each summary value stays "All" unless the main filter box is checked and the matching
        ' frmFilter box is also checked. These strings only label the cover page; the rows drawn
        ' are whatever cvdv holds.
        If frmMain.chkFilter.Value Then
            If frmFilter.chkLocation.Value Then
                sLocation = frmFilter.cboLocations.Text
            End If
            If frmFilter.chkRoom.Value Then
                sRoom = frmFilter.cboRooms.Text
            End If
            If frmFilter.chkDateRange.Value Then
                sPurchasedDateRange = Format(frmFilter.dtStart.Value, "MM/dd/yyyy") & " - " & Format(frmFilter.dtEnd.Value, "MM/dd/yyyy")
            End If
        End If
        ' The total is summed before the Try, so a Cost that CDbl cannot convert, such as DBNull,
        ' is raised to the caller instead of reaching ErrorMsg.
        For i = 0 To cvdv.Count - 1
            TotalCost = TotalCost + CDbl(cvdv.Item(i)("Cost"))
        Next i
        Try
            cviMaxRows = cvdv.Count - 1
            Using fs As New FileStream(strFileName, FileMode.Create)
                Dim Doc As New Document(PageSize.LETTER.Rotate)
                Dim wri As PdfWriter = PdfWriter.GetInstance(Doc, fs)
                Doc.Open()

                Dim cb As PdfContentByte = wri.DirectContent
                ' The logo must sit beside the executable. Any failure from here on lands in the
                ' outer Catch, so no report opens and the error is shown.
                Dim ico As Image = Image.GetInstance(System.Windows.Forms.Application.StartupPath & "\ezAssets.png")
                ico.SetAbsolutePosition(130, 364)
                cb.AddImage(ico)
                cb.BeginText()
                cb.SetFontAndSize(f_cb, 24)
                ' The cover title is centred on x 400 at y 380 above the logo at (130, 364). The
                ' summary labels end at x 380 and step down 14 points, from y 330 to y 260.
                cb.ShowTextAligned(1, cvsTitle, 400, 380, 0)
                cb.SetFontAndSize(f_cb, 14)
                iLM = 380
                cb.ShowTextAligned(2, "As Of:", iLM, 330, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, Today.ToString, iLM, 330, 0)
                iLM = iLM - 4
                cb.ShowTextAligned(2, "Records:", iLM, 316, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, cvdv.Count.ToString, iLM, 316, 0)

                iLM = iLM - 4
                cb.ShowTextAligned(2, "Total Cost:", iLM, 302, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, FormatCurrency(TotalCost), iLM, 302, 0)

                iLM = iLM - 4
                cb.ShowTextAligned(2, "Location(s):", iLM, 288, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, sLocation, iLM, 288, 0)

                iLM = iLM - 4
                cb.ShowTextAligned(2, "Room(s):", iLM, 274, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, sRoom, iLM, 274, 0)

                iLM = iLM - 4
                cb.ShowTextAligned(2, "Purchase Dates:", iLM, 260, 0)
                iLM = iLM + 4
                cb.ShowTextAligned(0, sPurchasedDateRange, iLM, 260, 0)
                cb.EndText()

                Doc.NewPage()
                iLM = 10
                ' iPage numbers the listing pages from 1, and the cover page carries no number.
                ' iOnPage counts records on the current sheet.
                iPage = 1
                ' Each record box is 60 points tall and the next one starts 64 points lower, so
                ' boxes sit at y 540, 476, 412 and so on down to 28: nine to a page.
                yM = 540
                iOnPage = 1
                PrintPageNo(cb, iPage, iLM)
                For i = 0 To cviMaxRows

                    ' The font is reset for every record because PrintPageNo leaves it at 8 points
                    ' after each new page.
                    cb.SetFontAndSize(f_cb, 7)
                    cb.Rectangle(iLM, yM, Doc.PageSize.Width - 20, 60)
                    cb.Stroke()

                    Try
                        Dim Photo As Image = Image.GetInstance(CType(cvdv.Item(i)("Image"), Byte()))
                        ' The thumbnail fits within 58 by 58 points, 2 points inside the box
                        ' corner, and clears the text columns, which begin at x 120.
                        Photo.ScaleToFit(58, 58)
                        Photo.SetAbsolutePosition(iLM + 2, yM + 2)
                        cb.AddImage(Photo)
                    Catch
                    End Try
                    yM = yM + 52
                    ' Every row uses column edges 120, 324, 528 and 732, which is the PrintAsset
                    ' layout shifted 30 points right to make room for the thumbnail.
                    iLM = iLM + 110
                    'Row 1
                    cb.BeginText()
                    cb.ShowTextAligned(2, "Description:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("Description").ToString, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Manafacturer:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("Manufacturer").ToString, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Date Purchased:", iLM, yM, 0)
                    iLM = iLM + 4
                    nL = cvdv.Item(i)("PurchaseDate").ToString
                    If nL <> "" Then
                        nL = Format(CType(nL, Date), "MM/dd/yyyy")
                    Else
                        nL = " "
                    End If
                    cb.ShowTextAligned(0, nL, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Inventoried:", iLM, yM, 0)
                    iLM = iLM + 4
                    nL = cvdv.Item(i)("Inventoried").ToString
                    If nL <> "" Then
                        nL = Format(CType(nL, Date), "MM/dd/yyyy")
                    Else
                        nL = " "
                    End If
                    cb.ShowTextAligned(0, nL, iLM, yM, 0)

                    'Row 2
                    iLM = 120
                    yM = yM - 10
                    cb.ShowTextAligned(2, "Location:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)(2).ToString, iLM, yM, 0)

                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Model#:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("ModelNo").ToString, iLM, yM, 0)

                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Purchased From:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("PurchasedFrom").ToString, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Appraised:", iLM, yM, 0)
                    nL = cvdv.Item(i)("DateAppraised").ToString
                    iLM = iLM + 4
                    If nL <> "" Then
                        nL = Format(CType(nL, Date), "MM/dd/yyyy")
                    Else
                        nL = " "
                    End If
                    cb.ShowTextAligned(0, nL, iLM, yM, 0)
                    'Row 3
                    iLM = 120
                    yM = yM - 10
                    cb.ShowTextAligned(2, "Room:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("Room").ToString, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Serial#:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("SerialNo").ToString, iLM, yM, 0)


                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Purchase Price:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, FormatCurrency(cvdv.Item(i)("Cost").ToString), iLM, yM, 0)

                    iLM = iLM + 200
                    cb.ShowTextAligned(2, "Replacement Cost:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, FormatCurrency(cvdv.Item(i)("ReplacementCost").ToString), iLM, yM, 0)

                    iLM = 120
                    yM = yM - 10
                    cb.ShowTextAligned(2, "Photo File:", iLM, yM, 0)
                    iLM = iLM + 4
                    cb.ShowTextAligned(0, cvdv.Item(i)("Photo").ToString, iLM, yM, 0)

                    iLM = 120
                    yM = yM - 10
                    cb.ShowTextAligned(2, "Notes:", iLM, yM, 0)
                    Notes = ParseNotes(cvdv.Item(i)("Notes").ToString.PadRight(360))
                    Try
                        cb.ShowTextAligned(0, Notes(0), iLM, yM, 0)
                        iLM = iLM - 4
                        yM = yM - 10
                        cb.ShowTextAligned(2, " ", iLM, yM, 0)
                        iLM = iLM + 4

                        cb.ShowTextAligned(0, Notes(1), iLM, yM, 0)

                    Catch
                    End Try
                    cb.EndText()
                    ' After the notes yM is 2 points above the box bottom, so subtracting 66
                    ' places the next box 64 points lower.
                    yM = yM - 66
                    iLM = 10
                    iOnPage = iOnPage + 1
                    ' iOnPage reaches 10 after the ninth record on a page. The i = cviMaxRows test
                    ' stops a blank numbered page from following the last record.
                    If iOnPage > 9 And Not (i = cviMaxRows) Then
                        iOnPage = 1
                        iPage = iPage + 1
                        Doc.NewPage()
                        PrintPageNo(cb, iPage, iLM)
                        yM = 540
                    End If
                Next i
                Doc.Close()
                wri.Close()
                fs.Close()
            End Using

            ' The Using block has already closed the stream, so the viewer gets a complete file,
            ' and a failure to open it is reported separately from a failure to write it.
            Try
                OpenDocument(strFileName)
            Catch
                frmMain.ErrorMsg("Unable to open report file!  Please make sure" & ControlChars.CrLf & "you have a version of Acrobat Reader installed.")
            End Try

        Catch ex As Exception
            frmMain.ErrorMsg("Error occurred creating report file!" & ControlChars.CrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes "Page: n" in 8-point bold at x LM, 8 points above the bottom edge of whatever page is
    ''' current. For that reason it is called right after each NewPage.
    ''' </summary>
    Private Sub PrintPageNo(ByVal cb As PdfContentByte, ByVal iPage As Integer, ByVal LM As Integer)

        cb.BeginText()
        cb.SetFontAndSize(f_cb, 8)

        cb.ShowTextAligned(0, "Page: " & iPage, LM, 8, 0)

        cb.EndText()

    End Sub

    ''' <summary>
    ''' Returns the iTextSharp image that Image.GetInstance builds from the bytes. Any exception
    ''' from unreadable data passes to the caller.
    ''' </summary>
    Private Function GetImage(ByVal data As Byte()) As Image
        Dim img As Image = Image.GetInstance(data)
        Return img
    End Function


    ''' <summary>
    ''' Splits a note into two display lines. It scans the first 180 characters backwards for the
    ''' last space and cuts just after it, keeping the space on the first line. The second line is
    ''' everything after the cut, whatever its length. For example, with a space at character 175,
    ''' the first line is characters 1 to 175 and the second starts at character 176. With no space
    ''' in the first 180 characters, the cut falls at 180. The input must be at least 180 characters
    ''' long, or Substring raises.
    ''' </summary>
    Private Function ParseNotes(ByVal sStr As String) As String()
        Dim i As Integer
        Dim sTmp As String = ""
        Dim sRest As String = ""
        sTmp = Left(sStr, 180)
        For i = sTmp.Length To 1 Step -1
            If Mid(sTmp, i, 1) = " " Then
                sTmp = sTmp.Substring(0, i)
                Exit For
            End If
        Next
        sRest = sStr.Substring(sTmp.Length)
        Dim NotesString(1) As String
        NotesString(0) = sTmp
        NotesString(1) = sRest
        Return NotesString
    End Function

End Class

' Repeats Modbus TCP reads from two timers and exports the FC02, FC03 and FC04 grids to
' timestamped CSV files, plus an FC03 PDF report built with iTextSharp. While logging or active
' mode is ticked, each tick calls the matching read handler until the current record count reaches
' the configured total. It then stops the timer, unticks and greys the checkboxes, and for FC03
' calls the CSV and PDF save handlers. File names join the user's name text, an underscore and a
' yyyyMMdd_HHmmss stamp under a relative "save\" folder. The PDF is written, reread, and copied
' with page numbers into a second file.
Imports System.Diagnostics.Eventing
Imports System.IO
Imports System.Net.Sockets
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Form_05_ModbusTcp01
    Inherits Form

    '建立 TCP 變數

    Private Sub Timer_ModbusTcp_Fc03_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTcp_Fc03.Tick
        ' With both boxes unticked the timer keeps firing but does nothing. The loop ends only
        ' when ModbusTCP_FC03_Record_times_Currently reaches ModbusTCP_FC03_Record_times, and
        ' nothing in this handler advances that count.
        If CkBox_MdTcpFc03Log.Checked = True Or CkBox_MdTcpFc03Active.Checked = True Then
            If ModbusTCP_FC03_Record_times_Currently < ModbusTCP_FC03_Record_times Then
                Btn_MdTcpFc03Read_Click(sender, e)
            Else
                ' The Active and Log boxes must be unticked before the save calls below, because
                ' Btn_MdTcpFc03SavePDF_Click exits at once while either is checked; otherwise no
                ' PDF would be written.
                Timer_ModbusTcp_Fc03.Enabled = False
                CkBox_MdTcpFc03Log.Checked = False
                CkBox_MdTcpFc03Log.BackColor = Color.Silver
                CkBox_MdTcpFc03Active.Checked = False
                CkBox_MdTcpFc03Active.BackColor = Color.Silver
                CkBox_MdTcpFc03AutoSaveCsv.Checked = False
                CkBox_MdTcpFc03AutoSaveCsv.BackColor = Color.Silver
                Btn_MdTcpFc03SaveCsv_Click(sender, e)
                Btn_MdTcpFc03SavePDF_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' FC04 counterpart of the FC03 tick, but on reaching the limit it only stops the timer and
    ''' resets the checkboxes; no files are saved.
    ''' </summary>
    Private Sub Timer_ModbusTCP_FC04_Tick(sender As Object, e As EventArgs) Handles Timer_ModbusTCP_FC04.Tick
        If CkBox_MdTcpFc04Log.Checked = True Or CkBox_MdTcpFc04Active.Checked = True Then
            If ModbusTCP_FC04_Record_times_Currently < ModbusTCP_FC04_Record_times Then
                Btn_MdTcpFc04Read_Click(sender, e)
            Else
                Timer_ModbusTCP_FC04.Enabled = False
                CkBox_MdTcpFc04Log.Checked = False
                CkBox_MdTcpFc04Log.BackColor = Color.Silver
                CkBox_MdTcpFc04Active.Checked = False
                CkBox_MdTcpFc04Active.BackColor = Color.Silver
                CkBox_MdTcpFc04AutoSaveCsv.Checked = False
                CkBox_MdTcpFc04AutoSaveCsv.BackColor = Color.Silver
            End If
        End If
    End Sub

    Private Sub Btn_MdTcpFc03SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03SaveCsv.Click

        Try
            ' Capturing the time once makes all six Format parts come from the same instant; a
            ' name input "B1" at 14:03:09 gives "save\B1_<yyyyMMdd>_140309.csv".
            Dim SaveTime As Date = [DateAndTime].Now
            Dim savePath As String = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".csv"
            '將檔案存到應用程式所在位置 
            savePath = Txt_MdTcpFc03SaveFileNameInput.Text & savePath
            savePath = "save\" & savePath
            ' The upper bound is Rows.Count, so there are Rows.Count+1 slots: slot 0 is the header
            ' line and slots 1..Rows.Count hold one grid row each (3 rows gives indices 0 to 3).
            Dim csvLines(Dgv_MdTcpFc03.Rows.Count) As String
            ' The header line is the top-left header value followed by every column header, each
            ' with a trailing comma.
            csvLines(0) = Dgv_MdTcpFc03.TopLeftHeaderCell.Value & ","
            For i As Integer = 0 To Dgv_MdTcpFc03.Columns.Count - 1
                csvLines(0) = csvLines(0) & Dgv_MdTcpFc03.Columns(i).HeaderText & ","
            Next

            For row As Integer = 1 To Dgv_MdTcpFc03.Rows.Count
                csvLines(row) = ""
                csvLines(row) = Dgv_MdTcpFc03.Rows(row - 1).HeaderCell.Value & ","
                ' Data columns run from 0 to Columns.Count-2; with 5 grid columns, only columns 0
                ' to 3 are written.
                For col As Integer = 0 To (Dgv_MdTcpFc03.Columns.Count - 1 - 1)
                    ' Convert.ToString turns a Nothing cell into an empty string, so empty cells
                    ' show as adjacent commas.
                    csvLines(row) = Convert.ToString(csvLines(row)) & Convert.ToString(Dgv_MdTcpFc03(col, row - 1).Value) & ","
                Next
            Next

            ' Every line, including the last, is ended with CRLF.
            Dim csvText = ""
            For Each line As String In csvLines
                csvText += line & vbCrLf
            Next

            SaveUtf8WithBom(savePath, csvText)

            Txt_MdTcpFc03SaveFileName.Text = savePath & "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' No Handles clause is attached. It builds one PDF column per grid column on A2 pages and
    ''' saves to the working directory without the "save\" prefix.
    ''' </summary>
    Private Sub Btn_MdTcpFc03SavePDF_not_use_Click(sender As Object, e As EventArgs)
        Try
            If CkBox_MdTcpFc03Active.Checked = True Then
                Exit Sub
            End If
            If CkBox_MdTcpFc03Log.Checked = True Then
                Exit Sub
            End If


            ' Cells fill the table left to right and wrap at ColumnCount, so the headers form the
            ' first row and each grid row's cells follow in order.
            Dim PdfTable = New PdfPTable(Dgv_MdTcpFc03.ColumnCount)
            PdfTable.DefaultCell.Padding = 5
            PdfTable.WidthPercentage = 100
            PdfTable.HorizontalAlignment = 0
            PdfTable.DefaultCell.BorderWidth = 2

            For Each column As DataGridViewColumn In Dgv_MdTcpFc03.Columns
                Dim Cell As PdfPCell = New PdfPCell(New Phrase(column.HeaderText))
                Cell.BackgroundColor = New BaseColor(30, 144, 255)
                PdfTable.AddCell(Cell)
            Next

            For Each row As DataGridViewRow In Dgv_MdTcpFc03.Rows
                For Each cell As DataGridViewCell In row.Cells
                    ' A Nothing value becomes a single space so the cell still occupies its slot
                    ' in the flow.
                    If (cell.Value Is Nothing) Then
                        PdfTable.AddCell(" ")
                    Else
                        PdfTable.AddCell(cell.Value.ToString())
                    End If
                Next
            Next

            Dim savePath As String = "_" & Format([DateAndTime].Now, "yyyy") & Format([DateAndTime].Now, "MM") & Format([DateAndTime].Now, "dd") & "_" & Format([DateAndTime].Now, "HH") & Format([DateAndTime].Now, "mm") & Format([DateAndTime].Now, "ss") & ".PDF"
            savePath = Txt_MdTcpFc03SaveFileNameInput.Text & savePath

            ' FileMode.Create overwrites a file with the same name, and the Using block disposes
            ' the stream even when an Add throws.
            Using stream = New FileStream(savePath, FileMode.Create)
                Dim PdfDoc = New Document(PageSize.A2, 30.0F, 30.0F, 30.0F, 0.0F)
                PdfWriter.GetInstance(PdfDoc, stream)
                PdfDoc.Open()
                PdfDoc.Add(PdfTable)
                PdfDoc.Close()
                stream.Close()
                Txt_MdTcpFc03SaveFileName.Text = savePath & "     存檔完成"
            End Using

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_MdTcpFc03SavePDF_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc03SavePDF.Click
        ' Declared outside the Try so the Catch can dispose the stream when a step after opening
        ' the file fails.
        Dim pdfStream As FileStream = Nothing
        Try
            If CkBox_MdTcpFc03Active.Checked = True Then
                Exit Sub
            End If
            If CkBox_MdTcpFc03Log.Checked = True Then
                Exit Sub
            End If
            ' Create the PDF file
            Dim SaveTime As Date = [DateAndTime].Now
            Dim savePath As String = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".PDF"
            savePath = Txt_MdTcpFc03SaveFileNameInput.Text & savePath
            savePath = "save\" & savePath
            ' A4 page with margins of 20 points left and right, 30 top and 10 bottom.
            Dim pdfDoc As New Document(PageSize.A4, 20, 20, 30, 10)
            pdfStream = New FileStream(savePath, FileMode.Create)
            Dim pdfDocWriter As PdfWriter = PdfWriter.GetInstance(pdfDoc, pdfStream)

            '設定字體大小與顏色
            Dim colfont6 As Font = New Font(iTextSharp.text.Font.HELVETICA, 6, 0, BaseColor.BLACK)
            Dim colfont8 As Font = New Font(iTextSharp.text.Font.HELVETICA, 8, 0, BaseColor.BLACK)
            Dim colfont10 As Font = New Font(iTextSharp.text.Font.HELVETICA, 10, 0, BaseColor.BLACK)
            Dim colfont12 As Font = New Font(iTextSharp.text.Font.HELVETICA, 12, 0, BaseColor.BLACK)
            Dim colfont14 As Font = New Font(iTextSharp.text.Font.HELVETICA, 14, 0, BaseColor.BLACK)
            Dim colfont16 As Font = New Font(iTextSharp.text.Font.TIMES_ROMAN, 16, 0, BaseColor.BLACK)

            ' ---設定使用不同的 Windows 字體     使用細明體----
            FontFactory.Register("/usr/share/fonts/truetype/wqy/wqy-zenhei.ttc,0", "細明體")
            ' Now you can access the newly registered font using the "細明體" font family name by font size 
            Dim ChineseFont6 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 6)
            ' Both font aliases in this method are registered to the same collection file at face
            ' index 0, so the ChineseFont and ChineseFontT sets share one typeface. IDENTITY_H
            ' selects Unicode horizontal encoding so the Chinese text can be drawn.
            Dim ChineseFont7 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 7)
            Dim ChineseFont8 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 8)
            Dim ChineseFont9 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 9)
            Dim ChineseFont10 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 10)
            Dim ChineseFont11 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 11)
            Dim ChineseFont12 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 12)
            Dim ChineseFont13 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 13)
            Dim ChineseFont14 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 14)
            Dim ChineseFont15 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 15)
            Dim ChineseFont16 As Font = FontFactory.GetFont("細明體", BaseFont.IDENTITY_H, 16)

            '設定使用 標楷體 大小
            FontFactory.Register("/usr/share/fonts/truetype/wqy/wqy-zenhei.ttc,0", "標楷體")
            ' Now you can access the newly registered font using the "標楷體" font family name by font size
            Dim ChineseFontT6 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 6)
            Dim ChineseFontT8 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 8)
            Dim ChineseFontT10 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 10)
            Dim ChineseFontT12 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 12)
            Dim ChineseFontT14 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 14)
            Dim ChineseFontT16 As Font = FontFactory.GetFont("標楷體", BaseFont.IDENTITY_H, 16)

            ' The document must be opened after PdfWriter.GetInstance and before any Add call.
            pdfDoc.Open()

            Dim Allparagraph As New Paragraph()
            Dim paragraph As Paragraph
            Dim phrase As Phrase
            '====  添加標題 ====
            '標題一
            paragraph = New Paragraph("示範工業公司" + vbCr, ChineseFontT16)
            ' Each title is centred with no extra spacing; the vbCr in its text supplies the line
            ' break.
            paragraph.SpacingBefore = 0
            paragraph.SpacingAfter = 0
            paragraph.Alignment = Element.ALIGN_CENTER
            pdfDoc.Add(paragraph)
            '標題二
            paragraph = New Paragraph("SAMPLE INDUSTRIES INC." & vbCr & vbCr, colfont14)
            paragraph.SpacingBefore = 0
            paragraph.SpacingAfter = 0
            paragraph.Alignment = Element.ALIGN_CENTER
            pdfDoc.Add(paragraph)
            '標題三   
            paragraph = New Paragraph("Temperature Record: Refrigerated Warehouse(B1)" + vbCr, colfont12)
            paragraph.SpacingBefore = 0
            paragraph.SpacingAfter = 0
            paragraph.Alignment = Element.ALIGN_CENTER
            pdfDoc.Add(paragraph)
            '標題四
            paragraph = New Paragraph("溫度紀錄: 冷凍庫(地下室1樓)" + vbCr, ChineseFontT14)
            paragraph.SpacingBefore = 0
            paragraph.SpacingAfter = 0
            paragraph.Alignment = Element.ALIGN_CENTER
            pdfDoc.Add(paragraph)
            '標題五
            paragraph = New Paragraph("       Data Log  資料紀錄" + vbCr, ChineseFont12)
            ' The data heading is left-aligned with 20 points above it to separate it from the
            ' titles and 5 points below.
            paragraph.SpacingBefore = 20
            paragraph.SpacingAfter = 5
            paragraph.Alignment = Element.ALIGN_LEFT
            pdfDoc.Add(paragraph)
            '====================  設定起使 Pdf 表單 大小===============
            Dim P1table As PdfPTable = New PdfPTable(13)

            ' Relative widths are scaled into a locked total of 480 points. widths2 sums to 19.1,
            ' so the first column gets about 480*1.5/19.1 ≈ 37.7 points. SetWidths needs exactly
            ' 13 entries here, which widths2 has.
            P1table.TotalWidth = 480.0F
            P1table.LockedWidth = True
            Dim widths() As Single = {1.5, 1.8, 2.5, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 0.1, 0.1}
            Dim widths2() As Single = {1.5, 1.8, 2.8, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3, 1.3}
            P1table.SetWidths(widths2)
            P1table.HorizontalAlignment = 1
            P1table.SpacingBefore = 5
            P1table.SpacingAfter = 5
            ' ToString on a Nothing top-left header value throws NullReferenceException, which the
            ' Catch reports.
            Dim TopCell As New PdfPCell(New Phrase(Dgv_MdTcpFc03.TopLeftHeaderCell.Value.ToString, colfont8))
            TopCell.BackgroundColor = New BaseColor(192, 255, 255)
            TopCell.Phrase.Font.Size = 8
            TopCell.HorizontalAlignment = 1
            P1table.AddCell(TopCell)
            ' The top-left cell plus headers 0 to 11 make 13 cells, filling the first table row.
            ' The grid therefore needs at least 12 columns, or Columns(i) throws.
            For i As Integer = 0 To 11                 '表頭顯示時間可以設定顯示 時間長度, 如果 年月日... 太長, PDF檔案太大
                Dim cell1 As New PdfPCell(New Phrase(Dgv_MdTcpFc03.Columns(i).HeaderText, colfont8))
                cell1.BackgroundColor = New BaseColor(192, 255, 255)
                cell1.Phrase.Font.Size = 8
                cell1.HorizontalAlignment = 1                          '0 靠左, 1 置中 2 靠右
                cell1.VerticalAlignment = 5
                P1table.AddCell(cell1)
            Next

            Dim s As String
            ' Each grid row contributes its row header cell first, then its data cells.
            For a As Integer = 0 To Dgv_MdTcpFc03.Rows.Count - 1
                If Dgv_MdTcpFc03.Rows(a).HeaderCell.Value Is Nothing Then
                    s = " "
                    Dim cell2 As New PdfPCell(New Phrase(s, ChineseFont8))
                    cell2.HorizontalAlignment = 1
                    P1table.AddCell(cell2)
                Else
                    s = Dgv_MdTcpFc03.Rows(a).HeaderCell.Value.ToString
                    Dim cell2 As New PdfPCell(New Phrase(s, ChineseFont8))
                    cell2.HorizontalAlignment = 1
                    P1table.AddCell(cell2)

                End If

                ' b runs to Columns.Count-9, giving Columns.Count-8 data cells per row. With 20
                ' grid columns that is 12 cells plus the header, exactly one 13-column table row;
                ' other counts make cells wrap across table rows.
                For b As Integer = 0 To Dgv_MdTcpFc03.Columns.Count - 9              '- 9  顯示 日期 的 9 欄位
                    If Dgv_MdTcpFc03(b, a).Value Is Nothing Then
                        s = " "
                        Dim cell As New PdfPCell(New Phrase(s, ChineseFont8))
                        ' Even grid rows get a light grey background and odd rows a light blue
                        ' one. Only non-empty cells are right-aligned (2).
                        If a Mod 2 = 0 Then
                            cell.BackgroundColor = New BaseColor(240, 240, 240)
                        Else
                            cell.BackgroundColor = New BaseColor(224, 224, 255)
                        End If
                        P1table.AddCell(cell)
                    Else
                        s = Dgv_MdTcpFc03(b, a).Value.ToString
                        Dim cell As New PdfPCell(New Phrase(s, ChineseFont8))
                        If a Mod 2 = 0 Then
                            cell.BackgroundColor = New BaseColor(240, 240, 240)
                        Else
                            cell.BackgroundColor = New BaseColor(224, 224, 255)
                        End If
                        cell.HorizontalAlignment = 2
                        P1table.AddCell(cell)
                    End If
                Next
            Next
            pdfDoc.Add(P1table)                          '    ---- 開始 PDF 檔案 加入 表格資料---
            '===========================
            paragraph = New Paragraph("值班人員工號:  emp_0001       " & vbCr, ChineseFontT12)
            paragraph.SpacingBefore = 2
            paragraph.SpacingAfter = 2
            paragraph.Alignment = Element.ALIGN_RIGHT
            pdfDoc.Add(paragraph)

            ' The date and time text follow the current culture's formatting.
            paragraph = New Paragraph("Save File on  " & [DateAndTime].Now.Date & "   at  " & [DateAndTime].TimeString & "            " & vbCr, colfont12)
            paragraph.SpacingBefore = 2
            paragraph.SpacingAfter = 2
            paragraph.Alignment = Element.ALIGN_RIGHT
            pdfDoc.Add(paragraph)


            ' The logo is read from a relative "picture\" path; if the file is missing, the
            ' exception goes to the Catch, which disposes pdfStream.
            Dim pic As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(File.ReadAllBytes("picture\yy_01.jpg"))

            pic.Alignment = Element.ALIGN_CENTER                       '水平位置
            pic.ScaleToFit(60, 45)                                     '設定圖片 長寬   
            ' The position is measured from the page's bottom-left corner. On an 842-point-high A4
            ' page, y 765 puts the image near the top, and ScaleToFit keeps its aspect ratio
            ' within 60 by 45 points. It lands on the current page, which is the last page of the
            ' table.
            pic.SetAbsolutePosition(70, 765)
            pic.Smask = True                            '背景透明

            pdfDoc.Add(pic)
            ' NewPage alone adds no page without content, so the blank chunk that follows forces a
            ' final extra page.
            pdfDoc.NewPage()
            phrase = New Phrase
            Dim chunk As New Chunk(vbCr & "    " & vbCr, colfont12)
            phrase = New Phrase(chunk)
            pdfDoc.Add(phrase)
            ' Close flushes the PDF and closes pdfStream through the writer, so the file can be
            ' reread below.
            pdfDoc.Close()

            Txt_MdTcpFc03SaveFileName.Text = savePath & "     存檔完成"
            Txt_MdTcpFc03SaveFileName.BackColor = Color.LightGray


            ' The finished file is reread and stamped with a right-aligned number at x 568, y 15
            ' on every page, counting from 1. The result goes to the fixed
            ' "save\page_number_01.pdf", which is overwritten on each run, while savePath keeps
            ' the unnumbered version.
            Dim pdfData As Byte() = File.ReadAllBytes(savePath)
            Dim font As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Arial", 12, iTextSharp.text.Font.ITALIC, iTextSharp.text.BaseColor.BLACK)
            Using mstream As New MemoryStream()
                Dim pdfReader As PdfReader = New PdfReader(pdfData)
                Using pdfStamper As PdfStamper = New PdfStamper(pdfReader, mstream)
                    Dim pageCount As Integer = pdfReader.NumberOfPages
                    For i As Integer = 1 To pageCount
                        ColumnText.ShowTextAligned(pdfStamper.GetUnderContent(i), iTextSharp.text.Element.ALIGN_RIGHT, New Phrase(i.ToString(), font), 568, 15, 0)
                    Next
                End Using
                ' ToArray is called only after the stamper's Using block ends, because disposing
                ' the stamper writes the final PDF bytes into mstream.
                pdfData = mstream.ToArray()
            End Using
            File.WriteAllBytes("save\page_number_01.pdf", pdfData.ToArray())

        Catch ex As Exception
            If pdfStream IsNot Nothing Then pdfStream.Dispose()
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub


    ''' <summary>
    ''' Returns the whole text of the file at path.
    ''' </summary>
    Public Function Reader(ByVal path As String) As String
        Dim objReader As New StreamReader(path)
        Dim x As String = objReader.ReadToEnd()
        objReader.Close()
        Return x
    End Function

    ''' <summary>
    ''' Sums comma-separated integers: "3,4,5" starts at 3, then adds 4 and 5 to give 12. An empty
    ''' string splits into one empty item and Integer.Parse throws FormatException. Surrounding
    ''' spaces are accepted, and a sum beyond Integer range throws OverflowException.
    ''' </summary>
    Public Function Calculate(ByVal st As String) As Integer
        Dim split() As String = st.Split(","c)
        Dim x As Integer = Integer.Parse(split(0))
        For dr As Integer = 1 To split.Length - 1
            x += Integer.Parse(split(dr))
        Next
        Return x
    End Function


    ''' <summary>
    ''' Same file scheme as the FC03 CSV export. Cell values are joined with &amp;, which turns
    ''' Nothing into an empty string.
    ''' </summary>
    Private Sub Btn_MdTcpFc04SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc04SaveCsv.Click


        Try
            Dim SaveTime As Date = [DateAndTime].Now
            Dim savePath As String = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".csv"

            savePath = Txt_MdTcpFc04SaveFileNameInput.Text & savePath
            savePath = "save\" & savePath
            Dim csvLines(Dgv_MdTcpFc04.Rows.Count) As String
            csvLines(0) = Dgv_MdTcpFc04.TopLeftHeaderCell.Value & ","
            For i As Integer = 0 To Dgv_MdTcpFc04.Columns.Count - 1
                csvLines(0) = csvLines(0) & Dgv_MdTcpFc04.Columns(i).HeaderText & ","
            Next

            For row As Integer = 1 To Dgv_MdTcpFc04.Rows.Count
                csvLines(row) = ""
                csvLines(row) = Dgv_MdTcpFc04.Rows(row - 1).HeaderCell.Value & ","
                For col As Integer = 0 To (Dgv_MdTcpFc04.Columns.Count - 1 - 1)
                    csvLines(row) = csvLines(row) & Dgv_MdTcpFc04(col, row - 1).Value & ","
                Next
            Next

            Dim csvText = ""
            For Each line As String In csvLines
                csvText += line & vbCrLf
            Next

            SaveUtf8WithBom(savePath, csvText)

            Txt_MdTcpFc04SaveFileName.Text = savePath & "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' The array is sized from ModbusTCP_FC02_Record_times_Currently + DataGridRow_show rather than
    ''' the grid row count. Slots the loop does not fill stay Nothing and come out as empty lines.
    ''' If the grid has more rows than the array has slots, the index throws into the Catch.
    ''' </summary>
    Private Sub Btn_MdTcpFc02SaveCsv_Click(sender As Object, e As EventArgs) Handles Btn_MdTcpFc02SaveCsv.Click


        Try
            Dim SaveTime As Date = [DateAndTime].Now
            Dim savePath As String = "_" & Format(SaveTime, "yyyy") & Format(SaveTime, "MM") & Format(SaveTime, "dd") & "_" & Format(SaveTime, "HH") & Format(SaveTime, "mm") & Format(SaveTime, "ss") & ".csv"

            savePath = Txt_MdTcpFc02SaveFileNameInput.Text & savePath
            savePath = "save\" & savePath
            Dim csvLines(ModbusTCP_FC02_Record_times_Currently + DataGridRow_show) As String
            csvLines(0) = Dgv_MdTcpFc02.TopLeftHeaderCell.Value & ","
            For i As Integer = 0 To Dgv_MdTcpFc02.Columns.Count - 1
                csvLines(0) = csvLines(0) & Dgv_MdTcpFc02.Columns(i).HeaderText & ","
            Next

            ' The loop stops at Rows.Count-1, so the grid's last row is not exported.
            For row As Integer = 1 To Dgv_MdTcpFc02.Rows.Count - 1
                csvLines(row) = ""
                csvLines(row) = Dgv_MdTcpFc02.Rows(row - 1).HeaderCell.Value & ","
                For col As Integer = 0 To (Dgv_MdTcpFc02.Columns.Count - 1 - 1)
                    csvLines(row) = csvLines(row) & Dgv_MdTcpFc02(col, row - 1).Value & ","
                Next
            Next

            Dim csvText = ""
            For Each line As String In csvLines
                csvText += line & vbCrLf
            Next

            SaveUtf8WithBom(savePath, csvText)

            Txt_MdTcpFc02SaveFileName.Text = savePath & "     存檔完成"
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class

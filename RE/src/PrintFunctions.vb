' Builds PDF reports with iTextSharp and opens each one in the system's default viewer. The
' MakePrint overloads and MakePrintMonorec create the file named by GetTemporaryFileName. When
' asked, they first draw a circuit-diagram page from the shared DATI_DISEGNO array, then a body
' page that opens with PrintHeader and PrintHeaderInformations. The body is either tab-separated
' text rows laid out by Print3Cols or AuxPrint rows laid out by WriteValue, followed by
' PrintTrailer and ExperimentalFluid. Most output is drawn on the direct content at absolute
' coordinates through WriteText and DrawLine, with a y position handed downward from call to call;
' where the loops check, a y at or below zero starts a new page and resets y to 800.
Imports System.IO
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf


Public Module PrintFunctions

#Region "Caratteri"

    ''' <summary>
    ''' Captured once, when the module is first used, so fonts and the logos built from it keep that
    ''' directory even if the current directory changes later. The default header and the drawing
    ''' page call GetCurrentDirectory again instead.
    ''' </summary>
    Private way As String = Directory.GetCurrentDirectory
    ''' <summary>
    ''' Each font is loaded from a TrueType file in that directory with Identity-H encoding and
    ''' embedding on, so any glyph the file holds can be printed, such as the Cyrillic header lines.
    ''' Style 1 is bold and 0 is normal.
    ''' </summary>
    Private carattere2 As Font = FontFactory.GetFont(way & "\arial.ttf", "Identity-H", True, 20.25F, 1, BaseColor.Black)
    Private carattere7 As Font = FontFactory.GetFont(way & "\arial.ttf", "Identity-H", True, 14.25F, 1, BaseColor.Black)
    ''' <summary>
    ''' Used for the header contact lines and for the titles of BATTERY and TITLE rows.
    ''' </summary>
    Private carattere3 As Font = FontFactory.GetFont(way & "\ariblk.ttf", "Identity-H", True, 8.25F, 0, BaseColor.Black)
    Private carattere4 As Font = FontFactory.GetFont(way & "\arial.ttf", "Identity-H", True, 9.75F, 1, BaseColor.Black)
    Private carattere1 As Font = FontFactory.GetFont(way & "\arial.ttf", "Identity-H", True, 9.75F, 0, BaseColor.Black)
    ''' <summary>
    ''' Used only by SPACE rows; its small size makes a short gap of 9 points.
    ''' </summary>
    Private fontSpace As Font = FontFactory.GetFont(way & "\arial.ttf", "Identity-H", True, 6.75F, 0, BaseColor.Black)

    ''' <summary>
    ''' Texts and values of the drawing page (DRAWING = 1): index 20 names the circuit picture
    ''' REgif\&lt;name&gt;.gif, the others are printed on it (see MakePrint).
    ''' </summary>
    Public DATI_DISEGNO(22) As String

    ''' <summary>
    ''' Reads the whole file with one Read call and closes the stream before returning the buffer.
    ''' </summary>
    Public Function GetBytesFromImagePath(ByVal filename As String) As Byte()
        Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read)
        Dim fileSize As Integer = CInt(fs.Length)
        Dim fileContents As Byte() = New Byte((fileSize + 1) - 1) {}
        fs.Read(fileContents, 0, fileSize)
        fs.Close()
        Return fileContents
    End Function

    ''' <summary>
    ''' Strokes a horizontal rule across the printable width at y. A y at or below zero first starts
    ''' a new page and draws at 800 instead. The y actually used is returned, so a caller that goes
    ''' on below the rule, as MakePrint does before the trailer, picks up the new-page position.
    ''' </summary>
    Private Function DrawLine(ByVal doc As Document, ByVal cb As PdfContentByte, ByVal x As Integer, ByVal y As Integer) As Integer
        If y <= 0 Then
            doc.NewPage()
            y = 800
        End If
        cb.MoveTo(doc.LeftMargin, y)
        cb.LineTo(doc.PageSize.Width - doc.RightMargin, y)
        cb.Stroke()
        DrawLine = y
    End Function

    Private Enum MY_ALIGN
        LEFT = 1
        RIGHT = 2
    End Enum

    ''' <summary>
    ''' Draws text at absolute coordinates, one text block per carriage-return-separated line, and
    ''' returns the baseline for what comes next. Each line steps down by the font size plus 2, then
    ''' CInt: with a 9.75-point font a start of 700 gives 688, and a two-line value returns 676. It
    ''' never breaks pages itself; callers check y.
    ''' </summary>
    Private Function WriteText(ByVal doc As Document, ByVal cb As PdfContentByte, ByVal text As String, ByVal font As Font, ByVal xDiff As Integer, ByVal y As Integer, ByVal align As MY_ALIGN) As Integer
        Dim x As Single
        For Each line As String In text.Split(vbCr)
            cb.BeginText()
            ' The font has to be set before measuring, because the width taken for right alignment
            ' is measured with the content byte's current font.
            cb.SetFontAndSize(font.GetCalculatedBaseFont(True), font.Size)
            If align = MY_ALIGN.LEFT Then
                x = doc.LeftMargin + xDiff
            Else
                ' xDiff is added in both cases. For RIGHT, an xDiff of 0 puts the end of the line
                ' on the right margin.
                x = doc.PageSize.Width - doc.RightMargin - cb.GetEffectiveStringWidth(line, True) + xDiff
            End If
            cb.ShowTextAligned(pdf.PdfContentByte.ALIGN_LEFT, line, x, y, 0)
            cb.EndText()
            y = CInt(y - font.Size - 2)
        Next
        WriteText = y
    End Function

#End Region

    ''' <summary>
    ''' Draws the top band of a page: company lines, a logo and a separator rule at 735. This is why
    ''' callers start writing at 725.
    ''' </summary>
    Public Sub PrintHeader(ByVal document As Document, ByVal cb As PdfContentByte)
        Dim image As Image
        Dim scale As Double = 48
        Dim brivetec As Boolean = False
        Dim is4D As Boolean = False
        Dim daldenia As Boolean = False
        Dim belritia As Boolean = False
        Dim fendavia = False
        Dim zalvivio As Boolean = False
        Dim quavatec As Boolean = False
        Dim taltalio As Boolean = False
        Dim ixberia As Boolean = False

        ' The lowercased setting is tested against each prefix in turn and the first match wins,
        ' so order matters where one prefix begins another. The last three flags set here have no
        ' branch below, so those values get the default header.
        If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("brivetec") Then
            brivetec = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("fendavia") Then
            fendavia = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("4d") Then
            is4D = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
            daldenia = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("belritia") Then
            belritia = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("zalvivio") Then
            zalvivio = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("quavatec") Then
            quavatec = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("taltalio") Then
            taltalio = True
        ElseIf regCtl.ZenreVanPers.ToString.ToLower.StartsWith("ixberia") Then
            ixberia = True
        End If

        If brivetec Then

            ' This branch adds its lines as flowing paragraphs, so where they land follows the
            ' document's own layout and margins rather than fixed coordinates.
            document.Add(New Paragraph(New Phrase("<<DALDERIX>>", carattere2)))
            document.Add(New Paragraph(New Phrase("100000 Москва, ул. Примерная, д. 1", carattere3)))
            document.Add(New Paragraph(New Phrase("Телефон (000) 000-00-01, (000) 000-00-02", carattere3)))
            document.Add(New Paragraph(New Phrase("Факс (000) 000-00-03 www.company-a.example", carattere3)))

            image = Image.GetInstance(way & "\REbmp\logoBrivetec.gif")
            scale = 25
            image.ScalePercent(scale)
            ' The logo's right edge sits on the right margin and its top on the top margin.
            ' Example: a 240-point-tall image at 25% is 60 points tall, so its bottom is placed 60
            ' points below the top margin.
            image.SetAbsolutePosition(document.PageSize.Width - document.RightMargin - image.ScaledWidth, document.PageSize.Height - document.TopMargin - image.Height * scale / 100)
            image.Alignment = iTextSharp.text.Image.UNDERLYING

        ElseIf fendavia Then

            document.Add(New Paragraph(New Phrase("Fendavia Nederland B.V.", carattere2)))
            document.Add(New Paragraph(New Phrase("Voorbeeldstraat 1, 1000 AA VOORBEELD", carattere3)))
            document.Add(New Paragraph(New Phrase("Tel: +31 (0)00 000 00 01 - Fax. +31 (0)00 000 00 02", carattere3)))
            document.Add(New Paragraph(New Phrase("sales@company-b.example - www.company-b.example", carattere3)))


            image = Image.GetInstance(way & "\REbmp\fendavia.jpg")
            scale = 25
            image.ScalePercent(scale)
            ' Same placement as the first branch, moved a further 20 points down.
            image.SetAbsolutePosition(document.PageSize.Width - document.RightMargin - image.ScaledWidth, document.PageSize.Height - document.TopMargin - image.Height * scale / 100 - 20)
            image.Alignment = iTextSharp.text.Image.UNDERLYING

        ElseIf is4D Then

            document.Add(New Paragraph(New Phrase("evveLio Limited", carattere2)))
            document.Add(New Paragraph(New Phrase("Unit 1 Example Park, Example Road, Example Town, AB1 2CD", carattere3)))
            document.Add(New Paragraph(New Phrase("(t): +44 (0)0000 000 001 (f): +44 (0)0000 000 001 (m): +44 (0)0000 000 002", carattere3)))
            document.Add(New Paragraph(New Phrase("(e): sales@company-c.example (w): www.company-c.example", carattere3)))

            image = Image.GetInstance(way & "\REbmp\4D.png")
            scale = 15
            image.ScalePercent(scale)
            image.SetAbsolutePosition(document.PageSize.Width - document.RightMargin - image.ScaledWidth, document.PageSize.Height - document.TopMargin - image.Height * scale / 100 - 20)
            image.Alignment = iTextSharp.text.Image.UNDERLYING

        ElseIf daldenia Then

            ' A value starting with "daldenian" also starts with "daldenia", so it lands in this
            ' branch and is told apart here.
            If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenian") Then
                ' These lines are drawn at fixed coordinates rather than as paragraphs. The x
                ' values are offsets that WriteText adds to the left margin: one column just left
                ' of the page centre and one 150 points in from the right margin.
                Dim x As Single = document.PageSize.Width / 2 - 30

                WriteText(document, cb, "Tlf: + 47 00 00 00 01", carattere3, x, 760, MY_ALIGN.LEFT)
                WriteText(document, cb, "E-Tlf: + 47 00 00 00 01", carattere3, x, 750, MY_ALIGN.LEFT)

                x = document.PageSize.Width - document.RightMargin - 150

                WriteText(document, cb, "Hjemmeside : www.company-d.example", carattere3, x, 760, MY_ALIGN.LEFT)
                WriteText(document, cb, "Org. nr: 000000000", carattere3, x, 750, MY_ALIGN.LEFT)
            Else
                Dim x As Single = document.PageSize.Width / 2 - 30

                WriteText(document, cb, "Tel: 0000 - 00 00 01", carattere3, x, 760, MY_ALIGN.LEFT)
                WriteText(document, cb, "E-post: info@company-e.example", carattere3, x, 750, MY_ALIGN.LEFT)
                WriteText(document, cb, "Fax: 0000 - 000 002", carattere3, x, 740, MY_ALIGN.LEFT)

                x = document.PageSize.Width - document.RightMargin - 150

                WriteText(document, cb, "Hemsida: www.company-e.example", carattere3, x, 760, MY_ALIGN.LEFT)
                WriteText(document, cb, "Org nr: 000000-0000", carattere3, x, 750, MY_ALIGN.LEFT)
            End If

            image = Image.GetInstance(way & "\REbmp\daldenia.jpg")
            scale = 20
            image.ScalePercent(scale)
            ' The logo goes at the left margin here because the text occupies the middle and the
            ' right.
            image.SetAbsolutePosition(document.LeftMargin, document.PageSize.Height - document.TopMargin - image.Height * scale / 100)

            image.Alignment = iTextSharp.text.Image.UNDERLYING

        ElseIf belritia Then

            Dim x As Single = document.PageSize.Width / 2 - 30

            WriteText(document, cb, "Tel: +31 (0)000 - 000001", carattere3, x, 760, MY_ALIGN.LEFT)
            WriteText(document, cb, "Web: www.company-f.example", carattere3, x, 750, MY_ALIGN.LEFT)

            x = document.PageSize.Width - document.RightMargin - 150

            WriteText(document, cb, "Example Street 1", carattere3, x, 770, MY_ALIGN.LEFT)
            WriteText(document, cb, "1000 AA Example City", carattere3, x, 760, MY_ALIGN.LEFT)
            WriteText(document, cb, "The Netherlands", carattere3, x, 750, MY_ALIGN.LEFT)

            image = Image.GetInstance(way & "\REbmp\logobarcol.png")
            scale = 20
            image.ScalePercent(scale)
            image.SetAbsolutePosition(document.LeftMargin, document.PageSize.Height - document.TopMargin - image.Height * scale / 100)
            image.Alignment = iTextSharp.text.Image.UNDERLYING

        ElseIf zalvivio Then

            Dim x As Single = document.PageSize.Width / 2 - 130

            WriteText(document, cb, "Zalvivio International bvba", carattere3, x, 800, MY_ALIGN.LEFT)
            WriteText(document, cb, "Voorbeeldlaan 2", carattere3, x, 790, MY_ALIGN.LEFT)
            WriteText(document, cb, "B-1000 Example City", carattere3, x, 780, MY_ALIGN.LEFT)

            x = document.PageSize.Width - document.RightMargin - 250

            WriteText(document, cb, "T 0000 0000 0001 F 0000 0000 0002", carattere3, x, 790, MY_ALIGN.LEFT)
            WriteText(document, cb, "info@company-g.example   www.company-g.example", carattere3, x, 780, MY_ALIGN.LEFT)

            image = Image.GetInstance(way & "\REbmp\zalvivio.png")
            scale = 20
            image.ScalePercent(scale)
            image.SetAbsolutePosition(document.LeftMargin, document.PageSize.Height - document.TopMargin - image.Height * scale / 100)
            image.Alignment = iTextSharp.text.Image.UNDERLYING

        Else

            ' If the default logo file is missing or unreadable, the Catch builds a text-and-logo
            ' header instead.
            Try
                Dim app As String = System.IO.Directory.GetCurrentDirectory()
                image = Image.GetInstance(app + "\REbmp\LOGO.bmp")
                ' Anchors the logo's bottom 70 points below the top margin, so that its stretched
                ' 70-point height ends exactly at the margin.
                image.SetAbsolutePosition(document.LeftMargin, document.PageSize.Height - document.TopMargin - 70)
                ' The logo is stretched to the printable width and 70 points high regardless of its own
                ' proportions.
                image.ScaleAbsolute(document.PageSize.Width - document.LeftMargin - document.RightMargin, 70)
            Catch

                document.Add(New Paragraph(New Phrase("DORTETIA S.p.A.", carattere2)))
                document.Add(New Paragraph(New Phrase("00000 Example City - Italy", carattere3)))
                document.Add(New Paragraph(New Phrase("Tel.: +39 0000 000001 - Fax: +39 0000 000002", carattere3)))
                document.Add(New Paragraph(New Phrase("http: www.company-h.example - e-mail: info@company-h.example", carattere3)))

                image = Image.GetInstance(way & "\REbmp\REhigh.bmp")
                scale = 40
                image.ScalePercent(scale)
                image.SetAbsolutePosition(document.PageSize.Width - document.RightMargin - image.ScaledWidth, document.PageSize.Height - document.TopMargin - image.Height * scale / 100)
                image.Alignment = iTextSharp.text.Image.UNDERLYING

            End Try

        End If

        ' Every branch assigns image before this point, including both paths of the default
        ' branch, so the header always ends with one logo.
        document.Add(image)
        DrawLine(document, cb, 0, 735)

    End Sub

    ''' <summary>
    ''' Prints the client and reference block in two columns and moves the caller's y below the left
    ''' column.
    ''' </summary>
    Public Sub PrintHeaderInformations(ByVal document As Document, ByVal cb As PdfContentByte, ByRef y As Integer, _
        ByVal lblClient As String, ByVal txtClient As String, _
        ByVal lblAttentionOf As String, ByVal txtAttentionOf As String, _
        ByVal lblYourRif As String, ByVal txtYourRif As String, _
        ByVal lblOurRif As String, ByVal txtOurRif As String, _
        ByVal lblOperator As String, ByVal txtOperator As String, _
        ByVal lblDate As String, ByVal txtDate As String, _
        ByVal lblFile As String, ByVal txtFile As String)

        Dim y1 As Integer

        ' Leaves a 5-point gap under the header rule, and keeps the starting height for the right
        ' column.
        y -= 5
        y1 = y

        WriteText(document, cb, lblClient, carattere4, 0, y, MY_ALIGN.LEFT)
        ' Values sit 100 points right of their labels. The y returned for each value becomes the
        ' next row's baseline, so a multi-line value pushes the later rows down.
        y = WriteText(document, cb, txtClient, carattere4, 100, y, MY_ALIGN.LEFT)

        WriteText(document, cb, lblAttentionOf, carattere4, 0, y, MY_ALIGN.LEFT)
        y = WriteText(document, cb, txtAttentionOf, carattere4, 100, y, MY_ALIGN.LEFT)

        WriteText(document, cb, lblYourRif, carattere4, 0, y, MY_ALIGN.LEFT)
        y = WriteText(document, cb, txtYourRif, carattere4, 100, y, MY_ALIGN.LEFT)

        WriteText(document, cb, lblOurRif, carattere4, 0, y, MY_ALIGN.LEFT)
        y = WriteText(document, cb, txtOurRif, carattere4, 100, y, MY_ALIGN.LEFT)

        WriteText(document, cb, lblOperator, carattere4, 0, y, MY_ALIGN.LEFT)
        y = WriteText(document, cb, txtOperator, carattere4, 100, y, MY_ALIGN.LEFT)

        ' The right column starts again at the saved height. Its x is counted from the left
        ' margin, so it lands 250 points plus the margin in from the page's left edge.
        WriteText(document, cb, lblDate, carattere4, document.PageSize.Width - 250, y1, MY_ALIGN.LEFT)
        ' The printed date is the current time, not txtDate, followed by txtFile with every "/"
        ' removed.
        y1 = WriteText(document, cb, DateTime.Now.ToString("dd/MM/yyyy HH:mm.ss") & " " & txtFile.Replace("/", ""), carattere4, document.PageSize.Width - 170, y1, MY_ALIGN.LEFT)
        WriteText(document, cb, lblFile, carattere4, document.PageSize.Width - 250, y1, MY_ALIGN.LEFT)
        y1 = WriteText(document, cb, txtFile, carattere4, document.PageSize.Width - 170, y1, MY_ALIGN.LEFT)

        ' Only the left column decides where this rule goes and the y handed back. The rule sits 5
        ' points above the next free baseline.
        DrawLine(document, cb, 0, y + 5)

    End Sub

    ''' <summary>
    ''' One row for the AuxPrint overload of MakePrint. Type picks the layout in WriteValue, and
    ''' each layout reads only some of the fields.
    ''' </summary>
    Public Structure AuxPrint
        Public Val0 As String
        Public Val1 As String
        Public Val2 As String
        Public Val3 As String
        Public Val4 As String
        Public Title As String
        Public Type As AuxPrintType
    End Structure

    ''' <summary>
    ''' Row layouts understood by WriteValue.
    ''' </summary>
    Public Enum AuxPrintType
        BATTERY
        MATERIAL
        TITLE
        NORMAL
        NORMALTAB
        SPACE
    End Enum

    Public Function MakePrint(ByVal header As String, ByVal trailer As String, ByVal text As String, ByVal DRAWING As Integer, ByVal CODE As String, _
    ByVal lblClient As String, ByVal client As String, _
    ByVal lblAttentionOf As String, ByVal attentionOf As String, _
    ByVal lblYourRif As String, ByVal yourRif As String, _
    ByVal lblOurRif As String, ByVal ourRif As String, _
    ByVal lblOperator As String, ByVal operatorStr As String, _
    ByVal lblDate As String, ByVal dateStr As String, _
    ByVal lblFile As String, ByVal file As String, ByVal fluid As Integer) As Boolean

        ' The text entry point for ordinary reports, with fromMonorec False so rows use the
        ' standard column grid.
        Return MakePrint(header, trailer, text, DRAWING, CODE, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file, False, fluid)

    End Function

    ''' <summary>
    ''' Adds a two-line red notice under the body when the fluid code is 16 or 17, and moves y below
    ''' it.
    ''' </summary>
    Function ExperimentalFluid(ByVal fluid As Integer, ByRef y As Integer, ByRef document As Document, ByVal cb As PdfContentByte)

        If fluid = 16 Or fluid = 17 Then
            ' Saving and restoring the graphics state keeps the red fill from carrying over to
            ' text drawn later.
            cb.SaveState()
            cb.SetColorFill(BaseColor.Red)
            y = WriteText(document, cb, "Please note that the plate data of the selected refrigerant has still considered experimental by their manufacturers,", carattere1, 0, y, MY_ALIGN.LEFT)
            y = WriteText(document, cb, "so DORTETIA Group cannot take responsibility for the capacity data of the selected exchanger.", carattere1, 0, y, MY_ALIGN.LEFT)
            cb.RestoreState()
        End If

    End Function

    ''' <summary>
    ''' Writes the PDF in a fixed order: optional drawing page, then header, body text, trailer and
    ''' notice, then close and open. It returns True only if every step, including launching the
    ''' viewer, succeeds.
    ''' </summary>
    Public Function MakePrint(ByVal header As String, ByVal trailer As String, ByVal text As String, ByVal DRAWING As Integer, ByVal CODE As String, _
    ByVal lblClient As String, ByVal client As String, _
    ByVal lblAttentionOf As String, ByVal attentionOf As String, _
    ByVal lblYourRif As String, ByVal yourRif As String, _
    ByVal lblOurRif As String, ByVal ourRif As String, _
    ByVal lblOperator As String, ByVal operatorStr As String, _
    ByVal lblDate As String, ByVal dateStr As String, _
    ByVal lblFile As String, ByVal file As String, ByVal fromMonorec As Boolean, ByVal fluid As Integer) As Boolean

        Dim RETURN_VALUE As Boolean = False
        Dim nPages As Integer = 1
        Dim cb As PdfContentByte
        Dim fs As FileStream = Nothing

        Try

            Dim doc As New Document
            ' The preferred name comes from the client and reference fields. If creating that file
            ' fails, for example because the name is rejected or the file is open elsewhere, a
            ' fresh temporary name is used instead.
            Dim PDFFile As String = GetTemporaryFileName(client, yourRif, ourRif, ".pdf")
            Dim wri As PdfWriter = Nothing
            Try
                fs = New FileStream(PDFFile, FileMode.Create)
                wri = PdfWriter.GetInstance(doc, fs)
            Catch ex As Exception
                PDFFile = System.IO.Path.GetTempFileName + ".pdf"
                fs = New FileStream(PDFFile, FileMode.Create)
                wri = PdfWriter.GetInstance(doc, fs)
            End Try
            ' DirectContent is read only after Open, and every absolute drawing below goes through
            ' it.
            doc.Open()
            cb = wri.DirectContent
            doc.SetPageSize(PageSize.A4)

            ' 725 is 10 points under the header rule that PrintHeader draws at 735.
            Dim y1 As Integer = 725
            ' DRAWING = 1 adds a page holding the circuit picture named in DATI_DISEGNO(20), with
            ' its values printed over it.
            If DRAWING = 1 Then

                '' drawing
                Dim NameJpgf As String
                doc.NewPage()

                PrintHeader(doc, cb)
                PrintHeaderInformations(doc, cb, y1, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file)

                NameJpgf = DATI_DISEGNO(20)
                Dim currentdir As String = Directory.GetCurrentDirectory
                Dim y As Integer

                y1 = y1 - 10
                ' Despite its name, y is a horizontal offset: half the page width, 298 for an A4
                ' width of 595 (CInt rounds 297.5 to the even 298). Each field below sits at a
                ' fixed offset from it and a fixed drop below y1, matching the picture.
                y = CInt(doc.PageSize.Width / 2)
                Dim text2 As String = "NUMBER OF INTERMEDIATES   "
                ' Takes the localized label from a list at index 1770 plus the language index. Any
                ' failure keeps the English default.
                Try
                    text2 = frmMain.ListBox4.Items(1770 + frmMain.LANGUAGEb__FILE) & "   "
                Catch ex As Exception

                End Try

                WriteText(doc, cb, CODE, carattere1, 0, y1, MY_ALIGN.LEFT)
                WriteText(doc, cb, DATI_DISEGNO(0), carattere4, y - 70, y1 - 35, MY_ALIGN.LEFT) '' name project
                WriteText(doc, cb, DATI_DISEGNO(1), carattere1, y - 100, y1 - 55, MY_ALIGN.LEFT) '' refrigerant name
                WriteText(doc, cb, DATI_DISEGNO(3), carattere1, y - 30, y1 - 55, MY_ALIGN.LEFT) '' %
                WriteText(doc, cb, DATI_DISEGNO(2), carattere1, y - 70, y1 - 55, MY_ALIGN.LEFT) '' % name

                WriteText(doc, cb, DATI_DISEGNO(5), carattere1, y - 175, y1 - 110, MY_ALIGN.LEFT) '' liquid line (value)
                WriteText(doc, cb, DATI_DISEGNO(6), carattere1, y - 175, y1 - 230, MY_ALIGN.LEFT) '' condenser return (value)
                WriteText(doc, cb, DATI_DISEGNO(5), carattere1, y - 175, y1 - 335, MY_ALIGN.LEFT) '' suction line (value)
                WriteText(doc, cb, DATI_DISEGNO(4), carattere4, y - 220, y1 - 230, MY_ALIGN.LEFT) '' condenser return
                WriteText(doc, cb, DATI_DISEGNO(7), carattere1, y + 40, y1 - 115, MY_ALIGN.LEFT) '' expansion valve
                WriteText(doc, cb, DATI_DISEGNO(9), carattere1, y + 40, y1 - 335, MY_ALIGN.LEFT) '' compressor
                WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 390, MY_ALIGN.LEFT) '' evaporation temperature
                WriteText(doc, cb, DATI_DISEGNO(12), carattere1, y - 175, y1 - 450, MY_ALIGN.LEFT) '' condensation temperature
                WriteText(doc, cb, DATI_DISEGNO(10), carattere4, y - 220, y1 - 450, MY_ALIGN.LEFT) '' evaporation

                ' Right-aligned on the same baseline as CODE, so both share the top line of the
                ' drawing area.
                WriteText(doc, cb, text2 & DATI_DISEGNO(19), carattere1, 0, y1, MY_ALIGN.RIGHT)   '' number of intermediates

                Dim img As Image = Nothing
                ' The picture name selects both the picture and the set of extra fields printed on
                ' it. The exact name decides the branch, and a name matching none leaves img as
                ' Nothing.
                If NameJpgf = "W1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    ' Scaled to 80% and placed with its bottom 20 points above the page's bottom
                    ' edge. The x is half the space left over after subtracting the margins and
                    ' the image width.
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(17) & "" & """"c, carattere4, y + 40, y1 - 230, MY_ALIGN.LEFT) '' condenser

                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 510, MY_ALIGN.LEFT) '' wall temperature value
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y + 40, y1 - 520, MY_ALIGN.LEFT) '' inside temperature value

                ElseIf NameJpgf = "W2" Or NameJpgf = "W3" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(17) & "" & """"c, carattere4, y + 40, y1 - 230, MY_ALIGN.LEFT) '' condenser

                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 530, MY_ALIGN.LEFT) '' outside temperature value

                ElseIf NameJpgf = "E1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' Wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "E2" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)

                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "C1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2 - 10, 25)
                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' Wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 505, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y + 40, y1 - 520, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "C2" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2 - 10, 25)
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' compressore
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' evaporatore
                    ' Relies on Visual Basic converting the two strings to numbers. For example,
                    ' "10" and "4" give 10 - 2 = 8, printed as "8". Text that cannot be converted
                    ' throws, and the outer Catch reports it.
                    WriteText(doc, cb, Math.Round(DATI_DISEGNO(14) - (DATI_DISEGNO(16) / 2), 0), carattere1, y + 40, y1 - 510, MY_ALIGN.LEFT) '' Media 
                End If
                DRAWING = 0
                ' The picture is added after the text. Its absolute position puts it at the bottom
                ' of the page, independent of the text written above.
                doc.Add(img)
                doc.NewPage()
                ' The text pages start again under a fresh header, so y goes back to the position
                ' under the rule.
                y1 = 725
            End If

            ' An empty text, or Nothing (which Visual Basic compares equal to ""), leaves only the
            ' drawing page, if any.
            If Not text = "" Then

                PrintHeader(doc, cb)
                PrintHeaderInformations(doc, cb, y1, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file)

                ' An optional bold heading with a rule 5 points above the following baseline and
                ' 4-point gaps on both sides.
                If header IsNot Nothing AndAlso Not header = "" Then
                    y1 -= 4
                    y1 = WriteText(doc, cb, header, carattere4, 0, y1, MY_ALIGN.LEFT)
                    DrawLine(doc, cb, 0, y1 + 5)
                    y1 -= 4
                End If

                y1 -= 20
                Dim a() As String
                ' Monorec text is split on carriage returns unless regCtl.ZenreVanModPrint is set;
                ' all other text uses the longer separator.
                If fromMonorec And Not GlobalVars.regCtl.ZenreVanModPrint Then
                    a = text.Split(vbCr)
                Else
                    a = text.Split(vbCr & vbCr & vbCr & vbLf)
                End If

                Dim i As Integer = 0
                For Each line As String In a
                    ' The page-break check happens once per row. Print3Cols also checks before
                    ' each field.
                    If y1 <= 0 Then
                        doc.NewPage()
                        y1 = 800
                    End If
                    If fromMonorec Then
                        ' For Monorec text, rows 1 and 2 (counting from 0) use the title column
                        ' grid, and every other row uses the normal Monorec grid.
                        Print3Cols(line, doc, cb, carattere1, 0, y1, fromMonorec, (i < 3 And i > 0))
                    Else
                        Print3Cols(line, doc, cb, carattere1, 0, y1, fromMonorec)
                    End If
                    i += 1
                Next
                ' Leaves a 10-point gap under the last row before the trailer rule.
                y1 -= 10

                If Not trailer Is Nothing AndAlso Not trailer = "" Then
                    ' The rule may start a new page. Its returned y keeps the trailer on the same
                    ' page as the rule.
                    y1 = DrawLine(doc, cb, 0, y1)
                    y1 -= 5
                    PrintTrailer(trailer, doc, cb, y1)
                End If

                ExperimentalFluid(fluid, y1, doc, cb)

                ' Ends the last page so that closing the document emits it.
                doc.NewPage()
            End If

            ' Closing writes the final PDF structures; the file cannot be opened correctly before
            ' this.
            doc.Close()

            ' Hands the file to the shell so that it opens in the default PDF viewer. An error
            ' here still reaches the Catch, and the function returns False even though the file
            ' was written.
            System.Diagnostics.Process.Start(PDFFile)
            RETURN_VALUE = True

        Catch ex As Exception
            ' Closes the stream so this process does not keep the partly written file open, then
            ' shows the full exception text.
            If fs IsNot Nothing Then fs.Close()
            ShowMessage(ex.ToString)
        End Try

        Return RETURN_VALUE

    End Function

    ''' <summary>
    ''' Lays out one AuxPrint row according to its Type and returns the y for the next row. Only the
    ''' value column's height counts: a title that runs to several lines does not push the next row
    ''' further down.
    ''' </summary>
    Public Function WriteValue(ByVal doc As Document, ByVal cb As PdfContentByte, _
        ByVal value As AuxPrint, ByVal y As Integer) As Integer

        ' Any exception is swallowed and the function falls through to return 0. A y of 0 makes
        ' the AuxPrint loop in MakePrint start a new page before the next row.
        Try
            Select Case value.Type
                Case AuxPrintType.SPACE
                    ' An empty string still steps y down by CInt(6.75 + 2) = 9, which is what
                    ' makes the gap.
                    Return WriteText(doc, cb, "", fontSpace, 0, y, MY_ALIGN.LEFT)
                Case AuxPrintType.BATTERY
                    ' BATTERY and TITLE rows share this layout: a heavy title at the margin and
                    ' the value 170 points to its right.
                    WriteText(doc, cb, value.Title, carattere3, 0, y, MY_ALIGN.LEFT)
                    Return WriteText(doc, cb, value.Val1, carattere1, 170, y, MY_ALIGN.LEFT) '' value

                Case AuxPrintType.TITLE
                    WriteText(doc, cb, value.Title, carattere3, 0, y, MY_ALIGN.LEFT)
                    Return WriteText(doc, cb, value.Val1, carattere1, 170, y, MY_ALIGN.LEFT) '' value

                Case AuxPrintType.MATERIAL
                    ' Six columns at 0, 80, 170, 270, 370 and 420 points from the margin. The last
                    ' one sets the returned y.
                    WriteText(doc, cb, value.Title, carattere1, 0, y, MY_ALIGN.LEFT)
                    WriteText(doc, cb, value.Val0, carattere1, 80, y, MY_ALIGN.LEFT)
                    WriteText(doc, cb, value.Val1, carattere1, 170, y, MY_ALIGN.LEFT)
                    WriteText(doc, cb, value.Val2, carattere1, 270, y, MY_ALIGN.LEFT)
                    WriteText(doc, cb, value.Val3, carattere1, 370, y, MY_ALIGN.LEFT)
                    Return WriteText(doc, cb, value.Val4, carattere1, 420, y, MY_ALIGN.LEFT)


                Case AuxPrintType.NORMAL
                    WriteText(doc, cb, value.Title, carattere1, 0, y, MY_ALIGN.LEFT)
                    ' NORMAL puts the value at 150; NORMALTAB indents the title by 30 and puts the
                    ' value at 170.
                    Return WriteText(doc, cb, value.Val1, carattere1, 150, y, MY_ALIGN.LEFT) '' value

                Case AuxPrintType.NORMALTAB
                    WriteText(doc, cb, value.Title, carattere1, 30, y, MY_ALIGN.LEFT)
                    Return WriteText(doc, cb, value.Val1, carattere1, 170, y, MY_ALIGN.LEFT) '' value
            End Select

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' The Monorec report (DimPrint opened by ctlPrintMonorecResult): the text version with the
    ''' Monorec column layout.
    ''' </summary>
    Public Function MakePrintMonorec(ByVal header As String, ByVal trailer As String, ByVal text As String, ByVal DRAWING As Integer, ByVal CODE As String, _
    ByVal lblClient As String, ByVal client As String, _
    ByVal lblAttentionOf As String, ByVal attentionOf As String, _
    ByVal lblYourRif As String, ByVal yourRif As String, _
    ByVal lblOurRif As String, ByVal ourRif As String, _
    ByVal lblOperator As String, ByVal operatorStr As String, _
    ByVal lblDate As String, ByVal dateStr As String, _
    ByVal lblFile As String, ByVal file As String, ByVal fluid As Integer) As Boolean
        ' With fromMonorec True, the body is split on carriage returns unless
        ' regCtl.ZenreVanModPrint is set, and rows 1 and 2 get the title column grid.
        Return MakePrint(header, trailer, text, DRAWING, CODE, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file, True, fluid)
    End Function
    ''' <summary>
    ''' Same flow as the text overload, but the body is a list of AuxPrint rows written by
    ''' WriteValue. There is no Monorec variant.
    ''' </summary>
    Public Function MakePrint(ByVal header As String, ByVal trailer As String, ByVal values() As AuxPrint, ByVal DRAWING As Integer, ByVal CODE As String, _
        ByVal lblClient As String, ByVal client As String, _
        ByVal lblAttentionOf As String, ByVal attentionOf As String, _
        ByVal lblYourRif As String, ByVal yourRif As String, _
        ByVal lblOurRif As String, ByVal ourRif As String, _
        ByVal lblOperator As String, ByVal operatorStr As String, _
        ByVal lblDate As String, ByVal dateStr As String, _
        ByVal lblFile As String, ByVal file As String, ByVal fluid As Integer) As Boolean

        Dim RETURN_VALUE As Boolean = False
        Dim nPages As Integer = 1
        Dim cb As PdfContentByte
        Dim fs As FileStream = Nothing

        Try
            Dim doc As New Document
            ' The file name choice and the temporary-file fallback work as in the text overload.
            Dim PDFFile As String = GetTemporaryFileName(client, yourRif, ourRif, ".pdf")
            Dim wri As PdfWriter = Nothing
            Try
                fs = New FileStream(PDFFile, FileMode.Create)
                wri = PdfWriter.GetInstance(doc, fs)
            Catch ex As Exception
                PDFFile = System.IO.Path.GetTempFileName + ".pdf"
                fs = New FileStream(PDFFile, FileMode.Create)
                wri = PdfWriter.GetInstance(doc, fs)
            End Try
            doc.Open()
            cb = wri.DirectContent
            doc.SetPageSize(PageSize.A4)

            Dim y1 As Integer = 725
            ' The drawing page code below matches the text overload field for field; a change to
            ' one layout needs the same change in the other.
            If DRAWING = 1 Then

                '' drawing
                Dim NameJpgf As String
                doc.NewPage()

                PrintHeader(doc, cb)
                PrintHeaderInformations(doc, cb, y1, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file)

                NameJpgf = DATI_DISEGNO(20)
                Dim currentdir As String = Directory.GetCurrentDirectory
                Dim y As Integer

                y1 = y1 - 10
                y = CInt(doc.PageSize.Width / 2)


                Dim text2 As String = "NUMBER OF INTERMEDIATES   "
                Try
                    text2 = frmMain.ListBox4.Items(1770 + frmMain.LANGUAGEb__FILE) & "   "
                Catch ex As Exception

                End Try

                WriteText(doc, cb, CODE, carattere1, 0, y1, MY_ALIGN.LEFT)
                WriteText(doc, cb, DATI_DISEGNO(0), carattere4, y - 70, y1 - 35, MY_ALIGN.LEFT) '' name project
                WriteText(doc, cb, DATI_DISEGNO(1), carattere1, y - 100, y1 - 55, MY_ALIGN.LEFT) '' refrigerant name
                WriteText(doc, cb, DATI_DISEGNO(3), carattere1, y - 30, y1 - 55, MY_ALIGN.LEFT) '' %
                WriteText(doc, cb, DATI_DISEGNO(2), carattere1, y - 70, y1 - 55, MY_ALIGN.LEFT) '' % name

                WriteText(doc, cb, DATI_DISEGNO(5), carattere1, y - 175, y1 - 110, MY_ALIGN.LEFT) '' liquid line (value)
                WriteText(doc, cb, DATI_DISEGNO(6), carattere1, y - 175, y1 - 230, MY_ALIGN.LEFT) '' condenser return (value)
                WriteText(doc, cb, DATI_DISEGNO(5), carattere1, y - 175, y1 - 335, MY_ALIGN.LEFT) '' suction line (value)
                WriteText(doc, cb, DATI_DISEGNO(4), carattere4, y - 220, y1 - 230, MY_ALIGN.LEFT) '' condenser return
                WriteText(doc, cb, DATI_DISEGNO(7), carattere1, y + 40, y1 - 115, MY_ALIGN.LEFT) '' expansion valve
                WriteText(doc, cb, DATI_DISEGNO(9), carattere1, y + 40, y1 - 335, MY_ALIGN.LEFT) '' compressor
                WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 390, MY_ALIGN.LEFT) '' evaporation temperature
                WriteText(doc, cb, DATI_DISEGNO(12), carattere1, y - 175, y1 - 450, MY_ALIGN.LEFT) '' condensation temperature
                WriteText(doc, cb, DATI_DISEGNO(10), carattere4, y - 220, y1 - 450, MY_ALIGN.LEFT) '' evaporation

                WriteText(doc, cb, text2 & DATI_DISEGNO(19), carattere1, 0, y1, MY_ALIGN.RIGHT)  '' number of intermediates

                Dim img As Image = Nothing
                If NameJpgf = "W1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(17) & "" & """"c, carattere4, y + 40, y1 - 230, MY_ALIGN.LEFT) '' condenser

                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 510, MY_ALIGN.LEFT) '' wall temperature value
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y + 40, y1 - 520, MY_ALIGN.LEFT) '' inside temperature value

                ElseIf NameJpgf = "W2" Or NameJpgf = "W3" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(17) & "" & """"c, carattere4, y + 40, y1 - 230, MY_ALIGN.LEFT) '' condenser

                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 530, MY_ALIGN.LEFT) '' outside temperature value

                ElseIf NameJpgf = "E1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)
                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' Wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "E2" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2, 20)

                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "C1" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2 - 10, 25)
                    WriteText(doc, cb, DATI_DISEGNO(13), carattere1, y - 220, y1 - 570, MY_ALIGN.LEFT) '' Wall temperature name
                    WriteText(doc, cb, DATI_DISEGNO(11), carattere1, y - 175, y1 - 505, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y + 40, y1 - 520, MY_ALIGN.LEFT) '' Evaporator
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' Compressor
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' Compressor

                ElseIf NameJpgf = "C2" Then
                    img = Image.GetInstance(currentdir & "\REgif\" & NameJpgf & ".gif")

                    img.ScalePercent(80)
                    img.SetAbsolutePosition((doc.PageSize.Width - doc.LeftMargin - doc.RightMargin - img.ScaledWidth) / 2 - 10, 25)
                    WriteText(doc, cb, DATI_DISEGNO(14), carattere1, y - 175, y1 - 520, MY_ALIGN.LEFT) '' Wall temperature
                    WriteText(doc, cb, DATI_DISEGNO(21), carattere4, y + 40, y1 - 200, MY_ALIGN.LEFT) '' compressore
                    WriteText(doc, cb, DATI_DISEGNO(22), carattere4, y + 40, y1 - 260, MY_ALIGN.LEFT) '' evaporatore
                    ' The same string-to-number conversion as in the text overload. Text that
                    ' cannot be converted makes the whole print fail through the outer Catch.
                    WriteText(doc, cb, Math.Round(DATI_DISEGNO(14) - (DATI_DISEGNO(16) / 2), 0), carattere1, y + 40, y1 - 510, MY_ALIGN.LEFT) '' Media 
                End If
                DRAWING = 0
                doc.Add(img)
                doc.NewPage()
                y1 = 725
            End If

            ' An empty array skips the body page, leaving only the drawing page if one was
            ' requested.
            If values.Length > 0 Then

                PrintHeader(doc, cb)
                PrintHeaderInformations(doc, cb, y1, lblClient, client, lblAttentionOf, attentionOf, lblYourRif, yourRif, lblOurRif, ourRif, lblOperator, operatorStr, lblDate, dateStr, lblFile, file)

                If header IsNot Nothing AndAlso Not header = "" Then
                    y1 -= 4
                    y1 = WriteText(doc, cb, header, carattere4, 0, y1, MY_ALIGN.LEFT)
                    DrawLine(doc, cb, 0, y1 + 5)
                    y1 -= 4
                End If

                y1 -= 20

                For Each value As AuxPrint In values
                    If y1 <= 0 Then
                        doc.NewPage()
                        y1 = 800
                    End If
                    ' WriteValue returns 0 after an error, which forces a page break before the
                    ' next row.
                    y1 = WriteValue(doc, cb, value, y1)
                Next
                y1 -= 10

                If Not trailer Is Nothing AndAlso Not trailer = "" Then
                    y1 = DrawLine(doc, cb, 0, y1)
                    y1 -= 5
                    PrintTrailer(trailer, doc, cb, y1)
                End If

                ' The fluid notice follows the trailer, or the rows if there is no trailer, on
                ' whatever page y1 ends on.
                ExperimentalFluid(fluid, y1, doc, cb)

                doc.NewPage()
            End If

            doc.Close()

            ' Opens the finished file exactly as the text overload does, with the same effect on
            ' the return value.
            System.Diagnostics.Process.Start(PDFFile)
            RETURN_VALUE = True

        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            ShowMessage(ex.ToString)
        End Try

        Return RETURN_VALUE
    End Function

    ''' <summary>
    ''' Print three columns like in monorec calculation. 
    ''' Attention: if the line ends with tab, the text is not printed.
    ''' We use "tab as spaces" because tabs in a string are not printed on pdf
    ''' </summary>
    Private Sub Print3Cols(ByVal text As String, ByVal doc As Document, ByVal cb As PdfContentByte, _
         ByVal font As Font, ByRef x As Integer, ByRef y As Integer, ByVal fromMonorec As Boolean)
        ' Draws the row with the normal grid for its kind, never the Monorec title grid.
        Print3Cols(text, doc, cb, font, x, y, fromMonorec, False)
    End Sub
    ''' <summary>
    ''' Splits one row on tabs and puts each field into the next free column of a position grid. x
    ''' is the row's left offset and y its baseline; y is moved 14 points down after the row.
    ''' </summary>
    Private Sub Print3Cols(ByVal text As String, ByVal doc As Document, ByVal cb As PdfContentByte, _
         ByVal font As Font, ByRef x As Integer, ByRef y As Integer, ByVal fromMonorec As Boolean, ByVal monorecTitle As Boolean)
        Dim positions() As Integer
        Dim values() As String
        Dim column As Integer = 0
        Dim i As Integer = 0
        Dim nextPos As Integer
        Dim lastPos As Integer = x
        ' Default grid, used for non-Monorec rows that do not have exactly 9 fields.
        positions = {x, x + 150, x + 200, x + 250, x + 300, x + 350, x + 400, x + 450, x + 500, x + 550, x + 600, x + 650, x + 700}
        values = text.Split(vbTab)

        If fromMonorec Then
            If monorecTitle Then
                ' Title grid for Monorec rows 1 and 2: the fourth column jumps to 350, leaving
                ' room for long headings.
                positions = {x, x + 50, x + 100, x + 350, x + 400, x + 450, x + 500, x + 550, x + 600, x + 650, x + 650, x + 650, x + 650, x + 650}
            Else
                positions = {x, x + 50, x + 100, x + 150, x + 200, x + 250, x + 300, x + 350, x + 400, x + 450, x + 500, x + 550, x + 600, x + 650}
            End If
        Else
            ' Non-Monorec rows with exactly 9 fields get a grid whose second column starts at 80
            ' instead of 150.
            If values.Length = 9 Then
                positions = {x, x + 80, x + 150, x + 250, x + 300, x + 350, x + 400, x + 450, x + 500, x + 550, x + 600, x + 650, x + 700, x + 750}
            End If
        End If

        column = 0
        i = 0
        For index As Integer = 0 To values.Length - 1
            ' Outside Monorec, blank fields are skipped and do not use up a column. "A", "", "B"
            ' puts A at column 0 and B at column 1 (150), not column 2. In Monorec every field
            ' takes a column, so alignment follows the tab count.
            If values(index).Trim <> "" Or fromMonorec Then
                If y <= 0 Then
                    doc.NewPage()
                    y = 800
                End If
                nextPos = positions(column)
                ' A field whose start would lie left of where the previous text ended moves to the
                ' next column. For example, text 170 points wide at 0 ends at 170, so the next
                ' field skips 150 and lands at 200. Running past the last grid entry throws, and
                ' MakePrint's Catch reports the error.
                While (nextPos < lastPos)
                    column += 1
                    nextPos = positions(column)
                End While
                WriteText(doc, cb, values(index), font, nextPos, y, MY_ALIGN.LEFT)
                ' Measured with the font WriteText has just set on the content byte, so the width
                ' matches what was drawn.
                lastPos = CInt(nextPos + cb.GetEffectiveStringWidth(values(index), True))
                column += 1
            End If
        Next

        ' A fixed 14-point step, however many lines a field wrapped to through carriage returns.
        y -= 14
    End Sub

    ''' <summary>
    ''' Prints the trailer lines in bold under the body, breaking the page when needed, then draws a
    ''' closing rule.
    ''' </summary>
    Private Sub PrintTrailer(ByVal trailer As String, ByVal document As Document, ByVal cb As PdfContentByte, ByRef y As Integer)
        If Not trailer Is Nothing AndAlso Not trailer = "" Then
            ' Adds a 4-point gap under the rule that MakePrint drew before the trailer.
            y -= 4
            For Each line As String In trailer.Split(vbCrLf)
                y = WriteText(document, cb, line, carattere4, 0, y, MY_ALIGN.LEFT)
                ' The check follows each line, so a line can be written below zero before the
                ' break takes effect for the next one.
                If y <= 0 Then
                    document.NewPage()
                    y = 800
                End If
            Next
            ' Draws the closing rule 5 points above the next free baseline.
            DrawLine(document, cb, 0, y + 5)
        End If
    End Sub

    Public Function GetTemporaryFileName(ByVal client As String, ByVal yourRif As String, ByVal ourRif As String, ByVal ext As String) As String
        '''' Rinominiamo il file come "cliente_riferimento_tua_riferimento_nostro"
        '''' In questo modo sarà più facile individuare il file e identificarne il contenuto

        Dim returnValue As String = ""
        Try
            ' Nothing values join as empty text, so all three fields being empty gives exactly
            ' "__", which is tested below.
            returnValue = client & "_" & yourRif & "_" & ourRif

            ' Visual Basic compares Nothing and "" as equal here, so an empty folder setting
            ' counts as no folder.
            If Not GlobalVars.PDFFolder = Nothing AndAlso IO.Directory.Exists(GlobalVars.PDFFolder) Then
                ' Se l'utente ha specificato una cartella PDF e questa esiste.
                If returnValue <> "__" Then
                    ' Se almeno un campo è specificato, lo utilizziamo per il nome file
                    returnValue = Path.Combine(GlobalVars.PDFFolder, returnValue & ext)
                Else
                    ' Se nessun dato è stato specificato utilizziamo come nome file un timestamp
                    ' con una approssimazione arbitraria di 4 cifre decimali al secondo
                    returnValue = Path.Combine(GlobalVars.PDFFolder, Date.Now.ToString("yyyyMMddHHmmssffff") & ext)
                End If
            Else
                ' Se l'utente non ha specificato una cartella PDF o questa non esiste utilizziamo il temp path di Windows.
                If returnValue <> "__" Then
                    ' Se almeno un campo è specificato, lo utilizziamo per il nome file
                    returnValue = Path.Combine(Path.GetTempPath(), returnValue & ext)
                Else
                    ' Se nessun dato è stato specificato utilizziamo la tecnica precedentemente utilizzata:
                    ' GetTempFileName
                    returnValue = Path.GetTempFileName() & ext
                End If
            End If
        Catch ex As Exception
            ' Any exception while building the name ends up here. The timestamp name has 18
            ' digits, from the year down to ten-thousandths of a second.
            If Not GlobalVars.PDFFolder = Nothing AndAlso IO.Directory.Exists(GlobalVars.PDFFolder) Then
                ' Se il return value non è riuscito ad essere valorizzato utilizziamo il timestamp in ogni caso
                returnValue = Path.Combine(GlobalVars.PDFFolder, Date.Now.ToString("yyyyMMddHHmmssffff") & ext)
            Else
                ' Se il meccanismo principale ha prodotto un errore utilizziamo la tecnica precedentemente utilizzata:
                ' GetTempFileName
                returnValue = Path.GetTempFileName() & ext
            End If
        End Try

        ' Only a path is returned here: the folder and timestamp names are not created as files,
        ' and MakePrint creates the file when it opens the stream.
        Return returnValue
    End Function
End Module

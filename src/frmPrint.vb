' Prints a one-page patient risk report on A4 or A5 paper. Each button sets the shared Stampa_A4
' and Stampa_A5 flags, runs a print routine that shows the print dialog and calls Print, then
' closes the form. Print raises PrintPage synchronously, so the flags must be set before it. The
' PrintPage handler reads them to pick a layout, draws the whole page from shared values (name,
' age, risk figures, text blocks, footer) with a running vertical cursor, and ends the job after
' one page.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System

''' <summary>
''' The form owns one print document. Its page settings persist for the life of the form instance,
''' because StampaA4 never resets what StampaA5 assigns.
''' </summary>
Friend Class frmPrint
    ''' <summary>
    ''' WithEvents lets document_PrintPage attach to this document with a Handles clause. The same
    ''' instance is handed to the print dialog, so the dialog's printer choice lands in
    ''' docToPrint.PrinterSettings.
    ''' </summary>
    Dim WithEvents docToPrint As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Built up by StampaA5 and assigned as the document's default page settings; margins are in
    ''' hundredths of an inch.
    ''' </summary>
    Dim SettaggiPagina As New System.Drawing.Printing.PageSettings
    ''' <summary>
    ''' Paper size object that StampaA5 tags as A5 and attaches to SettaggiPagina.
    ''' </summary>
    Dim FormatoPag As New System.Drawing.Printing.PaperSize


    ''' <summary>
    ''' The dialog is shown first and the A5 settings are applied afterwards, so they take effect
    ''' for the Print call and not inside the dialog.
    ''' </summary>
    Private Sub StampaA5()

        ' The handler always sets HasMorePages to False, so a chosen page range still yields a
        ' single page.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        ' Binding the document lets the dialog write the user's printer selection into
        ' docToPrint.PrinterSettings before the settings are copied below.
        PrintDialog1.Document = docToPrint


        ' ********************adatta la pagina al formato A5************************


        Dim r1 As DialogResult = PrintDialog1.ShowDialog


        ' *************************************************************************

        'separa i formati tra A4 e A5
        FormatoPag.RawKind = PaperKind.A5
        ' RawKind carries the A5 kind; the name is only the label shown for this size.
        FormatoPag.PaperName = "A5"
        ' The paper size only reaches the document when SettaggiPagina is assigned to
        ' DefaultPageSettings below.
        SettaggiPagina.PaperSize = FormatoPag

        '    imposto i bordi della pagina (Sinistra, Sopra, Sotto, Destra)
        SettaggiPagina.Margins.Left = 50
        ' In hundredths of an inch: 50 is half an inch on three sides, and the bottom margin of 30
        ' is smaller to leave room for the footer drawn at the bottom margin line.
        SettaggiPagina.Margins.Top = 50
        SettaggiPagina.Margins.Bottom = 30
        SettaggiPagina.Margins.Right = 50

        ' Copies the printer settings (possibly changed in the dialog) so the page settings refer
        ' to the selected printer before they become the document's defaults.
        SettaggiPagina.PrinterSettings = docToPrint.PrinterSettings
        ' From here on, every PrintPage call gets MarginBounds computed from these margins and
        ' paper size.
        docToPrint.DefaultPageSettings = SettaggiPagina


        ' Reads the printable area from the page settings just assigned, so the values depend on
        ' the printer copied in above.
        FormatoPag.Height = CInt(docToPrint.DefaultPageSettings.PrintableArea.Height)
        FormatoPag.Width = CInt(docToPrint.DefaultPageSettings.PrintableArea.Width)

        ' Cancel skips printing, but the A5 settings assigned above stay on the document.
        If r1 = System.Windows.Forms.DialogResult.OK Then
            ' Print runs synchronously and raises PrintPage, which takes the A5 branch because
            ' btnA5_Click has already set the flags.
            docToPrint.Print()

        End If

        ' *************************************************************************

    End Sub

    ''' <summary>
    ''' Unlike StampaA5, it sets no paper size or margins, so the document keeps its current page
    ''' settings, which are A5 if StampaA5 ran earlier on this instance.
    ''' </summary>
    Private Sub StampaA4()

        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        ' Binds the same document so the dialog's printer choice applies to this print.
        PrintDialog1.Document = docToPrint

        ' *************************************************************************

        Dim r1 As DialogResult = PrintDialog1.ShowDialog

        ' Only an OK result prints; the handler then takes the A4 branch.
        If r1 = System.Windows.Forms.DialogResult.OK Then
            docToPrint.Print()

        End If

        ' *************************************************************************

    End Sub

    ''' <summary>
    ''' Draws the whole report on one page. Both layout branches move a cursor (sngTopMargin) down
    ''' from the top margin in steps of lineheight = 15. If neither flag is True, nothing is drawn
    ''' and a blank page is emitted.
    ''' </summary>
    Private Sub document_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles docToPrint.PrintPage

        'DEFINISCE IL FORMATO DI PAGINA IN BASE AL TIPO DI CARTA SELEZIONATA

        If Stampa_A4 = True Then
            ' dimensioni foglio

            Dim sngLeftMargin, sngTopMargin, sngBottomMargin As Integer

            ' larghezza riga
            Dim strText, StrTextOut As String
            ' Both strings are reused for every text block drawn below.
            strText = ""
            StrTextOut = ""

            ' formatstring consente di dare la direzione di stampa
            Dim StrFmt As New StringFormat
            Dim StrLine As String
            Dim Font, FontInt, FontHead, FontSign, FontSmall, FontNote, FontFoot As Font
            Dim rectangle As RectangleF
            Dim rectangleObiettivi As RectangleF
            Dim lineheight As Integer
            Dim sngCurLine As Integer
            Dim numchars As Integer
            Dim rectsize As SizeF


            ' Integer copies of the margin rectangle edges; sngTopMargin is advanced as the
            ' vertical cursor.
            sngLeftMargin = e.MarginBounds.Left
            sngTopMargin = e.MarginBounds.Top
            sngBottomMargin = e.MarginBounds.Bottom

            ' The rule is a row of underscores sized to the A4 width; the A5 branch uses a shorter
            ' one.
            StrLine = "_______________________________________________________________________________________________"
            ' Fonts are created on every page call and disposed at the end of the branch.
            FontInt = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point)
            Font = New Font("Times New Roman", 9, FontStyle.Italic, GraphicsUnit.Point)
            FontHead = New Font("Times New Roman", 12, FontStyle.Bold, GraphicsUnit.Point)
            FontSign = New Font("Times New Roman", 10, FontStyle.Regular, GraphicsUnit.Point)
            FontSmall = New Font("Times New Roman", 10, FontStyle.Bold, GraphicsUnit.Point)
            FontNote = New Font("Times New Roman", 10, FontStyle.Italic, GraphicsUnit.Point)
            FontFoot = New Font("Times New Roman", 8, FontStyle.Italic, GraphicsUnit.Point)
            ' Layout area for measuring wrapped text: full margin width by margin height minus one
            ' FontSign line. It is shared by every MeasureString call below.
            rectsize = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - FontSign.GetHeight(e.Graphics))

            ' Word trimming makes MeasureString count only whole words and makes DrawString cut
            ' clipped text at a word boundary.
            StrFmt.Trimming = StringTrimming.Word

            'predispone le righe di titolo e intestazione
            lineheight = 15
            ' Title row, then the cursor drops 20 units: T to T+20.
            strText = IntRiga0 + IntRiga1
            e.Graphics.DrawString(strText, FontInt, Brushes.Black, sngLeftMargin, sngTopMargin)
            sngTopMargin = sngTopMargin + lineheight + 5

            ' Five header lines joined with line breaks.
            strText = IntRiga2 + vbCrLf + IntRiga3 + vbCrLf + IntRiga4 + vbCrLf + IntRiga5 + vbCrLf + IntRiga6
            e.Graphics.DrawString(strText, Font, Brushes.Black, sngLeftMargin, sngTopMargin)
            ' Reserves eight line heights for the five header lines: T+20 becomes T+140.
            sngTopMargin = sngTopMargin + lineheight * 8

            ' imposta e stampa la linea di separazione

            strText = StrLine
            ' Separator, then the name row at T+160, the second separator at T+171, and the first
            ' wrapped paragraph at T+201.
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight + 5

            strText = "Sig.      " + Nome
            e.Graphics.DrawString(strText, FontHead, Brushes.Black, sngLeftMargin, sngTopMargin)


            ' Moves only 11 units, so the separator sits just under the name.
            sngTopMargin = sngTopMargin + lineheight - 4

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)


            sngTopMargin = sngTopMargin + lineheight * 2

            strText = "Rischio assoluto di eventi cardiovascolari maggiori entro 10 anni secondo il Progetto CUORE dell' Istituto Superiore di Sanità:  "

            ' The layout rectangle reaches the full margin height, but the text placed in it is
            ' first cut to what fits in rectsize.
            rectangle = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, e.MarginBounds.Height)


            ' numchars receives how many characters of strText fit in rectsize with word trimming;
            ' sngCurLine receives the line count and is not used afterwards.
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            ' Keeps only the measured prefix; for an empty string numchars is 0 and an empty
            ' string is drawn.
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Four line heights (60 units) leave room for the wrapped paragraph; the value row
            ' lands at T+261.
            sngTopMargin = sngTopMargin + lineheight * 4

            strText = "Attuale:"
            e.Graphics.DrawString(strText, FontSign, Brushes.Black, sngLeftMargin, sngTopMargin)

            ' Str puts a leading space before non-negative numbers, so a risk of 5 prints as " 5
            ' %".
            strText = Str(RC) + " %"
            ' The x positions 150, 210 and 430 are absolute page coordinates, not offsets from the
            ' left margin.
            e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 150, sngTopMargin)

            'se l'età è inferiore a sessant'anni calcola e scrive nella stampa il rischio proiettato
            'a 60 anni con il metodo appropriato
            If Eta < 60 Then
                ' The projected value appears only when Eta is under 60; otherwise the row shows
                ' the current value alone.
                strText = "Rischio proiettato all' età di 60 anni:  "
                e.Graphics.DrawString(strText, FontSign, Brushes.Black, 210, sngTopMargin)
                strText = Str(RC60) + " %"
                e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 430, sngTopMargin)

            End If

            sngTopMargin = sngTopMargin + lineheight * 2


            ' Normal value and deviation line at T+291, in the note font.
            strText = "(Valori Normali:  " + Str(RCbase) + "  Scostamento dalla norma: " + Str(RCrel) + ")"
            e.Graphics.DrawString(strText, FontNote, Brushes.DarkGreen, sngLeftMargin, sngTopMargin)

            ' Moves only 5 units, so the blue rule at T+296 underlines the note line.
            sngTopMargin = sngTopMargin + (lineheight * 1) - 10
            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Blue, sngLeftMargin, sngTopMargin)
            ' The second section starts at T+321.
            sngTopMargin = sngTopMargin + lineheight + 10
            ' *****************************************************************
            strText = "Rischio  assoluto  di  eventi  cardiovascolari  fatali  entro 10 anni secondo il Progetto SCORE della Società Europea di Cardiologia (ESC):"
            ' Reuses the earlier rectangle and only moves its top edge; width and full margin
            ' height are kept.
            rectangle.Y = sngTopMargin
            ' Measured against the same rectsize, so up to nearly a full page of characters can
            ' pass the cut.
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Three line heights for this paragraph put the value row at T+366.
            sngTopMargin = sngTopMargin + lineheight * 3

            strText = "Attuale:"
            e.Graphics.DrawString(strText, FontSign, Brushes.Black, sngLeftMargin, sngTopMargin)

            strText = Str(RS) + " %"
            e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 150, sngTopMargin)

            'se l'età è inferiore a sessant'anni calcola e scrive nella stampa il rischio proiettato
            'a 60 anni con il metodo appropriato
            If Eta < 60 Then
                strText = "Rischio proiettato all' età di 60 anni:  "
                e.Graphics.DrawString(strText, FontSign, Brushes.Black, 210, sngTopMargin)
                strText = Str(RS60) + " %"
                e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 430, sngTopMargin)
            End If

            ' Normal value line at T+396, then a separator at T+411.
            sngTopMargin = sngTopMargin + lineheight * 2


            strText = "(Valori Normali:  " + Str(RSbase) + "  Scostamento dalla norma: " + Str(RSrel) + ")"
            e.Graphics.DrawString(strText, FontNote, Brushes.DarkGreen, sngLeftMargin, sngTopMargin)


            sngTopMargin = sngTopMargin + lineheight

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)


            'STAMPA IL COMMENTO SULLA VALUTAZIONE E GLI OBIETTIVI TERAPEUTICI
            sngTopMargin = sngTopMargin + lineheight + 5


            ' Heading at T+431, its rule at T+441, and the assessment box starting at T+471.
            strText = "Valutazione del Rischio"
            e.Graphics.DrawString(strText, FontHead, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight - 5

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            'predispone il riquadro per la stampa dei commenti
            sngTopMargin = sngTopMargin + lineheight * 2
            ' The assessment box is 90 units high (6 lines). Text that passes the rectsize cut but
            ' overflows this box is clipped by DrawString.
            rectangle = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, lineheight * 6)

            ' Joins the risk assessment fragments in a fixed order, then a blank line and the
            ' conclusion text.
            strText = ValRiskRS_Base + ValRiskRS_0 + ValRiskRS_1 + ValRiskRS_PA + ValRiskRS_Danno + ValRiskRS_COL + ValRiskRS_LDL + ValRiskRS_GLI + ValRiskRS_Met + vbCrLf + vbCrLf + "CONCLUSIONI: " + txtVal_0
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Steps exactly the box height, so the next rule sits at the box's bottom edge, T+561.
            sngTopMargin = sngTopMargin + lineheight * 6


            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight

            strText = "Obiettivi terapeutici"
            e.Graphics.DrawString(strText, FontHead, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight - 2

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight * 2


            ' Groups the therapy goal fragments by topic, one topic per line break.
            strText = txtOT_PA1 + txtOT_PA2 + txtOT_PA3 + txtOT_PA4 + txtOT_PA5 + vbCrLf + txtOT_COL1 + txtOT_COL2 + txtOT_COL3 + txtOT_COL4 + txtOT_COL5 + vbCrLf + txtOT_GLI1 + txtOT_GLI2 + vbCrLf + txtOT_Met1 + txtOT_Met2 + vbCrLf + txtOT_ASP1 + txtOT_ASP2
            ' The objectives box is 210 units high (14 lines), starting at T+619 in this layout.
            rectangleObiettivi = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, lineheight * 14)
            ' The same measure-then-cut step as above; clipping to the 14-line box happens in
            ' DrawString.
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangleObiettivi, StrFmt)

            ' Steps past the 14-line box: T+619 becomes T+829 for the closing rule, then the
            ' comments heading at T+844 and its rule at T+857.
            sngTopMargin = sngTopMargin + lineheight * 14

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight

            strText = "Commenti e prescrizioni:"
            e.Graphics.DrawString(strText, FontHead, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight - 2

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            ' scrive il pié di pagina
            strText = StrLine
            ' The footer is anchored to the bottom margin, not to the cursor, so it stays in place
            ' however far the body runs.
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngBottomMargin - 20)

            strText = PiediPagina
            ' Offset 180 units from the left margin on A4; the A5 branch uses 80.
            e.Graphics.DrawString(strText, FontFoot, Brushes.Black, sngLeftMargin + 180, sngBottomMargin)


            ' Ends the job after this page whatever page range was chosen.
            e.HasMorePages = False
            ' The fonts and format are released only after the last DrawString that uses them.
            FontInt.Dispose() : Font.Dispose() : FontHead.Dispose() : FontSign.Dispose() : FontSmall.Dispose() : FontNote.Dispose() : FontFoot.Dispose() : StrFmt.Dispose()
        End If

        'DEFINISCE IL FORMATO DI PAGINA IN BASE AL TIPO DI CARTA SELEZIONATA

        If Stampa_A5 = True Then
            ' dimensioni foglio

            Dim sngLeftMargin, sngTopMargin, sngBottomMargin As Integer

            ' larghezza riga
            Dim strText, StrTextOut As String
            ' Same drawing sequence as the A4 branch, with a shorter rule, tighter vertical steps,
            ' a different value column and no comments section.
            strText = ""
            StrTextOut = ""

            ' formatstring consente di dare la direzione di stampa
            Dim StrFmt As New StringFormat
            Dim StrLine As String
            Dim Font, FontInt, FontHead, FontSign, FontSmall, FontNote, FontFoot As Font
            Dim rectangle As RectangleF
            Dim rectangleObiettivi As RectangleF
            Dim lineheight As Integer
            Dim sngCurLine As Integer
            Dim numchars As Integer
            Dim rectsize As SizeF


            ' MarginBounds here reflects the 50/50/50/30 margins and A5 size set by StampaA5.
            sngLeftMargin = e.MarginBounds.Left
            sngTopMargin = e.MarginBounds.Top
            sngBottomMargin = e.MarginBounds.Bottom

            ' Shorter underscore rule for the narrower page.
            StrLine = "________________________________________________________________________"
            FontInt = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point)
            Font = New Font("Times New Roman", 9, FontStyle.Italic, GraphicsUnit.Point)
            FontHead = New Font("Times New Roman", 12, FontStyle.Bold, GraphicsUnit.Point)
            FontSign = New Font("Times New Roman", 10, FontStyle.Regular, GraphicsUnit.Point)
            FontSmall = New Font("Times New Roman", 10, FontStyle.Bold, GraphicsUnit.Point)
            FontNote = New Font("Times New Roman", 10, FontStyle.Italic, GraphicsUnit.Point)
            FontFoot = New Font("Times New Roman", 8, FontStyle.Italic, GraphicsUnit.Point)
            ' Same measuring area rule as A4: margin width by margin height minus one FontSign
            ' line.
            rectsize = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - FontSign.GetHeight(e.Graphics))

            StrFmt.Trimming = StringTrimming.Word

            'predispone le righe di titolo e intestazione
            lineheight = 15
            ' Title at T, header at T+20, first rule at T+95 after five line heights (75 units)
            ' for the five header lines.
            strText = IntRiga0 + IntRiga1
            e.Graphics.DrawString(strText, FontInt, Brushes.Black, sngLeftMargin, sngTopMargin)
            sngTopMargin = sngTopMargin + lineheight + 5

            strText = IntRiga2 + vbCrLf + IntRiga3 + vbCrLf + IntRiga4 + vbCrLf + IntRiga5 + vbCrLf + IntRiga6
            e.Graphics.DrawString(strText, Font, Brushes.Black, sngLeftMargin, sngTopMargin)
            ' 75 units here versus 120 on A4 is the first point where the two layouts diverge.
            sngTopMargin = sngTopMargin + lineheight * 5

            ' imposta e stampa la linea di separazione

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight + 5

            strText = "Sig.      " + Nome
            e.Graphics.DrawString(strText, FontHead, Brushes.Black, sngLeftMargin, sngTopMargin)


            sngTopMargin = sngTopMargin + lineheight - 4

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)


            sngTopMargin = sngTopMargin + lineheight * 2

            strText = "Rischio assoluto di eventi cardiovascolari maggiori entro 10 anni secondo il Progetto CUORE dell' Istituto Superiore di Sanità:  "

            ' The first paragraph starts at T+156, after the name row at T+115 and its rule at
            ' T+126.
            rectangle = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, e.MarginBounds.Height)


            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Three line heights put the value row at T+201.
            sngTopMargin = sngTopMargin + lineheight * 3

            strText = "Attuale:"
            e.Graphics.DrawString(strText, FontSign, Brushes.Black, sngLeftMargin, sngTopMargin)

            strText = Str(RC) + " %"
            ' Value column at x = 110 instead of 150; the projected value columns 210 and 430
            ' match A4.
            e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 110, sngTopMargin)

            'se l'età è inferiore a sessant'anni calcola e scrive nella stampa il rischio proiettato
            'a 60 anni con il metodo appropriato
            If Eta < 60 Then
                strText = "Rischio proiettato all' età di 60 anni:  "
                e.Graphics.DrawString(strText, FontSign, Brushes.Black, 210, sngTopMargin)
                strText = Str(RC60) + " %"
                e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 430, sngTopMargin)

            End If

            sngTopMargin = sngTopMargin + lineheight * 2


            strText = "(Valori Normali:  " + Str(RCbase) + "  Scostamento dalla norma: " + Str(RCrel) + ")"
            e.Graphics.DrawString(strText, FontNote, Brushes.DarkGreen, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + (lineheight * 1) - 10
            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight + 10
            ' *****************************************************************
            strText = "Rischio  assoluto  di  eventi  cardiovascolari  fatali  entro 10 anni secondo il Progetto SCORE della Società Europea di Cardiologia (ESC):"
            ' The second paragraph starts at T+261, after the note line at T+231 and the blue rule
            ' at T+236.
            rectangle.Y = sngTopMargin
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Only two line heights for this paragraph: the value row lands at T+291, and the note
            ' follows at T+321.
            sngTopMargin = sngTopMargin + lineheight * 2

            strText = "Attuale:"
            e.Graphics.DrawString(strText, FontSign, Brushes.Black, sngLeftMargin, sngTopMargin)

            strText = Str(RS) + " %"
            e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 110, sngTopMargin)

            'se l'età è inferiore a sessant'anni calcola e scrive nella stampa il rischio proiettato
            'a 60 anni con il metodo appropriato
            If Eta < 60 Then
                strText = "Rischio proiettato all' età di 60 anni:  "
                e.Graphics.DrawString(strText, FontSign, Brushes.Black, 210, sngTopMargin)
                strText = Str(RS60) + " %"
                e.Graphics.DrawString(strText, FontSmall, Brushes.Red, 430, sngTopMargin)

            End If

            sngTopMargin = sngTopMargin + lineheight * 2


            strText = "(Valori Normali:  " + Str(RSbase) + "  Scostamento dalla norma: " + Str(RSrel) + ")"
            e.Graphics.DrawString(strText, FontNote, Brushes.DarkGreen, sngLeftMargin, sngTopMargin)


            sngTopMargin = sngTopMargin + lineheight

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)


            'STAMPA IL COMMENTO SULLA VALUTAZIONE E GLI OBIETTIVI TERAPEUTICI
            sngTopMargin = sngTopMargin + lineheight + 5


            strText = "Valutazione del Rischio"
            e.Graphics.DrawString(strText, FontHead, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight - 5

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            'predispone il riquadro per la stampa dei commenti
            sngTopMargin = sngTopMargin + lineheight

            ' The assessment box starts at T+381, one line under the heading rule at T+366.
            rectangle = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, lineheight * 6)

            ' Same assessment text as A4, drawn into the 90-unit box.
            strText = ValRiskRS_Base + ValRiskRS_0 + ValRiskRS_1 + ValRiskRS_PA + ValRiskRS_Danno + ValRiskRS_COL + ValRiskRS_LDL + ValRiskRS_GLI + ValRiskRS_Met + vbCrLf + vbCrLf + "CONCLUSIONI: " + txtVal_0
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangle, StrFmt)

            ' Next rule at T+471, heading at T+486, its rule at T+499.
            sngTopMargin = sngTopMargin + lineheight * 6


            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight

            strText = "Obiettivi terapeutici"
            e.Graphics.DrawString(strText, FontHead, Brushes.Blue, sngLeftMargin, sngTopMargin)

            sngTopMargin = sngTopMargin + lineheight - 2

            strText = StrLine
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngTopMargin)

            ' The objectives box starts at T+514 and extends to T+724.
            sngTopMargin = sngTopMargin + lineheight

            ' Same goal fragments and topic line breaks as A4.
            strText = txtOT_PA1 + txtOT_PA2 + txtOT_PA3 + txtOT_PA4 + txtOT_PA5 + vbCrLf + txtOT_COL1 + txtOT_COL2 + txtOT_COL3 + txtOT_COL4 + txtOT_COL5 + vbCrLf + txtOT_GLI1 + txtOT_GLI2 + vbCrLf + txtOT_Met1 + txtOT_Met2 + vbCrLf + txtOT_ASP1 + txtOT_ASP2
            rectangleObiettivi = New RectangleF(sngLeftMargin, sngTopMargin, e.MarginBounds.Width, lineheight * 14)
            e.Graphics.MeasureString(strText, FontSign, rectsize, StrFmt, numchars, sngCurLine)
            StrTextOut = strText.Substring(0, numchars)
            ' No cursor step follows; the A5 page has no comments section.
            e.Graphics.DrawString(StrTextOut, FontSign, Brushes.Black, rectangleObiettivi, StrFmt)
            strText = StrLine
            ' Footer rule 20 units above the bottom margin, as on A4.
            e.Graphics.DrawString(strText, Font, Brushes.Crimson, sngLeftMargin, sngBottomMargin - 20)

            strText = PiediPagina
            ' Footer text starts 80 units in from the left margin.
            e.Graphics.DrawString(strText, FontFoot, Brushes.Black, sngLeftMargin + 80, sngBottomMargin)

            ' A single page, as in the A4 branch.
            e.HasMorePages = False
            ' Same cleanup as the A4 branch.
            FontInt.Dispose() : Font.Dispose() : FontHead.Dispose() : FontSign.Dispose() : FontSmall.Dispose() : FontNote.Dispose() : FontFoot.Dispose() : StrFmt.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Sets the flags before printing because document_PrintPage reads them during the synchronous
    ''' Print call.
    ''' </summary>
    Private Sub btnA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA4.Click

        ' Clearing Stampa_A5 keeps the A5 branch from drawing a second layout on the same page.
        Stampa_A4 = True
        Stampa_A5 = False
        ' Leaves any earlier A5 page settings on the document in place.
        StampaA4()
        ' Closes whether or not the dialog was confirmed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The mirror of btnA4_Click: it selects the A5 branch, then applies A5 paper and margins
    ''' inside StampaA5.
    ''' </summary>
    Private Sub btnA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA5.Click

        Stampa_A4 = False
        Stampa_A5 = True
        ' StampaA5 applies the paper and margins after the dialog and before Print, so the handler
        ' sees the A5 MarginBounds.
        StampaA5()
        Me.Close()


    End Sub
End Class

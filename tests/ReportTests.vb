Imports System.Drawing.Printing
Imports CVDRisk.Module1

''' <summary>The letterhead and the printed report, both behind the licence check.</summary>
Public Class ReportTests
    ''' <summary>
    ''' The letterhead form loads the eight lines of cvdproint in file order, and saving writes them
    ''' back in that order and updates IntRiga2.
    ''' </summary>
    <Fact>
    Public Sub LetterheadLoadsTheEightLinesAndSavesTheEditedOnes()
        Run(Sub()
                Dim lines = IO.File.ReadAllLines(DataFile("cvdproint"))
                ' StartTests shows this button disabled without a licence, so it is enabled by
                ' hand to reach the form.
                Forms.frmChdRisk.cmdIntesta.Enabled = True
                Forms.frmChdRisk.cmdIntesta.PerformClick()
                Dim intesta = Forms.frmIntesta
                Assert.Equal(lines, {intesta.txtTitolo.Text, intesta.lblNomeUtente.Text, intesta.txtRiga2.Text, intesta.txtRiga3.Text, intesta.txtRiga4.Text, intesta.txtRiga5.Text, intesta.txtRiga6.Text, intesta.txtPiediPagina.Text})
                intesta.txtRiga2.Text = "Medico di Medicina Generale"
                intesta.cmdIntesta.PerformClick()
                Assert.False(intesta.Visible)
                lines(2) = "Medico di Medicina Generale"
                Assert.Equal(lines, IO.File.ReadAllLines(DataFile("cvdproint")))
                Assert.Equal(lines(2), IntRiga2)
            End Sub)
    End Sub

    ''' <summary>Draws frmPrint's page with the given flags onto a page image at 100 dots an inch, the unit of the layout; gives its inked pixels.</summary>
    Private Shared Function Page(ByVal size As Size, ByVal margins As Rectangle, ByVal a4 As Boolean, ByVal a5 As Boolean) As Boolean()
        ' The page handler reads these module flags to choose the layout; with both off it draws
        ' nothing, as the last check of the report test shows.
        Stampa_A4 = a4
        Stampa_A5 = a5
        Using image As New Bitmap(size.Width, size.Height)
            ' At 100 dots an inch one pixel is a hundredth of an inch, the unit of the page
            ' bounds, so layout coordinates map straight onto pixels.
            image.SetResolution(100, 100)
            Using g = Graphics.FromImage(image)
                g.Clear(Color.White)
                Dim args As New PrintPageEventArgs(g, margins, New Rectangle(Point.Empty, size), New PageSettings())
                ' The handler is private, so reflection calls it with these arguments and no
                ' printer is involved.
                GetType(CVDRisk.frmPrint).GetMethod("document_PrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.frmPrint, {Nothing, args})
            End Using
            Return Ink(image)
        End Using
    End Function

    Private Shared Function Ink(ByVal image As Bitmap) As Boolean()
        Dim data = image.LockBits(New Rectangle(Point.Empty, image.Size), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
        ' One Integer per pixel fits the locked data exactly, because 32-bit rows have no padding.
        Dim pixels(image.Width * image.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(data.Scan0, pixels, 0, pixels.Length)
        image.UnlockBits(data)
        Return pixels.Select(Function(p) p <> Color.White.ToArgb()).ToArray()
    End Function

    ''' <summary>Whether the page's inked pixels hold the text as drawn at the place given.</summary>
    Private Shared Function Shows(ByVal drawn As Boolean(), ByVal size As Size, ByVal text As String, ByVal style As FontStyle, ByVal points As Single, ByVal place As RectangleF) As Boolean
        ' The expected text is drawn alone on a blank page of the same size, with the same font
        ' and trimming. Every pixel it inks must also be inked on the report. Text that inks
        ' nothing counts as not shown.
        Using expected As New Bitmap(size.Width, size.Height)
            expected.SetResolution(100, 100)
            Using g = Graphics.FromImage(expected), font As New Font("Times New Roman", points, style, GraphicsUnit.Point)
                g.Clear(Color.White)
                g.DrawString(text, font, Brushes.Black, place, New StringFormat With {.Trimming = StringTrimming.Word})
            End Using
            Dim wanted = Ink(expected)
            ' Containment, not equality, is required, because the report page carries much other
            ' text.
            Return wanted.Contains(True) AndAlso Enumerable.Range(0, wanted.Length).All(Function(i) drawn(i) OrElse Not wanted(i))
        End Using
    End Function

    ''' <summary>
    ''' Printing opens frmPrint, whose page is then drawn for A4 (827×1169 with one-inch margins)
    ''' and A5 (583×827 with half-inch margins). Each piece of text must appear at its place.
    ''' </summary>
    <Fact>
    Public Sub ReportPageInTheA4AndA5LayoutsAndNothingWithoutAFlag()
        Run(Sub()
                Dim f = Patient("55", "150", "95", "240", "45", "150")
                f.cmdCalcola.PerformClick()
                f.txtNome.Text = "Mario Rossi"
                f.cmdStampa.Enabled = True
                f.cmdStampa.PerformClick()
                Assert.True(Forms.frmPrint.Visible)
                ' Paper, margins, then where the layout puts letterhead, name, CUORE and SCORE risks, evaluation, goals and, on A4, the comments below the goals box.
                For Each paper In {(New Size(827, 1169), New Rectangle(100, 100, 627, 969), True, {100, 100, 100, 260, 150, 361, 150, 466, 100, 571, 100, 719, 100, 944}),
                                    (New Size(583, 827), New Rectangle(50, 50, 483, 747), False, {50, 50, 50, 165, 110, 251, 110, 341, 50, 431, 50, 564})}
                    Dim report = Page(paper.Item1, paper.Item2, paper.Item3, Not paper.Item3)
                    ' at(n) takes the n-th x,y pair, spans to the right margin and is 90 high. For
                    ' example, A4 at(1) starts at 100,260 and is 727 − 100 = 627 wide.
                    Dim at = Function(n As Integer) New RectangleF(paper.Item4(2 * n), paper.Item4(2 * n + 1), paper.Item2.Right - paper.Item4(2 * n), 90)
                    Assert.True(Shows(report, paper.Item1, IntRiga0 + IntRiga1, FontStyle.Bold Or FontStyle.Italic, 12, at(0)))
                    Assert.True(Shows(report, paper.Item1, "Sig.      Mario Rossi", FontStyle.Bold, 12, at(1)))
                    Assert.True(Shows(report, paper.Item1, " 6.9 %", FontStyle.Bold, 10, at(2)))
                    Assert.True(Shows(report, paper.Item1, " 2.7 %", FontStyle.Bold, 10, at(3)))
                    Assert.True(Shows(report, paper.Item1, "Rischio multifattoriale: moderato. Ipertensione lieve (Grado 1).", FontStyle.Regular, 10, at(4)))
                    Assert.True(Shows(report, paper.Item1, "IPERTENSIONE ARTERIOSA: Modificare lo stile di vita e ripetere", FontStyle.Regular, 10, at(5)))
                    ' A name never entered must not match, so Shows cannot pass on any ink at that
                    ' place.
                    Assert.False(Shows(report, paper.Item1, "Sig.      Mario Verdi", FontStyle.Bold, 12, at(1)))
                    If paper.Item3 Then Assert.True(Shows(report, paper.Item1, "Commenti e prescrizioni:", FontStyle.Bold, 12, at(6)))
                Next
                ' With neither flag set, the A4 page stays entirely white.
                Assert.DoesNotContain(True, Page(New Size(827, 1169), New Rectangle(100, 100, 627, 969), False, False))
            End Sub)
    End Sub
End Class

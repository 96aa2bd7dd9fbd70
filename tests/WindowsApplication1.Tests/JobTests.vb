Imports WindowsApplication1

''' <summary>
''' Each test builds a new FormMain through WithForm, so values set in one test never carry into
''' another. Expected strings such as "0,00" assume a culture that uses a comma as the decimal
''' separator.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub TheTypeOfCantileverSetsItsLoadsAndRedrawsTheFigure()
        WithForm(
            Sub(f)
                ' Ink counts the dark pixels of the painted figure. If the count after the click
                ' were unchanged, the test would fail, whatever happened to the loads.
                Dim balcony As Integer = Ink(f.pctFigura)
                f.rdbCornicione.PerformClick()
                Assert.Equal("0,00", f.txbParapetto.Text)
                Assert.Equal("Coperture", f.cmbVariabile.SelectedItem)
                Assert.NotEqual(balcony, Ink(f.pctFigura))
                ' The slope is set to a nonzero value first, so that its reset to 0 when the
                ' balcony is chosen can be seen.
                f.numInclinazione.Value = 20
                f.rdbBalcone.PerformClick()
                Assert.Equal(0D, f.numInclinazione.Value)
                Assert.Equal("Residenziale", f.cmbVariabile.SelectedItem)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSectionDrawingFollowsTheHeight()
        WithForm(
            Sub(f)
                ' A taller section must give a larger gap between the two edge lines than the
                ' starting one.
                Dim thin As Integer = EdgeDistance(f)
                f.numAltezza.Value = 30
                Assert.True(EdgeDistance(f) > thin, "the edges did not move apart")
            End Sub)
    End Sub

    <Fact>
    Public Sub TheCoverButtonTakesEnvironmentClassAndServiceLife()
        WithForm(
            Sub(f)
                ' Starting from 20 shows that the button overwrites the cover rather than adding
                ' to it. Setting cmbAnni to 100 then raises the result from 45 to 55.
                f.numCopriferro.Value = 20
                f.bttCopriferro.PerformClick()
                Assert.Equal(45D, f.numCopriferro.Value)
                f.cmbAnni.SelectedItem = "100"
                f.bttCopriferro.PerformClick()
                Assert.Equal(55D, f.numCopriferro.Value)
                ' Clearing the selection first lets Text hold a class that is not in the list.
                ' Single requires exactly one dialog, the warning.
                f.cmbCalcestruzzo.SelectedIndex = -1
                f.cmbCalcestruzzo.Text = "C99/99"
                Assert.Equal("Attenzione!|Classe di calcestruzzo non riconosciuta", Dialogs(AddressOf f.bttCopriferro.PerformClick).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheHeightButtonTakesDiameterAndCover()
        WithForm(
            Sub(f)
                f.numDiametro.Value = 12
                f.numCopriferro.Value = 45
                f.bttAltezza.PerformClick()
                Assert.Equal(18D, f.numAltezza.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalcolaGivesTheLoadsCountsTheChecksAndBlanksTheResults()
        WithForm(
            Sub(f)
                ' With the starting inputs, Calcola shows the demo notice and then the count of
                ' failed checks. It leaves every result box in gpbVerifiche at 0,00 and enables
                ' the print and crack-table buttons.
                Dim messages As List(Of String) = Dialogs(AddressOf f.bttCalcola.PerformClick)
                Assert.Equal(2, messages.Count)
                Assert.StartsWith("VERSIONE DEMO LIMITATA|", messages(0))
                Assert.Equal("Attenzione!| 4 verifiche risultano non soddisfatte", messages(1))
                Assert.Equal({5.0, 0.2, 4.0, 2.0, 0.8, 0.0}, {f.txbGmq, f.txbGml, f.txbQkmq, f.txbQkml, f.txbQnmq, f.txbQnml}.Select(Function(box) Math.Round(CDbl(box.Text), 2)))
                Assert.All(f.gpbVerifiche.Controls.OfType(Of TextBox)(), Sub(box) Assert.Equal("0,00", box.Text))
                Assert.True(f.bttStampa.Enabled And f.bttTensioniAcciaiof.Enabled And f.bttTensioniAcciaioqp.Enabled)
                ' An empty altitude makes Calcola fail. Single shows that its failure message
                ' replaces both normal dialogs rather than adding to them.
                f.txbAltitudine.Text = ""
                Assert.StartsWith("Attenzione!|Calcolo non riuscito: ", Dialogs(AddressOf f.bttCalcola.PerformClick).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheCrackTablesGiveDiameterAndSpacing()
        WithForm(
            Sub(f)
                ' Calcola runs first so the crack-table buttons are enabled. With the results
                ' still at 0,00, both tables give 0mm and 0cm.
                Dialogs(AddressOf f.bttCalcola.PerformClick)
                Assert.EndsWith("|Diametro massimo delle barre: 0mm" & vbCrLf & "Spaziatura massima delle barre: 0cm", Dialogs(AddressOf f.bttTensioniAcciaiof.PerformClick).Single())
                ' Only the limit and stress boxes change. A 0,3 limit at 250 gives 12 mm and 15
                ' cm, and the quasi-permanent table at 0,2 and 300 gives 6 mm with 0 cm spacing.
                f.txbFessurefRd.Text = "0,3"
                f.txbTensioneAcciaiof.Text = "250"
                Assert.EndsWith("|Diametro massimo delle barre: 12mm" & vbCrLf & "Spaziatura massima delle barre: 15cm", Dialogs(AddressOf f.bttTensioniAcciaiof.PerformClick).Single())
                f.txbFessureqpRd.Text = "0,2"
                f.txbTensioneAcciaioqp.Text = "300"
                Assert.EndsWith("|Diametro massimo delle barre: 6mm" & vbCrLf & "Spaziatura massima delle barre: 0cm", Dialogs(AddressOf f.bttTensioniAcciaioqp.PerformClick).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub StampaWritesTheReportWithTheProjectDataOnlyWhenAsked()
        WithForm(
            Sub(f)
                ' Calcola runs first, as in the earlier test that finds bttStampa enabled after
                ' it.
                Dialogs(AddressOf f.bttCalcola.PerformClick)
                f.chbDati.Checked = True
                f.txbComune.Text = "Pollenza"
                f.txbCommittente.Text = "Bianchi Srl"
                f.txbOggetto.Text = "Balcone nord"
                Dim report As String = IO.Path.Combine(IO.Path.GetTempPath(), "sbalzi-report.pdf")
                f.SaveFileDialog.FileName = report
                ' With accept set, the save dialog is answered with its accept button, so Stampa
                ' writes to the FileName preset above.
                Dialogs(AddressOf f.bttStampa.PerformClick, accept:=True)
                Using reader As New iTextSharp.text.pdf.PdfReader(report)
                    Assert.Equal(1, reader.NumberOfPages)
                    ' 842 points is the height of an A4 page.
                    Assert.Equal(842.0F, reader.GetPageSize(1).Height, 0)
                    Dim page As String = Text.Encoding.ASCII.GetString(reader.GetPageContent(1))
                    ' Each value ends with ")", so it must close a PDF string literal. Macerata
                    ' and the measures come from the form's starting values.
                    For Each shown In {"Pollenza)", "Bianchi Srl)", "Balcone nord)", "Macerata)", "16,00 cm)", "8,00 mm)", "30,00 cm)", "45,00 mm)"}
                        Assert.Contains(shown, page)
                    Next
                End Using
                f.chbDati.Checked = False
                f.txbAltitudine.Text = ""
                ' The save dialog is recorded too, so Last picks the click handler's failure
                ' message raised by the empty altitude.
                Assert.StartsWith("Attenzione!|Stampa non riuscita: ", Dialogs(AddressOf f.bttStampa.PerformClick, accept:=True).Last())
                f.txbAltitudine.Text = "200"
                ' Printing again overwrites the same file, and with chbDati unchecked the
                ' project-data section must be absent.
                Dialogs(AddressOf f.bttStampa.PerformClick, accept:=True)
                Using reader As New iTextSharp.text.pdf.PdfReader(report)
                    Assert.DoesNotContain("Dati generali", Text.Encoding.ASCII.GetString(reader.GetPageContent(1)))
                End Using
                IO.File.Delete(report)
                ' Without accept, the save dialog is closed as Cancel, so no file may appear.
                Dialogs(AddressOf f.bttStampa.PerformClick)
                Assert.False(IO.File.Exists(report), "a cancelled dialog wrote the report")
            End Sub)
    End Sub

    <Fact>
    Public Sub InserisciDatiEnablesTheProjectData()
        WithForm(
            Sub(f)
                f.chbDati.Checked = True
                Assert.True(f.txbComune.Enabled And f.txbCommittente.Enabled And f.txbOggetto.Enabled)
                f.chbDati.Checked = False
                Assert.False(f.txbComune.Enabled Or f.txbCommittente.Enabled Or f.txbOggetto.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheQuestionMarkShowsTheAboutBox()
        WithForm(
            Sub(f)
                Dim about As String = Dialogs(AddressOf f.bttInformazioni.PerformClick).Single()
                Assert.StartsWith("Informazioni su ", about)
                Assert.Contains("proprietà intellettuale", about)
            End Sub)
    End Sub

    ''' <summary>The dark pixels of the box as painted, inside its border.</summary>
    Private Shared Function DarkPixels(box As PictureBox) As List(Of Point)
        Using drawn As New Bitmap(box.Width, box.Height)
            box.DrawToBitmap(drawn, New Rectangle(Point.Empty, drawn.Size))
            ' A 5-pixel band is skipped on each side to leave out the border. A pixel counts as
            ' dark below brightness 0.5, and a box narrower or shorter than 10 pixels makes Range
            ' throw.
            Return (From x In Enumerable.Range(5, drawn.Width - 10) From y In Enumerable.Range(5, drawn.Height - 10)
                    Where drawn.GetPixel(x, y).GetBrightness() < 0.5 Select New Point(x, y)).ToList()
        End Using
    End Function

    Private Shared Function Ink(box As PictureBox) As Integer
        Return DarkPixels(box).Count
    End Function

    ''' <summary>Rows between the section's two edge lines, read down a column clear of the bars.</summary>
    Private Shared Function EdgeDistance(f As FormMain) As Integer
        ' The column at a fifth of the width must not cross any bar. Its first and last dark rows
        ' are the edge lines, and a column with no dark pixel makes First throw.
        Dim edges As List(Of Integer) = DarkPixels(f.pctSezione).Where(Function(p) p.X = f.pctSezione.Width \ 5).Select(Function(p) p.Y).ToList()
        Return edges.Last() - edges.First()
    End Function

End Class

' Builds an A4 PDF calculation report from the form's current inputs and results, and enables or
' disables the optional client-data text boxes. The print button asks for a file name, then calls
' Stampa under On Error, so any runtime failure lands in one handler. Stampa and that handler
' share the uscita stream, so the handler can close the file if Stampa stops partway. Stampa
' writes metadata and heading lines, draws the 100 cm section with its two reinforcement layers,
' then adds the data paragraphs, and finally closes the document and the stream. The check box
' chbDati both enables the three client text boxes and decides whether Stampa prints their
' paragraph.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub chbDati_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbDati.CheckedChanged

        ' The enabled state follows the check box. Stampa reads the same check box to decide
        ' whether Comune, Committente and Oggetto appear in the report.
        If chbDati.Checked = True Then
            txbCommittente.Enabled = True
            txbComune.Enabled = True
            txbOggetto.Enabled = True
        Else
            txbCommittente.Enabled = False
            txbComune.Enabled = False
            txbOggetto.Enabled = False
        End If

    End Sub


#Region "STAMPA"

    Private Sub bttStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttStampa.Click

        ' A cancelled dialog prints nothing.
        If SaveFileDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        ' Any runtime error inside Stampa jumps to Fine, which closes the report's file and tells
        ' the user. This includes CSng on an empty or non-numeric text box.
        On Error GoTo Fine
        Call Stampa()
        ' Exit Sub keeps the success path from falling through into the Fine handler.
        Exit Sub

Fine:
        ' uscita can still be Nothing here, for instance when the first FileStream could not be
        ' created.
        If uscita IsNot Nothing Then uscita.Close()
        MessageBox.Show("Stampa non riuscita: " & Err.Description, "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ' The report's file, kept here so that Fine can close it when Stampa stops on an error.
    Private uscita As System.IO.FileStream

    ''' <summary>
    ''' Paragraphs are added in reading order, so their order here is the order in the PDF. A
    ''' failing CSng or Format stops the routine before the document is closed.
    ''' </summary>
    Private Sub Stampa()
        'Routine di stampa

        ' step 1: creazione della pagina
        Dim stampato As New Document(PageSize.A4, 36, 36, 36, 36)
        ' step 2:
        ' istanzia uno stream di output verso il quale verrà rivolto il documento
        ' Closing the document flushes this stream but leaves the file open, so it is closed below.
        uscita = New System.IO.FileStream(SaveFileDialog.FileName, IO.FileMode.Create)
        ' GetInstance binds the writer to both the document and the stream. Metadata and
        ' encryption are therefore set on them before stampato.Open() below.
        Dim writer As PdfWriter = PdfWriter.GetInstance(stampato, uscita)

        stampato.AddTitle("File Output ZENLANIX Sbalzi")
        stampato.AddSubject("Verifica sbalzi secondo DM 2008")
        stampato.AddAuthor("Ing. Mario Rossi")
        stampato.AddCreator("ZENLANIX Sbalzi.exe")
        stampato.AddProducer()
        stampato.AddCreationDate()

        ' iText accepts encryption settings only before the document is opened. The permission
        ' flag passed here allows printing.
        writer.SetEncryption(False, "", "", PdfWriter.ALLOW_PRINTING)

        ' step 3: apertura pagina
        stampato.Open()
        stampato.Add(New Paragraph("ZENLANIX SBALZI - Verifica di sbalzi secondo DM 2008 ", FontFactory.GetFont("Helvetica-Bold", 14, iTextSharp.text.Font.UNDERLINE)))
        stampato.Add(New Paragraph("Versione concessa in licenza a VERSIONE DEMO", FontFactory.GetFont("Helvetica", 12)))

        ' Any state other than rdbBalcone checked is reported as cornicione.
        If rdbBalcone.Checked = True Then
            stampato.Add(New Paragraph("Tipologia di sbalzo: balcone", FontFactory.GetFont("Helvetica", 12)))
        Else
            stampato.Add(New Paragraph("Tipologia di sbalzo: cornicione", FontFactory.GetFont("Helvetica", 12)))
        End If

        Dim sTmp As String

        ' The Decimal value is converted to Single and formatted with two decimals, using the
        ' current culture's decimal separator.
        sTmp = "Luce dello sbalzo:   " & Format(CSng(numLuce.Value), "###0.00") & " cm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))


        '===================================
        '----------- Disegni con dimensioni ----------------
        ' Inserire figura base & sezione
        Dim a As Integer, b As PdfContentByte, x As Integer, y As Integer
        Dim altezza As Integer
        Dim scala As Single

        ' The section is drawn as a 250-point square in PDF points measured from the page's
        ' bottom-left corner. Its left edge is at x = 298 and its top edge at 700, so y = 450.
        ' scala = 2.5 maps the section's 100 cm width onto those 250 points.
        a = 250
        altezza = a
        x = 298
        y = 700 - altezza
        scala = a / 100

        ' DirectContent draws at absolute page coordinates, independent of where the text
        ' paragraphs flow.
        b = writer.DirectContent
        b.SetLineWidth(1)

        b.Rectangle(x, y, a, altezza)
        b.Stroke()

        'Linee armatura
        b.Rectangle(x, y + altezza / 2 + numAltezza.Value / 2, a, 0)
        b.Stroke()
        ' Like the line above, this zero-height rectangle is stroked as a horizontal line. The two
        ' lines sit numAltezza / 2 above and below the square's centre line at y + 125.
        b.Rectangle(x, y + altezza / 2 - numAltezza.Value / 2, a, 0)
        b.Stroke()

        'disposizioe armatura
        Dim iFirst As Integer = 0
        Dim I As Integer

        ' Counts how many positions from 0 to 100 fit at the given spacing. With interasse 20 the
        ' loop visits 0, 20, 40, 60, 80 and 100, giving 6.
        For I = 0 To 100 Step CInt(numInterasse.Value)
            iFirst = iFirst + 1
        Next
        ' Centres the bars by splitting the leftover width evenly on both sides. With interasse 30
        ' there are 4 positions, and (100 - 30 * 3) / 2 = 5, so the bars land at 5, 35, 65 and 95.
        iFirst = CInt((100 - numInterasse.Value * (iFirst - 1)) / 2)
        ' When the positions fill the width exactly, the offset comes out as zero. Half a spacing
        ' is then used instead, so with interasse 20 the bars go at 10, 30, 50, 70 and 90.
        If iFirst = 0 Then iFirst = CInt(numInterasse.Value / 2)

        ' Each position gives one bar on each layer, at x + I * scala. Each bar is moved inward
        ' from its line by numCopriferro / 10, and its radius is numDiametro / 10 / 2. The
        ' division by 10 takes the millimetre inputs to the same scale as numAltezza.
        For I = iFirst To 100 Step CInt(numInterasse.Value)
            'cerchio 1
            b.Circle(x + I * scala, y + altezza / 2 + numAltezza.Value / 2 - numCopriferro.Value / 10, CSng(numDiametro.Value / 10 / 2))
            b.Stroke()
            'cerchio 2
            b.Circle(x + I * scala, y + altezza / 2 - numAltezza.Value / 2 + numCopriferro.Value / 10, CSng(numDiametro.Value / 10 / 2))
            b.Stroke()
        Next
        '---------- Fine Disegno sezione -----------


#Region "Stampa dati"
        ' stampa paragrafo con Dati 

        If chbDati.Checked = True Then

            ' A paragraph holding a single space serves as an empty line between sections.
            stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

            stampato.Add(New Paragraph("Dati generali", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))

            sTmp = "Comune:          " & txbComune.Text
            stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

            sTmp = "Committente:   " & txbCommittente.Text
            stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

            sTmp = "Oggetto:           " & txbOggetto.Text
            stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))
        End If

        'stampa dati contesto
        stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

        stampato.Add(New Paragraph("Contesto del sito", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))

        ' The combo boxes are printed as their displayed text, so an empty selection prints an
        ' empty value.
        sTmp = "Provincia:                          " & cmbProvincia.Text
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        ' The "###0." format rounds the altitude to whole metres with no decimals.
        sTmp = "Altitudine:                          " & Format(CSng(txbAltitudine.Text), "###0.") & " m s.l.m."
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Ambiente:                          " & cmbAmbiente.Text
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Esposizione al vento:        " & cmbEsposizione.Text
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

        stampato.Add(New Paragraph("Dati della sezione di calcolo", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))

        ' The base is fixed at 100 cm, the same width the drawing spreads the bars across.
        stampato.Add(New Paragraph("Base:                                100,00 cm", FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Altezza:                             " & Format(CSng(numAltezza.Value), "###0.00") & " cm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Diametro armatura:           " & Format(CSng(numDiametro.Value), "###0.00") & " mm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Interasse armatura:           " & Format(CSng(numInterasse.Value), "###0.00") & " cm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Ricoprimento armatura:    " & Format(CSng(numCopriferro.Value), "###0.00") & " mm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Tipo di calcestruzzo:           " & cmbCalcestruzzo.Text
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Tipo di acciaio:                    " & cmbAcciaio.Text
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

        stampato.Add(New Paragraph("Carichi applicati", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))

        ' Each load line joins two text boxes, a surface value in kN/mq and a linear value in
        ' kN/m. Both must parse as numbers or the whole print fails.
        sTmp = "Carico proprio e portato permanente [G]:  superficiale " & Format(CSng(txbGmq.Text), "###0.00") & " kN/mq    lineare verticale     " & Format(CSng(txbGml.Text), "###0.00") & " kN/m"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Carico variabile di esercizio [Qk]:              superficiale " & Format(CSng(txbQkmq.Text), "###0.00") & " kN/mq     lineare orizzontale " & Format(CSng(txbQkml.Text), "###0.00") & " kN/m"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Carico variabile della neve [Qn]:               superficiale " & Format(CSng(txbQnmq.Text), "###0.00") & " kN/mq     lineare verticale     " & Format(CSng(txbQnml.Text), "###0.00") & " kN/m"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

        stampato.Add(New Paragraph("Verifiche allo Stato Limite Ultimo", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))
        ' Each check line pairs the box ending in Ed with the one ending in Rd, printed as the
        ' acting value beside the resisting value.
        sTmp = "Momento sollecitante:   " & Format(CSng(txbMSLUEd.Text), "###0.00") & " kNm        Momento resistente:   " & Format(CSng(txbMSLURd.Text), "###0.00") & " kNm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Taglio sollecitante:         " & Format(CSng(txbVSLUEd.Text), "###0.00") & " kN          Taglio resistente:         " & Format(CSng(txbVSLURd.Text), "###0.00") & " kN"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        stampato.Add(New Paragraph(" ", FontFactory.GetFont("Helvetica-Bold", 12)))

        stampato.Add(New Paragraph("Verifiche allo Stato Limite di Esercizio", FontFactory.GetFont("Helvetica-Bold", 12, iTextSharp.text.Font.UNDERLINE)))
        ' The slenderness values are printed without a unit, so the trailing string is empty.
        sTmp = "Snellezza sbalzo:                                          " & Format(CSng(txbLambdaEd.Text), "###0.00") & "                   Snellezza limite:               " & Format(CSng(txbLambdaRd.Text), "###0.00") & ""
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Fessure SLE frequente:                             " & Format(CSng(txbFessurefEd.Text), "###0.00") & " mm               Fessurazione limite:        " & Format(CSng(txbFessurefRd.Text), "###0.00") & " mm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Fessure SLE quasi permanente:               " & Format(CSng(txbFessureqpEd.Text), "###0.00") & " mm               Fessurazione limite:         " & Format(CSng(txbFessureqpRd.Text), "###0.00") & " mm"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Tensioni Cls SLE raro:                            " & Format(CSng(txbTensioneClsrEd.Text), "###0.00") & " N/mmq            Tensione limite:           " & Format(CSng(txbTensioneClsrRd.Text), "###0.00") & " N/mmq"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Tensioni Cls SLE quasi permanente:     " & Format(CSng(txbTensioneClsqpEd.Text), "###0.00") & " N/mmq             Tensione limite:           " & Format(CSng(txbTensioneClsqpRd.Text), "###0.00") & " N/mmq"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

        sTmp = "Tensioni Acciaio SLE raro:                   " & Format(CSng(txbTensioneAcciaiorEd.Text), "###0.00") & " N/mmq           Tensione limite:          " & Format(CSng(txbTensioneAcciaiorRd.Text), "###0.00") & " N/mmq"
        stampato.Add(New Paragraph(sTmp, FontFactory.GetFont("Helvetica", 12)))

#End Region

        ' close the document
        stampato.Close()
        ' This close is reached only when every step above succeeded. On any error, Fine closes
        ' the stream instead.
        uscita.Close()

    End Sub

#End Region


End Class

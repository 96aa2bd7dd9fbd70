' Looks up the largest bar diameter (mm) and bar spacing (cm) allowed for a given steel stress and
' crack-width limit when cracking is checked without direct calculation, and shows both in a
' message box. Two button handlers run the same three-table lookup: one reads the pair of text
' boxes ending in "f", the other the pair ending in "qp". They share no state beyond the form's
' controls, so either can run in any order. A third handler shows a fixed information dialog.
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub bttTensioniAcciaiof_Click(sender As Object, e As EventArgs) Handles bttTensioniAcciaiof.Click

        ' Both results are Integers, so they start at 0. If no branch below assigns them, the
        ' message reports 0 mm and 0 cm.
        Dim dMaxf, sMaxf As Integer
        ' The text is converted implicitly to Double using the current culture. Non-numeric text
        ' raises a conversion exception before any lookup runs.
        Dim tensAcciaio As Double = txbTensioneAcciaiof.Text
        Dim dFess As Double = txbFessurefRd.Text
        ' The crack width is matched by exact equality against 0.4, 0.3 and 0.2. Any other value,
        ' such as 0.25, matches no case, so both results stay 0.
        Select Case dFess
            Case 0.4
                ' The cases are tried from the top, so the first upper bound that holds wins. For
                ' example, tensAcciaio = 250 fails 160, 200 and 240 and stops at 280, giving 16 mm
                ' and 20 cm. Negative values land in the first row. The bounds must stay in
                ' ascending order.
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxf = 40 'mm
                        sMaxf = 30 'cm
                    Case Is <= 200
                        dMaxf = 32 'mm
                        sMaxf = 30 'cm
                    Case Is <= 240
                        dMaxf = 20 'mm
                        sMaxf = 25 'cm
                    Case Is <= 280
                        dMaxf = 16 'mm
                        sMaxf = 20 'cm
                    Case Is <= 320
                        dMaxf = 12 'mm
                        sMaxf = 15 'cm
                    Case Is <= 360
                        dMaxf = 10 'mm
                        sMaxf = 10 'cm
                    Case Else
                        dMaxf = 0 'mm
                        sMaxf = 0 'cm
                End Select
            ' Example: tensAcciaio = 300 fails the 160, 200, 240 and 280 bounds and stops at 320,
            ' giving 10 mm and 10 cm.
            Case 0.3
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxf = 32 'mm
                        sMaxf = 30 'cm
                    Case Is <= 200
                        dMaxf = 25 'mm
                        sMaxf = 25 'cm
                    Case Is <= 240
                        dMaxf = 16 'mm
                        sMaxf = 20 'cm
                    Case Is <= 280
                        dMaxf = 12 'mm
                        sMaxf = 15 'cm
                    Case Is <= 320
                        dMaxf = 10 'mm
                        sMaxf = 10 'cm
                    Case Is <= 360
                        dMaxf = 8 'mm
                        sMaxf = 5 'cm
                    Case Else
                        dMaxf = 0 'mm
                        sMaxf = 0 'cm
                End Select
            ' This is the tightest table. At 280 the limits are already 8 mm and 5 cm, and the 320
            ' row returns 6 mm with 0 cm. The 360 row and Case Else both give 0.
            Case 0.2
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxf = 25 'mm
                        sMaxf = 20 'cm
                    Case Is <= 200
                        dMaxf = 16 'mm
                        sMaxf = 15 'cm
                    Case Is <= 240
                        dMaxf = 12 'mm
                        sMaxf = 10 'cm
                    Case Is <= 280
                        dMaxf = 8 'mm
                        sMaxf = 5 'cm
                    Case Is <= 320
                        dMaxf = 6 'mm
                        sMaxf = 0 'cm
                    Case Is <= 360
                        dMaxf = 0 'mm
                        sMaxf = 0 'cm
                    Case Else
                        dMaxf = 0 'mm
                        sMaxf = 0 'cm
                End Select
        End Select
        ' Format with an empty format string writes the integer in plain general form. Chr(13) +
        ' Chr(10) puts the spacing on its own line.
        MessageBox.Show("Diametro massimo delle barre: " + Format(dMaxf, "") + "mm" + Chr(13) + Chr(10) + _
                             "Spaziatura massima delle barre: " + Format(sMaxf, "") + "cm", _
                             "Verifica della fessurazione senza calcolo diretto", _
                             MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Runs the same lookup as the handler above, with identical tables, but reads the
    ''' quasi-permanent text boxes. A table value changed in one handler must be changed in the
    ''' other, or the two buttons will disagree for the same inputs.
    ''' </summary>
    Private Sub bttTensioniAcciaioqp_Click(sender As Object, e As EventArgs) Handles bttTensioniAcciaioqp.Click

        Dim dMaxqp, sMaxqp As Integer
        ' As in the other handler, the text is converted implicitly, so non-numeric input throws
        ' here.
        Dim tensAcciaio As Double = txbTensioneAcciaioqp.Text
        Dim dFess As Double = txbFessureqpRd.Text
        ' Crack widths other than exactly 0.4, 0.3 or 0.2 leave both results at 0.
        Select Case dFess
            Case 0.4
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxqp = 40 'mm
                        sMaxqp = 30 'cm
                    Case Is <= 200
                        dMaxqp = 32 'mm
                        sMaxqp = 30 'cm
                    Case Is <= 240
                        dMaxqp = 20 'mm
                        sMaxqp = 25 'cm
                    Case Is <= 280
                        dMaxqp = 16 'mm
                        sMaxqp = 20 'cm
                    Case Is <= 320
                        dMaxqp = 12 'mm
                        sMaxqp = 15 'cm
                    Case Is <= 360
                        dMaxqp = 10 'mm
                        sMaxqp = 10 'cm
                    Case Else
                        dMaxqp = 0 'mm
                        sMaxqp = 0 'cm
                End Select
            ' Example: tensAcciaio = 190 passes the 200 bound, giving 25 mm and 25 cm.
            Case 0.3
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxqp = 32 'mm
                        sMaxqp = 30 'cm
                    Case Is <= 200
                        dMaxqp = 25 'mm
                        sMaxqp = 25 'cm
                    Case Is <= 240
                        dMaxqp = 16 'mm
                        sMaxqp = 20 'cm
                    Case Is <= 280
                        dMaxqp = 12 'mm
                        sMaxqp = 15 'cm
                    Case Is <= 320
                        dMaxqp = 10 'mm
                        sMaxqp = 10 'cm
                    Case Is <= 360
                        dMaxqp = 8 'mm
                        sMaxqp = 5 'cm
                    Case Else
                        dMaxqp = 0 'mm
                        sMaxqp = 0 'cm
                End Select
            ' Example: tensAcciaio = 150 stops at the first row, giving 25 mm and 20 cm.
            Case 0.2
                Select Case tensAcciaio
                    Case Is <= 160
                        dMaxqp = 25 'mm
                        sMaxqp = 20 'cm
                    Case Is <= 200
                        dMaxqp = 16 'mm
                        sMaxqp = 15 'cm
                    Case Is <= 240
                        dMaxqp = 12 'mm
                        sMaxqp = 10 'cm
                    Case Is <= 280
                        dMaxqp = 8 'mm
                        sMaxqp = 5 'cm
                    Case Is <= 320
                        dMaxqp = 6 'mm
                        sMaxqp = 0 'cm
                    Case Is <= 360
                        dMaxqp = 0 'mm
                        sMaxqp = 0 'cm
                    Case Else
                        dMaxqp = 0 'mm
                        sMaxqp = 0 'cm
                End Select
        End Select
        ' The message text and caption match the other handler, so the dialog alone does not show
        ' which pair of inputs was used.
        MessageBox.Show("Diametro massimo delle barre: " + Format(dMaxqp, "") + "mm" + Chr(13) + Chr(10) + _
                             "Spaziatura massima delle barre: " + Format(sMaxqp, "") + "cm", _
                             "Verifica della fessurazione senza calcolo diretto", _
                             MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Reads no input and changes no state. It only shows a fixed dialog whose lines are joined
    ''' with Chr(13) + Chr(10) breaks.
    ''' </summary>
    Private Sub bttInformazioni_Click(sender As Object, e As EventArgs) Handles bttInformazioni.Click
        MessageBox.Show("ZENLANIX Sbalzi è una proprietà intellettuale esclusiva di     " + Chr(13) + Chr(10) + Chr(13) + Chr(10) + _
                        "                  Ing. Mario Bianchi" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + _
                        "per aggiornamenti, assistenza tecnica e novità," + Chr(13) + Chr(10) + _
                        "visita il sito www.studio-tecnico.example oppure" + Chr(13) + Chr(10) + _
                        "invia una mail a info@studio-tecnico.example" + Chr(13) + Chr(10), _
                        "Informazioni su ZENLANIX Sbalzi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class

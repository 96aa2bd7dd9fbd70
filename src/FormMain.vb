' Draws two schematic views on picture boxes and fills two numeric inputs from other selections on
' the form. pctFigura shows one of two outlines chosen by rdbBalcone, and pctSezione shows a
' section band with top and bottom rows of circles spaced by numInterasse. Each paint handler
' rebuilds its drawing from the current control values, so the change handlers only call Refresh.
' The two buttons write computed values into numCopriferro and numAltezza, whose ValueChanged
' handlers then repaint the section.
Imports System.Drawing.Drawing2D

Partial Friend Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub pctFigura_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctFigura.Paint

        Dim Tratteggio As New Pen(Color.Black)
        Tratteggio.DashStyle = Drawing2D.DashStyle.Dash

        ' The box is split into a 20 by 20 grid and every coordinate below is a whole number of
        ' cells; for a 400 by 300 box a cell is 20 by 15, so 3 * Larghezza lands at 60 pixels.
        Dim Larghezza As Single = CSng(pctFigura.Width / 20)
        Dim Altezza As Single = CSng(pctFigura.Height / 20)

        ' When rdbBalcone is off, the outline is seven lines instead of four rectangles.
        If rdbBalcone.Checked = True Then
            e.Graphics.DrawRectangle(Pens.Black, 3 * Larghezza, 11 * Altezza, 14 * Larghezza, 2 * Altezza)
            e.Graphics.DrawRectangle(Pens.Black, 3 * Larghezza, 13 * Altezza, 3 * Larghezza, 4 * Altezza)
            e.Graphics.DrawRectangle(Pens.Black, 3 * Larghezza, 3 * Altezza, 3 * Larghezza, 8 * Altezza)
            e.Graphics.DrawRectangle(Pens.Black, 16 * Larghezza, 5 * Altezza, Larghezza, 6 * Altezza)
        Else
            e.Graphics.DrawLine(Pens.Black, 3 * Larghezza, 3 * Altezza, 17 * Larghezza, 10 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 16 * Larghezza, 12 * Altezza, 17 * Larghezza, 10 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 3 * Larghezza, 3 * Altezza, 2 * Larghezza, 5 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 2 * Larghezza, 5 * Altezza, 16 * Larghezza, 12 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 4 * Larghezza, 6 * Altezza, 4 * Larghezza, 17 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 8 * Larghezza, 8 * Altezza, 8 * Larghezza, 17 * Altezza)
            e.Graphics.DrawLine(Pens.Black, 4 * Larghezza, 17 * Altezza, 8 * Larghezza, 17 * Altezza)

        End If
        Tratteggio.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the section edges centred on row 50 and numAltezza apart, then one top and one bottom
    ''' circle at each bar position.
    ''' </summary>
    Private Sub pctSezione_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctSezione.Paint

        Dim Tratteggio As New Pen(Color.Black)
        Tratteggio.DashStyle = Drawing2D.DashStyle.Dash

        Dim i As Integer

        ' A 100 by 100 grid is used here, so control values are read directly as grid units.
        Dim Larghezza As Single = CSng(pctFigura.Width / 100)
        Dim Altezza As Single = CSng(pctFigura.Height / 100)

        'bordi sezione
        e.Graphics.DrawLine(Pens.Black, 0, CSng((100 - numAltezza.Value) / 2) * Altezza, 100 * Larghezza, CSng((100 - numAltezza.Value) / 2) * Altezza)
        e.Graphics.DrawLine(Pens.Black, 0, CSng((100 + numAltezza.Value) / 2) * Altezza, 100 * Larghezza, CSng((100 + numAltezza.Value) / 2) * Altezza)


        'Calcola quante barre entrano nella sezione
        Dim A As Integer
        Dim n As Integer = 0
        ' Counts the positions 0, s, 2s... up to 100 for spacing s; for s = 30 these are 0, 30,
        ' 60, 90, so n = 4.
        For i = 0 To 100 Step CInt(numInterasse.Value)
            n = n + 1
        Next i
        ' A is half the space left after n - 1 spacings: (100 - 30 * 3) / 2 = 5, giving bars at 5,
        ' 35, 65, 95.
        A = CInt(((100 - (numInterasse.Value * (n - 1))) / 2))
        'centra la staffatura
        If A = 0 Then
            ' When the spacing divides 100 exactly the leftover is zero; for s = 20, n = 6 and A
            ' becomes 10, giving bars at 10, 30, 50, 70, 90.
            A = CInt(numInterasse.Value / 2)
        End If
        'Disegna le barre
        For i = A To 100 Step CInt(numInterasse.Value)
            ' The cover, divided by 10 to match the scale of numAltezza, sets the top
            ' bar row in from the upper edge. The ellipse starts at i, so each bar extends to the
            ' right of its position.
            e.Graphics.DrawEllipse(Pens.Black, i * Larghezza, CSng(50 - (numAltezza.Value / 2) + (numCopriferro.Value / 10)) * Altezza, CSng(numDiametro.Value / 10) * Larghezza, CSng(numDiametro.Value / 10) * Altezza)
            ' Subtracting cover plus diameter from the lower edge puts the circle's far side the
            ' cover in from it; with height 30, cover 45 and diameter 16 the edge is at 65 and the
            ' circle spans 58.9 to 60.5.
            e.Graphics.DrawEllipse(Pens.Black, i * Larghezza, CSng(50 + (numAltezza.Value / 2) - ((numCopriferro.Value + numDiametro.Value) / 10)) * Altezza, CSng(numDiametro.Value / 10) * Larghezza, CSng(numDiametro.Value / 10) * Altezza)
        Next i
        Tratteggio.Dispose()


    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so the Else branch sets defaults for
    ''' the other choice.
    ''' </summary>
    Private Sub rdbBalcone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbBalcone.CheckedChanged
        pctFigura.Refresh()
        If rdbBalcone.Checked = True Then
            numInclinazione.Value = 0
            cmbVariabile.SelectedItem = "Residenziale"
        Else
            txbParapetto.Text = "0,00"
            cmbVariabile.SelectedItem = "Coperture"
        End If
    End Sub

    ''' <summary>
    ''' Defaults are chosen by item text, so each applies only if its combo list holds that exact
    ''' string.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbProvincia.SelectedItem = "Macerata"

        cmbEsposizione.SelectedItem = "Normale"

        cmbCalcestruzzo.SelectedItem = "C25/30"

        cmbAcciaio.SelectedItem = "B450C"

        cmbAmbiente.SelectedItem = "Aggressivo"

        cmbAnni.SelectedItem = "50"

        cmbVariabile.SelectedItem = "Residenziale"

    End Sub

    ''' <summary>
    ''' Maps the concrete class and environment to a base cover, adds 10 for a service life of 100
    ''' or more and a further 10 in every case, then writes the total to numCopriferro.
    ''' </summary>
    Private Sub bttCopriferro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttCopriferro.Click
        Dim AnniVita As Integer
        Dim ClasseAmbientale As Integer
        Dim ClasseCalcestruzzo As Integer

        ' An unrecognized class leaves ClasseCalcestruzzo at 0 after the warning, which falls into
        ' the lowest band of the selected environment.
        Select Case cmbCalcestruzzo.SelectedItem
            Case "C20/25"
                ClasseCalcestruzzo = 20
            Case "C25/30"
                ClasseCalcestruzzo = 25
            Case "C28/35"
                ClasseCalcestruzzo = 28
            Case "C32/40"
                ClasseCalcestruzzo = 32
            Case "C35/45"
                ClasseCalcestruzzo = 35
            Case "C40/50"
                ClasseCalcestruzzo = 40
            Case "C45/55"
                ClasseCalcestruzzo = 45
            Case Else
                MessageBox.Show("Classe di calcestruzzo non riconosciuta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' Each environment has three bands whose thresholds rise with severity; C25/30 with
        ' "Aggressivo" is below 28 and gives 35.
        Select Case cmbAmbiente.SelectedItem
            Case "Ordinario"
                If ClasseCalcestruzzo < 25 Then
                    ClasseAmbientale = 25
                ElseIf ClasseCalcestruzzo >= 35 Then
                    ClasseAmbientale = 15
                Else
                    ClasseAmbientale = 20
                End If
            Case "Aggressivo"
                If ClasseCalcestruzzo < 28 Then
                    ClasseAmbientale = 35
                ElseIf ClasseCalcestruzzo >= 40 Then
                    ClasseAmbientale = 25
                Else
                    ClasseAmbientale = 30
                End If
            Case "Molto aggressivo"
                If ClasseCalcestruzzo < 35 Then
                    ClasseAmbientale = 45
                ElseIf ClasseCalcestruzzo >= 45 Then
                    ClasseAmbientale = 35
                Else
                    ClasseAmbientale = 40
                End If
            ' After this warning ClasseAmbientale stays 0, so the result is 10, or 20 for a long
            ' service life.
            Case Else
                MessageBox.Show("Classe ambientale non riconosciuta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' CInt needs cmbAnni's text to be numeric; other text raises an exception here.
        AnniVita = CInt(cmbAnni.Text)

        ' With the form defaults (C25/30, Aggressivo, 50 years) this step adds nothing and the
        ' total is 35 + 10 = 45.
        If AnniVita >= 100 Then
            ClasseAmbientale = ClasseAmbientale + 10
        End If

        'Calcolo copriferro strutture in condizioni difficili
        ClasseAmbientale = ClasseAmbientale + 10

        'Dichiara il risultato
        numCopriferro.Value = ClasseAmbientale

    End Sub
    ''' <summary>
    ''' These four handlers only refresh, because pctSezione_Paint reads all four controls on every
    ''' paint.
    ''' </summary>
    Private Sub numAltezza_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAltezza.ValueChanged
        pctSezione.Refresh()
    End Sub
    Private Sub numInterasse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numInterasse.ValueChanged
        pctSezione.Refresh()
    End Sub
    Private Sub numDiametro_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDiametro.ValueChanged
        pctSezione.Refresh()
    End Sub
    Private Sub numCopriferro_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCopriferro.ValueChanged
        pctSezione.Refresh()
    End Sub

    ''' <summary>
    ''' With diameter 16 and cover 45 the formula gives (64 + 90 + 37) / 10 = 19.1, which CInt
    ''' rounds to 19.
    ''' </summary>
    Private Sub bttAltezza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttAltezza.Click
        Dim ValoreAltezza As Integer

        ''metodo degli sforzi ammissibili
        ValoreAltezza = CInt(((4 * numDiametro.Value) + (2 * numCopriferro.Value) + 37) / 10)

        ' This raises numAltezza.ValueChanged, which repaints the section; NumericUpDown throws if
        ' the value lies outside its Minimum to Maximum range.
        numAltezza.Value = ValoreAltezza
    End Sub
End Class

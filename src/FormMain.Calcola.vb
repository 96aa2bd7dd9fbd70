' Checks a reinforced concrete cantilever slab strip 1000 mm wide, set up as a balcony or a
' cornice, against ultimate and service limits taken from the form's inputs. Loads are written
' into text boxes and then read back as numbers, so later steps use the displayed values and the
' order of steps matters. The ultimate moment and shear demands are computed first. The resisting
' moment comes from a neutral-axis search, and the shear capacity, slenderness, cracked-section
' stresses and crack widths follow. Failed checks are counted, all result boxes are blanked with a
' warning, the count is reported and the print buttons are enabled.
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text and numbers are converted implicitly throughout, so any non-numeric entry raises an
    ''' error and jumps to Fine before the result buttons are enabled.
    ''' </summary>
    Private Sub bttCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttCalcola.Click

        'Variabili utili al calcolo 
        Dim primo, secondo As Double
        Dim bTentativo, areaTese, areaBarre As Double
        Dim forzaCls, distFessure, altezzaUtile, bStaffaggio, EB, epsDiff, dTese, dComp As Double
        Dim classeCls, resTrazione As Double
        Dim gMl, gMq As Double
        Dim controllo As Integer
        Dim inerzia, bNeve, aux As Double
        Dim momentoTentativo As Object
        Dim momentoEserc, sforzoNormale As Double
        Dim equilibrio As Object
        Dim rho, rhoEff As Double
        Dim psi0Var, psi1Var, psi2Var As Double
        Dim psi0Neve, psi1Neve, psi2Neve As Double
        Dim qkMl, qkMq, qnMl, qnMq As Double
        Dim caricoNeve As Double
        Dim tensCls, sigmaCp, tensAcciaio As Double
        Dim Vrd1, Vrd As Double
        Dim yComp, forzaTese, forzaComp As Double

        ' Any runtime error, such as an empty or non-numeric entry in a text box, jumps to Fine,
        ' which tells the user and ends the calculation there.
        On Error GoTo Fine

        'Azione permanente strutturale
        txbGmq.Text = numAltezza.Value / 100 * 25 + txbPermanente.Text
        ' The line above adds self-weight to the extra permanent load: thickness in cm divided by
        ' 100 and multiplied by 25, so 20 cm adds 5. The parapet value is copied unchanged and
        ' later acts at the free end, multiplied by the span in metres.
        txbGml.Text = txbParapetto.Text

        'Carico accidentale uniformemente distribuito
        If rdbBalcone.Checked = True Then
            ' For a balcony, the imposed load is fixed at 4 per unit area and 2 per unit length;
            ' otherwise it is 0.5 and 0.
            txbQkmq.Text = 4
            txbQkml.Text = 2
        Else
            txbQkmq.Text = 0.5
            txbQkml.Text = 0
        End If

        'Carico accidentale dovuto alla neve
        Select Case cmbProvincia.SelectedItem
            ' Each group of provinces has a flat value up to 200 m and a value that grows with the
            ' square of the altitude above that. For example, Torino at 928 m gives 1.39 × (1 +
            ' (928/728)²) ≈ 3.65.
            Case "Aosta", "Belluno", "Bergamo", "Biella", "Bolzano", "Brescia", "Como", "Cuneo", "Lecco", "Pordenone", "Sondrio", "Torino", "Trento", "Udine", "Verbania", "Vercelli", "Vicenza"
                If txbAltitudine.Text > 200 Then
                    caricoNeve = 1.39 * (1 + (txbAltitudine.Text / 728) ^ 2)
                Else
                    caricoNeve = 1.5
                End If
            Case "Alessandria", "Ancona", "Asti", "Bologna", "Cremona", "Forlì-Cesena", "Lodi", "Milano", "Modena", "Novara", "Parma", "Pavia", "Pesaro e Urbino", "Piacenza", "Ravenna", "Reggio Emilia", "Rimini", "Treviso", "Varese"
                If txbAltitudine.Text > 200 Then
                    caricoNeve = 1.35 * (1 + (txbAltitudine.Text / 602) ^ 2)
                Else
                    caricoNeve = 1.5
                End If
            Case "Arezzo", "Ascoli Piceno", "Bari", "Campobasso", "Chieti", "Ferrara", "Firenze", "Foggia", "Genova", "Gorizia", "Imperia", "Isernia", "La Spezia", "Lucca", "Macerata", "Mantova", "Massa Carrara", "Padova", "Perugia", "Pescara", "Pistoia", "Prato", "Rovigo", "Savona", "Teramo", "Trieste", "Venezia", "Verona"
                If txbAltitudine.Text > 200 Then
                    caricoNeve = 0.85 * (1 + (txbAltitudine.Text / 481) ^ 2)
                Else
                    caricoNeve = 1
                End If
            Case "Agrigento", "Avellino", "Benevento", "Brindisi", "Cagliari", "Caltanisetta", "Carbonia-Iglesias", "Caserta", "Catania", "Catanzaro", "Cosenza", "Crotone", "Enna", "Frosinone", "Grosseto", "L'Aquila", "Latina", "Lecce", "Livorno", "Matera", "Medio Campidano", "Messina", "Napoli", "Nuoro", "Ogliastra", "Olbia Tempio", "Oristano", "Palermo", "Pisa", "Potenza", "Ragusa", "Reggio Calabria", "Rieti", "Roma", "Salerno", "Sassari", "Siena", "Siracusa", "Taranto", "Terni", "Trapani", "Vibo Valentia", "Viterbo"
                If txbAltitudine.Text > 200 Then
                    caricoNeve = 0.51 * (1 + (txbAltitudine.Text / 481) ^ 2)
                Else
                    caricoNeve = 0.6
                End If

            ' An unlisted province leaves caricoNeve at its initial 0, so after the warning the
            ' calculation goes on with no snow.
            Case Else
                MessageBox.Show("Provincia sconosciuta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
        ' The value is divided by the factor for 0.98 and multiplied by the same expression for
        ' the chosen years. With 50 years, 1 − 1/50 = 0.98, so the two cancel and the value is
        ' unchanged.
        caricoNeve = caricoNeve / (0.273 * (1.0 - 0.5 * Math.Log(-Math.Log(0.98))))
        caricoNeve = caricoNeve * (0.273 * (1 - 0.5 * Math.Log(-Math.Log((1 - 1 / cmbAnni.SelectedItem)))))
        ' Only "Battuta" and "Riparata" change the value; "Normale" and an unrecognised entry
        ' leave it as it is, the latter after a warning.
        Select Case cmbEsposizione.SelectedItem
            Case "Battuta"
                caricoNeve = caricoNeve * 0.9
            Case "Normale"
            Case "Riparata"
                caricoNeve = caricoNeve * 1.1
            Case Else
                MessageBox.Show("Esposizione ai venti non corretta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
        ' Up to 30° the factor is 0.8; between 30° and 60° it falls linearly, so 45° gives 0.8 ×
        ' 15/30 = 0.4; from 60° on the snow load is zero.
        Select Case numInclinazione.Value
            Case Is <= 30
                caricoNeve = caricoNeve * 0.8
            Case Is < 60
                caricoNeve = caricoNeve * 0.8 * (60 - numInclinazione.Value) / 30
            Case Else
                caricoNeve = 0
        End Select
        txbQnmq.Text = caricoNeve

        'Il carico nelle mensole è presente soltanto se l'edificio è sopra gli 800 metri
        If rdbCornicione.Checked = True Then

            ' Above 800 m, bNeve = 9/caricoNeve, capped at caricoNeve. With caricoNeve = 3, bNeve
            ' = 3 and the line load is 3 × 9 / 3 = 9. With zero snow the Double division gives
            ' Infinity, the cap sets bNeve to 0 and the line load is 0.
            If txbAltitudine.Text > 800 Then
                bNeve = 3 / (caricoNeve / 3)
                If bNeve > caricoNeve / 3 * 3 Then bNeve = caricoNeve / 3 * 3

                txbQnml.Text = bNeve * caricoNeve ^ 2 / 3
            Else
                txbQnml.Text = 0
            End If

        Else
            txbQnml.Text = 0
        End If


        'L'utente sceglie la categoria di carico accidentale, inseriendola nella tendina. 
        'Se l'utente sbaglia viene visualizzato un messaggio di errore.

        Select Case cmbVariabile.SelectedItem
            ' Combination factors for the imposed-load category. An unrecognised category warns
            ' and leaves all three at 0, the same as "Coperture".
            Case "Residenziale"
                psi0Var = 0.7
                psi1Var = 0.5
                psi2Var = 0.3
            Case "Uffici"
                psi0Var = 0.7
                psi1Var = 0.5
                psi2Var = 0.3
            Case "Affollamento"
                psi0Var = 0.7
                psi1Var = 0.7
                psi2Var = 0.6
            Case "Commerciale"
                psi0Var = 0.7
                psi1Var = 0.7
                psi2Var = 0.6
            Case "Coperture"
                psi0Var = 0.0
                psi1Var = 0.0
                psi2Var = 0.0
            Case Else
                MessageBox.Show("Categoria di azione variabile non contemplata dal programma", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' The snow combination factors switch to the higher set only above 1000 m.
        If txbAltitudine.Text > 1000 Then
            psi0Neve = 0.7
            psi1Neve = 0.5
            psi2Neve = 0.2
        Else
            psi0Neve = 0.5
            psi1Neve = 0.2
            psi2Neve = 0
        End If

        '-----------------------------
        'trasferimento dati da textbox a valore numerico
        '------------------------------------
        gMq = txbGmq.Text
        ' Reading the boxes back converts their text into Doubles, so these values match what the
        ' user sees in the text boxes.
        gMl = txbGml.Text
        qkMq = txbQkmq.Text
        qkMl = txbQkml.Text
        qnMq = txbQnmq.Text
        qnMl = txbQnml.Text

        If rdbBalcone.Checked = True Then
            ' Balcony ultimate demand: permanent loads get 1.3, and the imposed load leads at 1.5
            ' with snow reduced by psi0Neve. The span in cm becomes metres, so the uniform load
            ' gives qL²/2 (150 cm → 1.125 × q). The parapet gives gL at the tip, and qkMl × 1.2 is
            ' added directly as a moment.
            txbMSLUEd.Text = (1.3 * gMq + 1.5 * qkMq + 1.5 * psi0Neve * qnMq) * ((numLuce.Value / 100) ^ 2) / 2 + 1.3 * gMl * (numLuce.Value / 100) + 1.5 * qkMl * 1.2
            txbVSLUEd.Text = (1.3 * gMq + 1.5 * qkMq + 1.5 * psi0Neve * qnMq) * (numLuce.Value / 100) + 1.3 * gMl
        Else
            ' For the cornice, snow leads and the imposed load is reduced by psi0Var; the line
            ' load at the tip is the snow line load qnMl instead of the parapet.
            txbMSLUEd.Text = (1.3 * gMq + 1.5 * qnMq + 1.5 * psi0Var * qkMq) * ((numLuce.Value / 100) ^ 2) / 2 + 1.5 * qnMl * (numLuce.Value / 100)
            txbVSLUEd.Text = (1.3 * gMq + 1.5 * qnMq + 1.5 * psi0Var * qkMq) * (numLuce.Value / 100) + 1.5 * qnMl
        End If

        '------------------------------
        'mmomento e taglio resistente sezione
        '-----------------------------

        If rdbBalcone.Checked = True Then
            ' The balcony case carries a fixed axial force of −3, and the cornice none. The same
            ' value is the target of the equilibrium searches below.
            sforzoNormale = -3
        Else
            sforzoNormale = 0
        End If

        ' Axial stress over a 1000 mm strip with height in mm: N = −3 and h = 20 cm give −3000 /
        ' 200000 = −0.015.
        sigmaCp = sforzoNormale * 1000 / (1000 * numAltezza.Value * 10)

        'scelta qualità del calcestruzzo 


        Select Case cmbCalcestruzzo.SelectedItem

            ' The class name maps to its first strength figure. An unrecognised class warns and
            ' leaves classeCls at 0, which then feeds every formula below.
            Case "C20/25"
                classeCls = 20
            Case "C25/30"
                classeCls = 25
            Case "C28/35"
                classeCls = 28
            Case "C32/40"
                classeCls = 32
            Case "C35/45"
                classeCls = 35
            Case "C40/50"
                classeCls = 40
            Case "C45/55"
                classeCls = 45

            Case Else
                MessageBox.Show("Classe di calcestruzzo non riconosciuta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Select

        'calcolo della resistenza a trazione 
        resTrazione = 0.3 * classeCls ^ (2 / 3)
        'calcolo del modulo elastico 
        EB = 22000 * ((classeCls + 8) / 10) ^ 0.3

        '--------------------------------
        'geometria della sezione 
        '---------------------------------
        'Staffaggio

        bStaffaggio = numCopriferro.Value + 1.5 * numDiametro.Value
        ' Effective depth in mm: h = 20 cm, cover 20 and diameter 10 give bStaffaggio = 35 and
        ' altezzaUtile = 200 − 35 = 165.
        altezzaUtile = numAltezza.Value * 10 - bStaffaggio

        'area armature 
        areaBarre = (100 / numInterasse.Value) * (((numDiametro.Value / 2) ^ 2) * Math.PI)
        ' Bars per metre (100 / spacing in cm) times one bar's area: diameter 10 at 20 cm gives 5
        ' × 78.54 ≈ 392.7. Top and bottom layers are given equal areas.
        areaTese = areaBarre

        'Momento resistente della sezione

        yComp = -1
        ' Raises the compressed depth in 1 mm steps until the axial resultant passes
        ' sforzoNormale. The first pass divides by zero, and the Double infinity pushes both steel
        ' strains into the saturated branch.
        Do
            ' The concrete force uses a stress block 0.8·y deep at 0.85·fck/1.5 over 1000 mm;
            ' compression is positive, and the steel forces share that sign.
            yComp = yComp + 1
            'risultante forze di compressione
            forzaCls = 0.85 * classeCls / 1.5 * (0.8 * yComp) * 1000
            'braccio di leva rispetto al lembo superiore
            dComp = 0.35 - (0.35 / yComp) * bStaffaggio
            'calcolo tensioni acciaio compresso 
            Select Case dComp
                ' Steel strain comes from a linear profile that is 0.35 at the compressed edge and
                ' zero at depth y. Beyond ±0.18633… the force is held at the yield value. Inside,
                ' it grows linearly and meets that value at the threshold, since 391.304347826087
                ' equals 450/1.15.
                Case Is < -0.1863354037267081
                    forzaComp = -areaBarre * 450 / 1.15
                Case Is > 0.1863354037267081
                    forzaComp = areaBarre * 450 / 1.15
                Case Else
                    forzaComp = areaBarre * 391.304347826087 * (dComp / 0.1863354037267081)
            End Select
            'braccio di leva dell'acciaio teso
            dTese = 0.35 - (0.35 / yComp) * altezzaUtile
            'tensioni acciaio teso 
            Select Case dTese
                Case Is < -0.1863354037267081
                    forzaTese = -areaTese * 450 / 1.15
                Case Is > 0.1863354037267081
                    forzaTese = areaTese * 450 / 1.15
                Case Else
                    forzaTese = areaTese * 391.304347826087 * (dTese / 0.1863354037267081)
            End Select

            ' The axial resultant is in kN. The loop ends at the first whole millimetre where it
            ' exceeds sforzoNormale.
            equilibrio = (forzaCls + forzaComp + forzaTese) / 1000
        Loop While equilibrio <= sforzoNormale

        'conferma 

        Do
            ' Steps back by 0.1 mm from the overshoot until the resultant falls below
            ' sforzoNormale again. This leaves yComp within 0.1 mm of balance, on the low side.
            yComp = yComp - 0.1
            'risultante forze di compressione
            forzaCls = 0.85 * classeCls / 1.5 * (0.8 * yComp) * 1000
            'braccio di leva rispetto al lembo superiore
            dComp = 0.35 - (0.35 / yComp) * bStaffaggio
            'calcolo tensioni acciaio compresso 
            Select Case dComp
                Case Is < -0.1863354037267081
                    forzaComp = -areaBarre * 450 / 1.15
                Case Is > 0.1863354037267081
                    forzaComp = areaBarre * 450 / 1.15
                Case Else
                    forzaComp = areaBarre * 391.304347826087 * (dComp / 0.1863354037267081)
            End Select
            'braccio di leva dell'acciaio teso
            dTese = 0.35 - (0.35 / yComp) * altezzaUtile
            'tensioni acciaio teso 
            Select Case dTese
                Case Is < -0.1863354037267081
                    forzaTese = -areaTese * 450 / 1.15
                Case Is > 0.1863354037267081
                    forzaTese = areaTese * 450 / 1.15
                Case Else
                    forzaTese = areaTese * 391.304347826087 * (dTese / 0.1863354037267081)
            End Select

            equilibrio = (forzaCls + forzaComp + forzaTese) / 1000
        Loop While equilibrio >= sforzoNormale

        ' Moments of the three forces about the compressed edge, with the sign flipped, plus the
        ' axial force acting at mid-height; dividing by 10^6 turns N·mm into kN·m.
        txbMSLURd.Text = (-(forzaCls * yComp / 2 + forzaComp * bStaffaggio + forzaTese * altezzaUtile) + sforzoNormale * numAltezza.Value * 10 / 2) / 10 ^ 6
        '-------------
        'Taglio resistente della sezione
        '-------------------------
        'fattore di scala deduttivo 

        aux = 1 + (200 / altezzaUtile) ^ 0.5
        ' The size factor is capped at 2: d = 165 gives 1 + √(200/165) ≈ 2.10, which becomes 2.
        If aux > 2 Then aux = 2
        'percentuale di armatura longitudinale 

        rho = (areaBarre + areaTese) / (1000 * altezzaUtile)
        ' Both layers count in the ratio, capped at 0.02: 2 × 392.7 / 165000 ≈ 0.0048.
        If rho > 0.02 Then rho = 0.02

        'resistenza del calcestruzzo

        Vrd1 = 0.035 * aux ^ 1.5 * classeCls ^ 0.5
        'contributo della pendenza delle bielle 

        Vrd = 0.18 * aux * (100 * rho * classeCls) ^ (1 / 3) / 1.5
        ' The minimum capacity Vrd1 governs whenever it exceeds the reinforcement-based value.
        If Vrd < Vrd1 Then Vrd = Vrd1
        'taglio ultimo da normativa 

        Vrd = (Vrd + 0.15 * sigmaCp) * 1000 * altezzaUtile

        'trasformazione in kN

        txbVSLURd.Text = Vrd / 1000

        '--------------------------------------------------------
        'verifica sulla snellezza dell'elemento 
        '-------------------------------
        'snellezza effettiva 

        txbLambdaEd.Text = numLuce.Value / numAltezza.Value

        ' Starting one above areaBarre makes the first pass test areaBarre itself. Each pass
        ' removes 1 mm² from both layers and repeats the whole-millimetre search. It stops at the
        ' first area whose moment falls below the demand. If the capacity does not exceed the
        ' demand, bTentativo stays at areaBarre + 1.
        bTentativo = areaBarre + 1
        primo = txbMSLURd.Text
        secondo = txbMSLUEd.Text
        If primo > secondo Then
            Do
                bTentativo -= 1
                yComp = -1
                Do
                    yComp = yComp + 1
                    forzaCls = 0.85 * classeCls / 1.5 * (0.8 * yComp) * 1000
                    dComp = 0.35 - (0.35 / yComp) * bStaffaggio
                    Select Case dComp
                        Case Is < -0.1863354037267081
                            forzaComp = -bTentativo * 450 / 1.15
                        Case Is > 0.1863354037267081
                            forzaComp = bTentativo * 450 / 1.15
                        Case Else
                            forzaComp = bTentativo * 391.304347826087 * (dComp / 0.1863354037267081)
                    End Select
                    dTese = 0.35 - (0.35 / yComp) * altezzaUtile
                    Select Case dTese
                        Case Is < -0.1863354037267081
                            forzaTese = -bTentativo * 450 / 1.15
                        Case Is > 0.1863354037267081
                            forzaTese = bTentativo * 450 / 1.15
                        Case Else
                            forzaTese = bTentativo * 391.304347826087 * (dTese / 0.1863354037267081)
                    End Select
                    equilibrio = (forzaCls + forzaComp + forzaTese) / 1000
                Loop While equilibrio <= sforzoNormale
                ' momentoTentativo is an Object, so the loop test compares it with the text of
                ' txbMSLUEd by late binding.
                momentoTentativo = (-(forzaCls * yComp / 2 + forzaComp * bStaffaggio + forzaTese * altezzaUtile) + sforzoNormale * numAltezza.Value * 10 / 2) / 10 ^ 6
            Loop While momentoTentativo >= txbMSLUEd.Text
        End If

        'snellezza resistente 

        rho = (areaBarre + areaTese) / (1000 * numAltezza.Value * 10)
        ' This rho uses the full height instead of the effective depth. The limit is scaled by
        ' areaTese / bTentativo, so the more the provided steel exceeds the reduced area found
        ' above, the higher the limit.
        txbLambdaRd.Text = 0.4 * (11 + 0.0015 * classeCls / rho) * (500 * areaTese / (450 * bTentativo))

        ' Crack-width limits depend on the environment class; an unrecognised class warns and
        ' leaves those boxes unchanged.
        Select Case cmbAmbiente.SelectedItem
            Case "Ordinario"
                txbFessurefRd.Text = 0.4
                txbFessureqpRd.Text = 0.3
            Case "Aggressivo"
                txbFessurefRd.Text = 0.3
                txbFessureqpRd.Text = 0.2
            Case "Molto aggressivo"
                txbFessurefRd.Text = 0.2
                txbFessureqpRd.Text = 0.2
            Case Else
                MessageBox.Show("Classe ambientale non riconosciuta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' Stress limits are 0.6·fck and 0.45·fck for concrete, and a fixed 360 for steel.
        txbTensioneClsrRd.Text = 0.6 * classeCls
        txbTensioneClsqpRd.Text = 0.45 * classeCls
        txbTensioneAcciaiorRd.Text = 360.0

        ' With a modular ratio of 15 and a width of 1000 mm, these three lines evaluate the
        ' closed-form root for the cracked neutral-axis depth. The next three add the concrete
        ' block's inertia to the contribution of each steel layer.
        yComp = areaBarre * numAltezza.Value * 10 / (15 * (areaBarre + areaTese) ^ 2)
        yComp = -1 + (1 + 2000 * yComp) ^ 0.5
        yComp = 15 * ((areaBarre + areaTese) / 1000) * yComp
        inerzia = 1000 / 3 * yComp ^ 3
        inerzia = inerzia + 15 * areaBarre * (numAltezza.Value * 10 - numCopriferro.Value - 1.5 * numDiametro.Value - yComp) ^ 2
        inerzia = inerzia + 15 * areaBarre * (yComp - numCopriferro.Value - 1.5 * numDiametro.Value) ^ 2
        ' The effective tension area is 1000 mm times twice (cover + 1.5 diameters); with cover 20
        ' and diameter 10, that is 70000 mm².
        rhoEff = areaBarre / (1000 * (numCopriferro.Value + 1.5 * numDiametro.Value) * 2)
        distFessure = 3.4 * (numCopriferro.Value + numDiametro.Value) + 0.17 * numDiametro.Value / rhoEff
        ' When the bar spacing in mm exceeds 5 × (cover + 1.5 diameters), the spacing value is
        ' blended with a 1.3·(h − x) term and averaged over the bar spacing.
        If numInterasse.Value * 10 > 5 * (numCopriferro.Value + 1.5 * numDiametro.Value) Then
            distFessure = distFessure * 5 * (numCopriferro.Value + 1.5 * numDiametro.Value) + 1.3 * (numAltezza.Value * 10 - yComp) * (numInterasse.Value * 10 - 5 * (numCopriferro.Value + 1.5 * numDiametro.Value))
            distFessure = distFessure / (numInterasse.Value * 10)
        End If

        If rdbBalcone.Checked = True Then
            ' Characteristic combination with unfactored loads, otherwise built like the ultimate
            ' demand; multiplying by 10^6 turns kN·m into N·mm for the stress formulas.
            momentoEserc = (gMq + qkMq + psi0Neve * qnMq) * ((numLuce.Value / 100) ^ 2) / 2 + gMl * (numLuce.Value / 100) + qkMl * 1.2
        Else
            momentoEserc = (gMq + qnMq + psi0Var * qkMq) * ((numLuce.Value / 100) ^ 2) / 2 + qnMl * (numLuce.Value / 100)
        End If
        momentoEserc = momentoEserc * 1000 * 1000
        ' Steel stress is 15·M·(d − x)/I and concrete stress is M·x/I, using the cracked inertia
        ' found above.
        tensAcciaio = 15 * momentoEserc * (numAltezza.Value * 10 - numCopriferro.Value - 1.5 * numDiametro.Value - yComp) / inerzia
        tensCls = momentoEserc * yComp / inerzia
        txbTensioneAcciaiorEd.Text = tensAcciaio
        txbTensioneClsrEd.Text = tensCls

        If rdbBalcone.Checked = True Then
            ' Frequent combination: only the accompanying actions are reduced, by psi1 for the
            ' leading load and psi2 for the other.
            momentoEserc = (gMq + psi1Var * qkMq + psi2Neve * qnMq) * ((numLuce.Value / 100) ^ 2) / 2 + gMl * (numLuce.Value / 100) + psi1Var * qkMl * 1.2
        Else
            momentoEserc = (gMq + psi1Neve * qnMq + psi2Var * qkMq) * ((numLuce.Value / 100) ^ 2) / 2 + psi1Neve * qnMl * (numLuce.Value / 100)
        End If
        momentoEserc = momentoEserc * 1000 * 1000
        tensAcciaio = 15 * momentoEserc * (numAltezza.Value * 10 - numCopriferro.Value - 1.5 * numDiametro.Value - yComp) / inerzia
        ' The strain difference subtracts the tension-stiffening term with factor 0.6 and Es =
        ' 210000. It is floored at 0.6·σs/Es, and the crack width is this strain times the crack
        ' spacing.
        epsDiff = 0.6 * resTrazione / rhoEff * (1 + 210000 / EB * rhoEff)
        epsDiff = (tensAcciaio - epsDiff) / 210000
        If epsDiff < 0.6 * tensAcciaio / 210000 Then
            epsDiff = 0.6 * tensAcciaio / 210000
        End If
        txbFessurefEd.Text = epsDiff * distFessure
        txbTensioneAcciaiof.Text = tensAcciaio

        If rdbBalcone.Checked = True Then
            ' Quasi-permanent combination: every variable load uses its psi2 factor, and the
            ' tension-stiffening factor drops to 0.4.
            momentoEserc = (gMq + psi2Var * qkMq + psi2Neve * qnMq) * ((numLuce.Value / 100) ^ 2) / 2 + gMl * (numLuce.Value / 100) + psi2Var * qkMl * 1.2
        Else
            momentoEserc = (gMq + psi2Neve * qnMq + psi2Var * qkMq) * ((numLuce.Value / 100) ^ 2) / 2 + psi2Neve * qnMl * (numLuce.Value / 100)
        End If
        momentoEserc = momentoEserc * 1000 * 1000
        tensAcciaio = 15 * momentoEserc * (numAltezza.Value * 10 - numCopriferro.Value - 1.5 * numDiametro.Value - yComp) / inerzia
        epsDiff = 0.4 * resTrazione / rhoEff * (1 + 210000 / EB * rhoEff)
        epsDiff = (tensAcciaio - epsDiff) / 210000
        If epsDiff < 0.6 * tensAcciaio / 210000 Then
            epsDiff = 0.6 * tensAcciaio / 210000
        End If
        txbFessureqpEd.Text = epsDiff * distFessure
        txbTensioneAcciaioqp.Text = tensAcciaio
        tensCls = momentoEserc * yComp / inerzia
        txbTensioneClsqpEd.Text = tensCls

        ' Counts the checks whose demand exceeds its limit, over the eight pairs compared below;
        ' the two frequent-combination steel stresses are not among them.
        controllo = 0
        primo = txbMSLUEd.Text
        secondo = txbMSLURd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbVSLUEd.Text
        secondo = txbVSLURd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbLambdaEd.Text
        secondo = txbLambdaRd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbFessurefEd.Text
        secondo = txbFessurefRd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbFessureqpEd.Text
        secondo = txbFessureqpRd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbTensioneClsrEd.Text
        secondo = txbTensioneClsrRd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbTensioneClsqpEd.Text
        secondo = txbTensioneClsqpRd.Text
        If primo > secondo Then
            controllo += 1
        End If
        primo = txbTensioneAcciaiorEd.Text
        secondo = txbTensioneAcciaiorRd.Text
        If primo > secondo Then
            controllo += 1
        End If

        ' All sixteen result boxes are overwritten after the count, so the count still reflects
        ' the computed values while the boxes only show "0,00".
        txbMSLUEd.Text = "0,00"
        txbMSLURd.Text = "0,00"
        txbVSLUEd.Text = "0,00"
        txbVSLURd.Text = "0,00"
        txbLambdaEd.Text = "0,00"
        txbLambdaRd.Text = "0,00"
        txbFessurefEd.Text = "0,00"
        txbFessurefRd.Text = "0,00"
        txbFessureqpEd.Text = "0,00"
        txbFessureqpRd.Text = "0,00"
        txbTensioneClsrEd.Text = "0,00"
        txbTensioneClsrRd.Text = "0,00"
        txbTensioneClsqpEd.Text = "0,00"
        txbTensioneClsqpRd.Text = "0,00"
        txbTensioneAcciaiorEd.Text = "0,00"
        txbTensioneAcciaiorRd.Text = "0,00"
        MessageBox.Show("                                        Attenzione!" & vbCrLf & vbCrLf & "I risultati sono stati oscurati poichè la versione del software non è licenziata" & vbCrLf & "Per richiedere la versione completa visita il sito www.calcolo-strutture.example" & vbCrLf & "oppure invia una mail all'indirizzo info@calcolo-strutture.example" & vbCrLf, "VERSIONE DEMO LIMITATA", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ' The message is singular for exactly one failed check; Str puts a leading space before
        ' positive counts.
        If controllo > 0 Then
            If controllo = 1 Then
                MessageBox.Show("1 verifica risulta non soddisfatta", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show(Str(controllo) & " verifiche risultano non soddisfatte", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

        ' These buttons are enabled only when the calculation reaches this point; any error skips
        ' to Fine and leaves them as they were.
        bttStampa.Enabled = True
        bttTensioniAcciaiof.Enabled = True
        bttTensioniAcciaioqp.Enabled = True
        Exit Sub

' Err.Description gives the reason for the runtime error that triggered the jump.
Fine:
        MessageBox.Show("Calcolo non riuscito: " & Err.Description, "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

End Class

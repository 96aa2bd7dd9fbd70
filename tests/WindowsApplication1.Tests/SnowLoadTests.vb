Imports WindowsApplication1

''' <summary>
''' Each test reads txbQnmq after Calcola, and the precision argument of Assert.Equal rounds both
''' values to that many decimal places before comparing.
''' </summary>
Public Class SnowLoadTests

    ''' <summary>Picks the province from the list as a user does, by its first letters.</summary>
    Private Shared Sub Choose(f As FormMain, province As String)
        ' FindString returns the first item that starts with the text, or -1 when none does, which
        ' leaves no province selected.
        f.cmbProvincia.SelectedIndex = f.cmbProvincia.FindString(province)
    End Sub

    ''' <summary>Runs Calcola and returns the warnings shown before the demo message.</summary>
    Private Shared Function Warnings(f As FormMain) As List(Of String)
        ' TakeWhile keeps only the dialogs before the first demo notice, so the failed-check count
        ' that follows it is dropped.
        Return Dialogs(AddressOf f.bttCalcola.PerformClick).TakeWhile(Function(m) Not m.StartsWith("VERSIONE DEMO")).ToList()
    End Function

    <Fact>
    Public Sub EachZoneHasItsLoadUpTo200Metres()
        WithForm(
            Sub(f)
                ' Only the province changes, so the starting altitude must be within the 200 m the
                ' name refers to. Each zone must pass without warnings.
                For Each zone In {("Bergamo", 1.2), ("Varese", 1.2), ("Firenze", 0.8), ("Roma", 0.48)}
                    Choose(f, zone.Item1)
                    Assert.Empty(Warnings(f))
                    Assert.Equal(zone.Item2, CDbl(f.txbQnmq.Text), 2)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AboveTheThresholdTheLoadGrowsWithAltitude()
        WithForm(
            Sub(f)
                f.txbAltitudine.Text = "500"
                Warnings(f)
                ' At 500 m the expected value works out to 0.85 × (1 + 1.0395²) × 0.8 ≈ 0.85 ×
                ' 2.0806 × 0.8 ≈ 1.4148, compared to four places.
                Assert.Equal(0.85 * (1 + (500 / 481) ^ 2) * 0.8, CDbl(f.txbQnmq.Text), 4)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExposureAndServiceLifeScaleTheLoad()
        WithForm(
            Sub(f)
                ' The expected 0.72 and 0.88 are 0.9 and 1.1 times 0.8.
                For Each exposure In {("Battuta", 0.72), ("Riparata", 0.88)}
                    f.cmbEsposizione.SelectedItem = exposure.Item1
                    Warnings(f)
                    Assert.Equal(exposure.Item2, CDbl(f.txbQnmq.Text), 4)
                Next
                f.cmbEsposizione.SelectedItem = "Normale"
                f.cmbAnni.SelectedItem = "100"
                Warnings(f)
                ' A 100-year service life with Normale exposure expects 0.8946, about 1.118 times
                ' 0.8, checked to three places.
                Assert.Equal(0.8946, CDbl(f.txbQnmq.Text), 3)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSlopeHalvesTheLoadAt45DegreesAndClearsItAt60()
        WithForm(
            Sub(f)
                ' At 45 degrees the expected 0.4 is half of 0.8, and at 60 degrees the load must
                ' be exactly zero.
                f.numInclinazione.Value = 45
                Warnings(f)
                Assert.Equal(0.4, CDbl(f.txbQnmq.Text), 4)
                f.numInclinazione.Value = 60
                Warnings(f)
                Assert.Equal(0.0, CDbl(f.txbQnmq.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub ACorniceAbove800MetresGetsALineLoad()
        WithForm(
            Sub(f)
                ' Clicking rdbCornicione first switches to the cornice case. At 1000 m in Aosta
                ' the expected line snow load, 9.63, is three times the 3.21 surface value.
                f.rdbCornicione.PerformClick()
                Choose(f, "Aosta")
                f.txbAltitudine.Text = "1000"
                Warnings(f)
                Assert.Equal({0.5, 0.0, 3.21, 9.63}, {f.txbQkmq, f.txbQkml, f.txbQnmq, f.txbQnml}.Select(Function(box) Math.Round(CDbl(box.Text), 2)))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnUnknownProvinceWarnsAndCalcolaGoesOnWithoutSnow()
        WithForm(
            Sub(f)
                ' An unrecognised province warns before the demo notice, and Calcola still
                ' completes with a snow load of zero.
                f.cmbProvincia.SelectedIndex = -1
                f.cmbProvincia.Text = "Atlantide"
                Dim messages As List(Of String) = Dialogs(AddressOf f.bttCalcola.PerformClick)
                Assert.Equal("Attenzione!|Provincia sconosciuta", messages(0))
                Assert.StartsWith("VERSIONE DEMO LIMITATA|", messages(1))
                Assert.Equal(0.0, CDbl(f.txbQnmq.Text))
            End Sub)
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

#Region "Variabili grafiche"
    ''''''''''''''''''''''''''''''''''''''''''''''''
    'Dichiarazione variabili grafiche
    ''''''''''''''''''''''''''''''''''''''''''''''''
    Friend WithEvents grbTipoSbalzo As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCornicione As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBalcone As System.Windows.Forms.RadioButton
    Friend WithEvents pctFigura As System.Windows.Forms.PictureBox
    Friend WithEvents pctSezione As System.Windows.Forms.PictureBox
    Friend WithEvents grbNeve As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents txbAltitudine As System.Windows.Forms.TextBox
    Friend WithEvents lblAltitudine As System.Windows.Forms.Label
    Friend WithEvents lblProvincia As System.Windows.Forms.Label
    Friend WithEvents lblEsposizione As System.Windows.Forms.Label
    Friend WithEvents gpbDatiGenerali As System.Windows.Forms.GroupBox
    Friend WithEvents txbOggetto As System.Windows.Forms.TextBox
    Friend WithEvents txbCommittente As System.Windows.Forms.TextBox
    Friend WithEvents txbComune As System.Windows.Forms.TextBox
    Friend WithEvents lblOggetto As System.Windows.Forms.Label
    Friend WithEvents lblCommittente As System.Windows.Forms.Label
    Friend WithEvents lblComune As System.Windows.Forms.Label
    Friend WithEvents lblAnni As System.Windows.Forms.Label
    Friend WithEvents cmbAnni As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEsposizione As System.Windows.Forms.ComboBox
    Friend WithEvents txbAccumulo As System.Windows.Forms.TextBox
    Friend WithEvents lblAccumulo As System.Windows.Forms.Label
    Friend WithEvents grbGeometria As System.Windows.Forms.GroupBox
    Friend WithEvents numLuce As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLuce As System.Windows.Forms.Label
    Friend WithEvents numInclinazione As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInclinazione As System.Windows.Forms.Label
    Friend WithEvents tltAiuto As System.Windows.Forms.ToolTip
    Friend WithEvents grbSezione As System.Windows.Forms.GroupBox
    Friend WithEvents numInterasse As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInterasse As System.Windows.Forms.Label
    Friend WithEvents numDiametro As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDiametro As System.Windows.Forms.Label
    Friend WithEvents numAltezza As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAltezza As System.Windows.Forms.Label
    Friend WithEvents numCopriferro As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCopriferro As System.Windows.Forms.Label
    Friend WithEvents gpBMateriali As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCalcestruzzo As System.Windows.Forms.ComboBox
    Friend WithEvents lblCalcestruzzo As System.Windows.Forms.Label
    Friend WithEvents cmbAcciaio As System.Windows.Forms.ComboBox
    Friend WithEvents lblAcciaio As System.Windows.Forms.Label
    Friend WithEvents cmbAmbiente As System.Windows.Forms.ComboBox
    Friend WithEvents lblAmbiente As System.Windows.Forms.Label
    Friend WithEvents bttCopriferro As System.Windows.Forms.Button
    Friend WithEvents gpbCarichi As System.Windows.Forms.GroupBox
    Friend WithEvents txbPermanente As System.Windows.Forms.TextBox
    Friend WithEvents txbParapetto As System.Windows.Forms.TextBox
    Friend WithEvents lblParapetto As System.Windows.Forms.Label
    Friend WithEvents lblPermanente As System.Windows.Forms.Label
    Friend WithEvents cmbVariabile As System.Windows.Forms.ComboBox
    Friend WithEvents lblVariabile As System.Windows.Forms.Label
    Friend WithEvents bttAltezza As System.Windows.Forms.Button
    Friend WithEvents grbSchemaCarichi As System.Windows.Forms.GroupBox
    Friend WithEvents lblQn As System.Windows.Forms.Label
    Friend WithEvents lblQk As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents bttCalcola As System.Windows.Forms.Button
    Friend WithEvents bttStampa As System.Windows.Forms.Button
    Friend WithEvents lblGml As System.Windows.Forms.Label
    Friend WithEvents lblGmq As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txbGmq As System.Windows.Forms.TextBox
    Friend WithEvents txbGml As System.Windows.Forms.TextBox
    Friend WithEvents txbQnml As System.Windows.Forms.TextBox
    Friend WithEvents txbQkml As System.Windows.Forms.TextBox
    Friend WithEvents txbQnmq As System.Windows.Forms.TextBox
    Friend WithEvents lblQnml As System.Windows.Forms.Label
    Friend WithEvents lblQnmq As System.Windows.Forms.Label
    Friend WithEvents txbQkmq As System.Windows.Forms.TextBox
    Friend WithEvents lblQkml As System.Windows.Forms.Label
    Friend WithEvents lblQkmq As System.Windows.Forms.Label
    Friend WithEvents gpbVerifiche As System.Windows.Forms.GroupBox
    Friend WithEvents txbVSLURd As System.Windows.Forms.TextBox
    Friend WithEvents txbMSLURd As System.Windows.Forms.TextBox
    Friend WithEvents txbVSLUEd As System.Windows.Forms.TextBox
    Friend WithEvents lblVRd As System.Windows.Forms.Label
    Friend WithEvents lblVEd As System.Windows.Forms.Label
    Friend WithEvents txbMSLUEd As System.Windows.Forms.TextBox
    Friend WithEvents lblMRd As System.Windows.Forms.Label
    Friend WithEvents lblMEd As System.Windows.Forms.Label
    Friend WithEvents lblRd As System.Windows.Forms.Label
    Friend WithEvents lblEd As System.Windows.Forms.Label
    Friend WithEvents lblVSLU As System.Windows.Forms.Label
    Friend WithEvents lblMSLU As System.Windows.Forms.Label
    Friend WithEvents txbLambdaRd As System.Windows.Forms.TextBox
    Friend WithEvents txbLambdaEd As System.Windows.Forms.TextBox
    Friend WithEvents lblLambdaRd As System.Windows.Forms.Label
    Friend WithEvents lblLambdaEd As System.Windows.Forms.Label
    Friend WithEvents lblSnellezza As System.Windows.Forms.Label
    Friend WithEvents txbFessurefRd As System.Windows.Forms.TextBox
    Friend WithEvents txbFessurefEd As System.Windows.Forms.TextBox
    Friend WithEvents lblFessurefRd As System.Windows.Forms.Label
    Friend WithEvents lblFessurefEd As System.Windows.Forms.Label
    Friend WithEvents lblFessuref As System.Windows.Forms.Label
    Friend WithEvents txbFessureqpRd As System.Windows.Forms.TextBox
    Friend WithEvents txbFessureqpEd As System.Windows.Forms.TextBox
    Friend WithEvents lblFessureqpRd As System.Windows.Forms.Label
    Friend WithEvents lblFessureqpEd As System.Windows.Forms.Label
    Friend WithEvents lblFessureqp As System.Windows.Forms.Label
    Friend WithEvents txbTensioneAcciaiorRd As System.Windows.Forms.TextBox
    Friend WithEvents txbTensioneAcciaiorEd As System.Windows.Forms.TextBox
    Friend WithEvents lblTensioneAcciaiorRd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneAcciaiorEd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneAcciaior As System.Windows.Forms.Label
    Friend WithEvents txbTensioneClsqpRd As System.Windows.Forms.TextBox
    Friend WithEvents txbTensioneClsqpEd As System.Windows.Forms.TextBox
    Friend WithEvents lblTensioneClsqpRd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneClsqpEd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneClsqp As System.Windows.Forms.Label
    Friend WithEvents txbTensioneClsrRd As System.Windows.Forms.TextBox
    Friend WithEvents txbTensioneClsrEd As System.Windows.Forms.TextBox
    Friend WithEvents lblTensioneClsrRd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneClsrEd As System.Windows.Forms.Label
    Friend WithEvents lblTensioneClsr As System.Windows.Forms.Label
    Friend WithEvents chbDati As System.Windows.Forms.CheckBox
    Friend WithEvents txbTensioneAcciaiof As System.Windows.Forms.TextBox
    Friend WithEvents lblTensioneAcciaiof As System.Windows.Forms.Label
    Friend WithEvents txbTensioneAcciaioqp As System.Windows.Forms.TextBox
    Friend WithEvents lblTensioneAcciaioqp As System.Windows.Forms.Label
    Friend WithEvents bttTensioniAcciaioqp As System.Windows.Forms.Button
    Friend WithEvents bttTensioniAcciaiof As System.Windows.Forms.Button
    Friend WithEvents bttInformazioni As System.Windows.Forms.Button
#End Region
End Class

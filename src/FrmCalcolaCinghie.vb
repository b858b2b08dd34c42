' Holds the state of a Windows Forms window: its labels, text box, button, menu items, two data
' grids with their columns, a binding source and a typed data set. It also holds a block of
' single-precision values, a data view and a string, one set per form instance. The constructor
' builds the controls through InitializeComponent. The Dispose override releases the designer's
' component container and then hands off to the base form. The numeric fields are Friend, so other
' code in the assembly can read and write them, and nothing here enforces an order in which they
' are filled.
Imports System.Math
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCalcolaCinghie
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is WithEvents, so methods can attach to its events with a Handles clause.
    ''' Each is also Friend, so other code in the assembly can reach it directly. The fields stay
    ''' Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents EtiDiametroMaxDM As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents RisultatiCinghiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetCinghie As CalcoliMeccanici.DataSetCinghie
    Friend WithEvents EtiAngolo2 As System.Windows.Forms.Label
    Friend WithEvents EtiAngolo1 As System.Windows.Forms.Label
    Friend WithEvents CinghiaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceSezioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtPercRappTrasm As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchiviToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnusezioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDiametri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLunghezze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPotenze As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EtiInterasse As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GrdRisultatoRaggruppato As System.Windows.Forms.DataGridView
    Friend WithEvents Sezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Numero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtiNomeTipoCinghia As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents MnuCoefficienti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NumeroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Diametro1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Diametro2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RapportoTrasmCalcolatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeTipoSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceCinghiaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterasseCalcolatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LunghezzaPrimitivaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PotenzaBaseUNI8980 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PotenzaAddizionaleUNI8980 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PotenzaTotale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoeffCL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroCinghie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RapportoRapportiTrasmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RapportoInterassiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMagMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RPM As System.Windows.Forms.DataGridViewTextBoxColumn


#Region "Dichiarazione delle Variabili globali"

    ''' <summary>
    ''' Every value here is a Single, so it carries about seven significant digits, and results
    ''' built from these fields round at that precision unless they are widened to Double first.
    ''' </summary>
    Friend PotenzaCorretta As Single = 0
    Friend PotenzaMotrice As Single = 0
    ''' <summary>
    ''' FattorediServizio starts at 1 while every other numeric field starts at 0. A product that
    ''' includes it therefore leaves the other factor unchanged until it is assigned. Dividing by
    ''' any zero-initialised Single field gives Infinity or NaN rather than raising an exception.
    ''' </summary>
    Friend FattorediServizio As Single = 1
    Friend NumeroGiriMotore As Single = 0
    Friend NUmeroGiriCondotta As Single = 0
    Friend OmegaMotore As Single = 0
    Friend Interasse As Single = 0
    Friend InterasseMinimo As Single = 0
    Friend InterasseMassimo As Single = 0
    Friend PercInterasse As Single = 0
    Friend DeltaInterasse As Single = 0
    Friend DiametroMot As Single = 0
    Friend DiametroCon As Single = 0
    Friend RapportoTrasmissione As Single = 0


    ''' <summary>
    ''' The DataView is created together with the form but has no Table, so it exposes no rows until
    ''' a table is assigned to it. The same instance lives as long as the form.
    ''' </summary>
    Friend DVRisultatiCinghie As New DataView
    Friend SezioneCinghia As String = ""


#End Region

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates and lays out every control and
    ''' component. Until it returns, the WithEvents fields are Nothing, so any setup code added to
    ''' this constructor belongs after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs when disposing the components throws,
        ' so the base form's window handle and resources are released either way.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be gone, so the container is left untouched. The container can
            ' also be Nothing when no component was ever registered in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form make the same split between releasing
            ' managed objects and releasing only unmanaged resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

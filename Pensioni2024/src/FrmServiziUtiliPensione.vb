' Declares the controls of a Windows Forms form as Friend WithEvents fields, so any method of this
' partial class with a Handles clause naming them is wired to their events, and code in the same
' assembly can reach them. It also holds a few private fields for state shared between its
' methods: two strings, a column and row index, and a bitmap.
Imports CNPENSST
Imports GARMETIA

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields may be reassigned at run time, and handlers declared with Handles move
    ''' with the new instance.
    ''' </summary>
    Friend WithEvents MtxtAnni_In As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CkBuo_15 As System.Windows.Forms.CheckBox
    Friend WithEvents CmDAggiorna As System.Windows.Forms.Button
    Friend WithEvents EtiAnniDataCess As System.Windows.Forms.Label
    Friend WithEvents EtiMesiDataCess As System.Windows.Forms.Label
    Friend WithEvents EtiPercDataCess As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EtiPos As System.Windows.Forms.Label
    Friend WithEvents EtiAnniInferioriMinimo As System.Windows.Forms.Label
    Friend WithEvents EtiDataImmissioneEconomica As System.Windows.Forms.Label
    Friend WithEvents CkInserisci As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two radio buttons are only exclusive of each other if they sit in the same container.
    ''' </summary>
    Friend WithEvents OpzDataCessazioneFornita As System.Windows.Forms.RadioButton
    Friend WithEvents OpzDataCessazioneCalcolata As System.Windows.Forms.RadioButton
    Friend WithEvents CmdCalcolatrice As System.Windows.Forms.Button
    ''' <summary>
    ''' StatusBarPanel objects are panels of the older StatusBar control.
    ''' </summary>
    Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CodiceDipende As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents EtiDataCessazioneFornita As System.Windows.Forms.Label
    Friend WithEvents EtiDataCessazioneCalcolata As System.Windows.Forms.Label
    Friend WithEvents CmbMeseCessazioneLavoro As System.Windows.Forms.ComboBox
    Friend WithEvents EtiEtaMesiPensionamento As System.Windows.Forms.Label
    Friend WithEvents EtiEtaAnniPensionamento As System.Windows.Forms.Label
    Friend WithEvents EtiSpiega As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTotPensConCumulo As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTotPensConCumulo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTotPensConCumulo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The DataGridView's cell indexes are zero-based, with -1 used for header positions in its
    ''' event arguments.
    ''' </summary>
    Friend WithEvents GrdDatiUtiliPensione As System.Windows.Forms.DataGridView
    Friend WithEvents CmdStampaQuadro As System.Windows.Forms.Button
    Friend WithEvents EtiTipoDataPensioneAnticipata_Q100 As System.Windows.Forms.Label
    Friend WithEvents ToolTipDatiUtili As System.Windows.Forms.ToolTip
    Friend WithEvents CkBuo_14 As System.Windows.Forms.CheckBox
    Friend WithEvents CkPens_14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CkOrfanoDiGuerra As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' At class level, Dim declares Private fields, visible only inside this class.
    ''' </summary>
    Dim NomeControllo As String
    Dim NomeCorrente As String
    ''' <summary>
    ''' Both Integer fields start at 0 until assigned, so 0 is also a valid index.
    ''' </summary>
    Dim ColonnaCorrente As Integer
    Dim RigaCorrente As Integer
    ''' <summary>
    ''' A Bitmap wraps a GDI+ image and implements IDisposable; the field is Nothing until assigned.
    ''' </summary>
    Private mPrintBitMap As System.Drawing.Bitmap
End Class

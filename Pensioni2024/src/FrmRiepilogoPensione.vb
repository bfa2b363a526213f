<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend WithEvents, so other code in the same assembly can read and
    ''' change it, and any method with a Handles clause on it is hooked up again whenever the field
    ''' is assigned a new control.
    ''' </summary>
    Friend WithEvents EtiAdPersoneAnnuale As System.Windows.Forms.Label
    Friend WithEvents EtiAumentoMensile As System.Windows.Forms.Label
    Friend WithEvents EtiVacanzaMensile As System.Windows.Forms.Label
    Friend WithEvents EtiAumentoAnnuale As System.Windows.Forms.Label
    Friend WithEvents EtiVacanzaAnnuale As System.Windows.Forms.Label
    Friend WithEvents EtiContingenzaMensile As System.Windows.Forms.Label
    Friend WithEvents EtiStipendioMensile As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because Button2 is WithEvents, a method declared with Handles Button2.Click runs on each
    ''' click, and assigning a new Button to the field moves that handler to the new instance.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents EtiContingenzaAnnuale As System.Windows.Forms.Label
    Friend WithEvents EtiStipendioAnnuale As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents EtiStipendio_QuotaAMensile As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents EtiStipendio_QuotaAAnnuale As System.Windows.Forms.Label
    Friend WithEvents EtiStipendio_18Mensile As System.Windows.Forms.Label
    Friend WithEvents EtiStipendio_18Annaule As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a WithEvents DataGridView, this grid's events can be handled through Handles clauses, and
    ''' being Friend lets code outside this class fill or read its rows.
    ''' </summary>
    Friend WithEvents GrdIndiciIstatRivalutato As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These fields are DataGridViewTextBoxColumn, so each cell in them shows and edits its value
    ''' as text, and any numeric value is formatted as a string for display.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoefficienteQuotaB As System.Windows.Forms.DataGridViewTextBoxColumn

    '------------------------------------------variabili inserite---------------------------------------
    Dim FlagStampaTabella As Integer

End Class

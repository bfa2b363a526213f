' Declares the controls of a Windows Forms form: summary labels, save, cancel, delete and print
' buttons, a record navigator toolbar, a text box, and a set of grid text columns. Dispose frees
' the designer's component container first and then hands off to the base Form disposal.
Imports VbClassi

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDirigenti_Stipendi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs when disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects are
            ' left alone. The components field stays Nothing if the form holds no designer
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form.Dispose releases the window handle and disposes the child controls, so this
            ' call is needed on both paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events. Assigning a new
    ''' instance to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents EtiTotale_CompensiAccessori As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents EtiSomma_Base_Contingenza As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdSalva_Nuovo As System.Windows.Forms.Button
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    ''' <summary>
    ''' The navigator and its move, add, delete, position and count items are each kept as separate
    ''' fields, so code can enable, hide or handle any one of them.
    ''' </summary>
    Friend WithEvents BdnImportiStipendiDirigenti As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' This is a toolbar text box declared beside the navigator items.
    ''' </summary>
    Friend WithEvents TstCodiceDipende As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TxtIndennitaReggenza As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each column is a DataGridViewTextBoxColumn, so its cells are shown and edited as text. Being
    ''' Friend fields, they can be reached from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents CodiceLavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroMese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceValuta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioTabellare As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndennitaVacanza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RetribuzionePosizione_Fissa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RetribuzionePosizione_Variabile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RetribuzioneRisultato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdPersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltreVoci_Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleAltriCompensi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensiAccessori As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndennitaReggenza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltriCompensi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totale_Complessivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

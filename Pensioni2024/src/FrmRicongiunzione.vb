<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRicongiunzione
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed months go through CShort into MesiRiscattoRichiesti_Fine92 and trigger a
    ''' recalculation; blank or unreadable text leaves the previous model value in place.
    ''' </summary>
    Friend WithEvents TxtMesiRiscattoRichiesti As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Years counterpart of the months box, feeding AnniRiscattoRichiesti_Fine92; it shares the
    ''' Enter and Ctrl+Enter navigation and the green and blue focus colours with the other input
    ''' boxes.
    ''' </summary>
    Friend WithEvents TxtAnniRiscattoRichiesti As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Shows the instalment amount in the same currency format as the other amounts: format 2 for
    ''' applications dated 1/1/2002 or later, format 0 for earlier ones.
    ''' </summary>
    Friend WithEvents EtiImportoRata As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the salary the model held at the last recalculation, not the masked text, so a
    ''' rejected entry is not reflected here until the next Ricalcola run.
    ''' </summary>
    Friend WithEvents EtiStipLordoDataDomanda As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on the type names are unqualified. They resolve through an import of
    ''' System.Windows.Forms and name the same types as the fully qualified declarations above.
    ''' </summary>
    Friend WithEvents EtiTotaleContributiRiscattoArrotondato As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label28 As Label
    ''' <summary>
    ''' Filled only by copying the text of EtiQuotaPensioneCorrispondente, so it changes only when
    ''' that label is refreshed.
    ''' </summary>
    Friend WithEvents EtiQuotaPensioneCorrispondente1 As Label
    Friend WithEvents EtiImportoTredicesima As Label
    ''' <summary>
    ''' Copy of the coefficient label's text, which is already formatted to 4 decimals.
    ''' </summary>
    Friend WithEvents EtiCoefficienteRiservaMatematica1 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents EtiTotaleContributiRiscatto As Label
    ''' <summary>
    ''' Its formatted text is also copied into EtiStipTotaleLordoDataDomanda1, so that copy must
    ''' follow this label's update.
    ''' </summary>
    Friend WithEvents EtiStipTotaleLordoDataDomanda As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents EtiQuotaPensioneCorrispondente As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label13 As Label
    ''' <summary>
    ''' Receives the 4-decimal rate text of EtiAliquotaPensione with a percent sign appended, so it
    ''' can only be as current as that label.
    ''' </summary>
    Friend WithEvents EtiAliquotaPensione1 As Label
    Friend WithEvents EtiStipTotaleLordoDataDomanda1 As Label
    ''' <summary>
    ''' This field is masked like the salary field, so the same rules on mask literals apply when
    ''' its value is read.
    ''' </summary>
    Friend WithEvents MTxtContributiVersati As MaskedTextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TTpRicongiunzione As ToolTip
    ''' <summary>
    ''' Shows ContributiVersati, which is read from the masked box through CifreDigitate and
    ''' displayed in the currency format chosen by the application date.
    ''' </summary>
    Friend WithEvents EtiContributiVersati As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabQuota_A As TabPage
    Friend WithEvents TabQuota_B As TabPage
    Friend WithEvents TabQuota_C As TabPage
    Friend WithEvents TabRiepilogo As TabPage
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label51 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label97 As Label

    ''' <summary>
    ''' A class-level Dim is Private and is not declared WithEvents, so no Handles clause can attach
    ''' to this object's events.
    ''' </summary>
    Dim C_Ricongiunzione As New ClsCalcoloRicongiunzione_Legge29
End Class

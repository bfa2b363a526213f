<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with no initializer, so it stays Nothing until some code assigns a container, and
    ''' any code that disposes it must test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets a Handles clause anywhere in this partial class bind these labels' events,
    ''' and assigning another Label to one of these fields moves those handlers to the new control.
    ''' Friend lets any code in the same assembly read and set each label directly.
    ''' </summary>
    Friend WithEvents EtiGiorniTotaliClasse01 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniAssegnati As System.Windows.Forms.Label
    Friend WithEvents EtiStipInf02 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents EtiDataProssimoCambio As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniMaturati As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniMaturati As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic names ignore case, so code may refer to this field as EtiGiorniTotaliMaturati,
    ''' and no other member of this class can have a name that differs from it only by case.
    ''' </summary>
    Friend WithEvents EtigiorniTotalimaturati As System.Windows.Forms.Label
    Friend WithEvents EtiDifStipClassi01 As System.Windows.Forms.Label
    Friend WithEvents EtiAdPersonam02 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each label with the 01 suffix is a separate field from the same name without it, as this one
    ''' and EtiGiorniTotaliClasse01 are. Writing the Text of one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents EtiGiorniTotaliClasse As System.Windows.Forms.Label
    Friend WithEvents EtiClassesuccessiva As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiMaturati As System.Windows.Forms.Label
    Friend WithEvents EtiAnzGiorni As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniMaturati01 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents EtiAnzAnni As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniMaturati01 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents EtiAnzMesi As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiMaturati01 As System.Windows.Forms.Label
    Friend WithEvents EtiClasseAssegnata01 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the controls, this field is Private and not WithEvents. A Handles clause cannot bind
    ''' its PrintPage event, so handlers must be attached with AddHandler, and only code inside this
    ''' class can reach it.
    ''' </summary>
    Private StampaCambioMansione As New System.Drawing.Printing.PrintDocument
End Class

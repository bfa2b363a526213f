' Snapshots the form into a bitmap and prints it centred on a landscape page, and refreshes result
' labels after a shared calculation. The print button builds mPrintBitMap and a new PrintDocument,
' and its Print call raises PrintPage, which draws that bitmap. The PrintPage handler therefore
' depends on the click having created the bitmap first.
Imports System.Drawing.Printing
Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    Private Sub AzzeraEtichette()
        EtiEtaMesiPensionamento.Text = ""
        EtiEtaAnniPensionamento.Text = ""

        EtiEtaAnniFineAnno.Text = ""
        EtiEtaMesiFineAnno.Text = ""


        EtiAnni92.Text = ""
        EtiAnni95.Text = ""
        EtiAnni97.Text = ""

        EtiAnniBuon.Text = ""
        EtiAnniPartTime.Text = ""
        EtiAnniDataCess.Text = ""

    End Sub

    ''' <summary>
    ''' WithEvents makes the Handles clause below attach to each new PrintDocument assigned to this
    ''' field.
    ''' </summary>
    Private WithEvents mPrintDocument As PrintDocument

    '---- Invia la stampa
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles CmdStampaQuadro.Click
        'creo un BitMap di stampa
        Dim vRect As Rectangle

        ' The old bitmap is disposed before it is replaced, so repeated prints release its GDI
        ' resources.
        If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
        mPrintBitMap = New Bitmap(Width, Height)
        vRect.Width = Width
        vRect.Height = Height
        ' vRect keeps X and Y at 0, so the whole form is captured at its current outer size.
        DrawToBitmap(mPrintBitMap, vRect)

        'assegno la bitmap di stampa
        If mPrintDocument IsNot Nothing Then mPrintDocument.Dispose()
        mPrintDocument = New PrintDocument

        mPrintDocument.DefaultPageSettings.Landscape = True

        mPrintDocument.Print()
    End Sub
    ' --- Effettua effettivamente la stampa
    Private Sub m_PrintDocument_PrintPage(sender As Object, e As PrintPageEventArgs) _
    Handles mPrintDocument.PrintPage
        Dim x As Integer
        Dim y As Integer
        ' Example: margin X 100, margin width 900 and bitmap width 700 give 100 + 100 = 200; a
        ' bitmap wider than the margins gives an offset left of the margin.
        x = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2
        y = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2
        e.Graphics.DrawImage(mPrintBitMap, x, y)
        ' The snapshot always fits on one page.
        e.HasMorePages = False
    End Sub


    Private Function AggiornaEtichetteFormCor() As Boolean
        Try
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

        Return True
    End Function

    Private Sub AggiornaCaselleTesto(Optional ByVal AggiornaPunto1 As Boolean = True)
        Try
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

        Try
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

    End Sub

    Private Function Ricalcola_Psicro() As Boolean
        Try

            AzzeraEtichette()
            ' When the calculation did not run, its error text is shown and the labels stay
            ' cleared.
            If Not C_CalcoliDatiUtili.CalcoloEffettuato Then
                EtiMsg(C_CalcoliDatiUtili.DatoErrore, 0, MdiFrmBase)
                Return False
            Else
                EtiMsg("", -1, MdiFrmBase)

                AggiornaEtichetteFormCor()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Ricalcola Trasformazione", "")
            Return False
        Finally
        End Try
        ' Reached only on success, because both failure paths return before it.
        DsCalcoli.DatoErrore.Clear()
        Return True
    End Function

End Class

' Builds and drives a grid of years/months/days entry cells for service periods, and binds the
' result labels. CreaCaselleTesto creates cells for rows 2 to 15 and wires their handlers.
' CaricaDatiUtiliPensione copies the values in C_CalcoliDatiUtili into the cells and checkboxes.
' User edits flow back through TxtCella_TextChanged and CambiatoStatoPensBuo into
' C_CalcoliDatiUtili, followed by Ricalcola, and InizializzaBinding links the labels to
' TbDatiUtiliPensione to show the results. Control names of the form prefix_row encode the column
' and row, and the handlers parse them. Focus checks and CkInserisci separate user edits from
' programmatic loads.
Imports CalcoliPensioni_Namespace
Imports VBGeneraleDLL.Pensioni.Costanti

Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates 42 cells (rows 2 to 15, three columns each) and stores them in TxtAnni, TxtMesi and
    ''' TxtGiorni by row. It must run before TxtCella_Down or CaricaDatiUtiliPensione, which depend
    ''' on those arrays and on the cells being children of Quadro_Testi.
    ''' </summary>
    Private Sub CreaCaselleTesto()

        ' Extra vertical gap added to a row so that groups of rows are visually separated. It is
        ' reassigned for every row by the Select Case below.
        Dim DeltaTop As Integer = 0

        Dim DeltaLeft As Integer = 40
        Dim DeltaTopStart As Integer = 19

        Dim I As Integer
        Dim S As Integer

        Dim TextX As Integer = 357
        Dim TextY As Integer = 51
        Dim TextWith As Integer = 37
        Dim TextHeight As Integer = 19

        For I = 2 To 15
            For S = 1 To 3

                Dim nome As String

                If S = 1 Then
                    nome = "TxtAnni"
                ElseIf S = 2 Then
                    nome = "TxtMesi"
                Else
                    nome = "TxtGiorni"
                End If

                ' Groups are row 2 alone, rows 3 to 6, 7 to 9 and 10 to 14, each 3 pixels lower
                ' than the previous group. Row 15 gets a 54-pixel gap that sets it apart.
                Select Case I
                    Case 2
                        DeltaTop = 0
                    Case 3 To 6
                        DeltaTop = 3
                    Case 7 To 9
                        DeltaTop = 6
                    Case 10 To 14
                        DeltaTop = 9
                    Case 15
                        DeltaTop = 54

                End Select

                Dim TxtBox As New TextBox()

                ' Names such as TxtMesi_7 are split on the underscore by every handler to recover
                ' the column prefix and the row.
                TxtBox.Name = nome & "_" & I.ToString
                TxtBox.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                TxtBox.Width = TextWith
                TxtBox.Height = TextHeight
                ' Worked example for row 7, months column: x = 357 + 40*1 = 397 and y = 51 + 19*5
                ' + 6 = 152. Row 15 lands at y = 51 + 247 + 54 = 352.
                TxtBox.Location = New Point(TextX + DeltaLeft * (S - 1), TextY + DeltaTopStart * (I - 2) + DeltaTop)
                TxtBox.BackColor = Color.Blue
                TxtBox.ForeColor = Color.White
                TxtBox.TextAlign = HorizontalAlignment.Right
                TxtBox.BorderStyle = BorderStyle.None
                TxtBox.Text = ""
                ' Multiline lets the explicit 19-pixel height take effect, instead of a height
                ' derived from the font.
                TxtBox.Multiline = True
                ' The Tag holds the row as text, duplicating the suffix of the name.
                TxtBox.Tag = I.ToString

                ' The cell is first added to the form and then reparented to Quadro_Testi, so its
                ' Location ends up relative to that container. CaricaDatiUtiliPensione scans only
                ' Quadro_Testi.Controls.
                Me.Controls.Add(TxtBox)
                If S = 1 Then
                    ' Years and months accept up to 3 characters, while days accept up to 4.
                    TxtBox.MaxLength = 3
                    TxtAnni(I) = TxtBox
                    TxtAnni(I).Parent = Quadro_Testi
                    ' Click is routed to the Enter handler as well, so clicking a cell that
                    ' already has focus still highlights it and updates EtiPos.
                    AddHandler TxtAnni(I).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtAnni(I).Click, AddressOf TxtCella_Enter
                    AddHandler TxtAnni(I).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtAnni(I).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtAnni(I).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtAnni(I).KeyPress, AddressOf TxtCella_KeyPress

                ElseIf S = 2 Then
                    TxtBox.MaxLength = 3
                    TxtMesi(I) = TxtBox
                    TxtMesi(I).Parent = Quadro_Testi
                    AddHandler TxtMesi(I).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtMesi(I).Click, AddressOf TxtCella_Enter
                    AddHandler TxtMesi(I).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtMesi(I).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtMesi(I).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtMesi(I).KeyPress, AddressOf TxtCella_KeyPress
                Else
                    TxtBox.MaxLength = 4
                    TxtGiorni(I) = TxtBox
                    TxtGiorni(I).Parent = Quadro_Testi
                    AddHandler TxtGiorni(I).Enter, AddressOf TxtCella_Enter
                    AddHandler TxtGiorni(I).Click, AddressOf TxtCella_Enter
                    AddHandler TxtGiorni(I).Leave, AddressOf TxtCella_Lascia
                    AddHandler TxtGiorni(I).KeyDown, AddressOf TxtCella_Down
                    AddHandler TxtGiorni(I).TextChanged, AddressOf TxtCella_TextChanged
                    AddHandler TxtGiorni(I).KeyPress, AddressOf TxtCella_KeyPress
                End If
            Next S

        Next I
        ' Repaints the form once, after all cells are in place.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Shows the row of the focused cell in EtiPos, which CmdCalcola_Click later reads, and
    ''' highlights the cell in green.
    ''' </summary>
    Private Sub TxtCella_Enter(sender As Object, e As EventArgs) _
        Handles MtxtGiorni_In.Enter, MtxtMesi_In.Enter, MtxtAnni_In.Enter
        Dim NomeControl As String

        NomeControl = sender.name.ToString

        Dim str = NomeControl.Split("_")

        ' For the MtxtAnni_In family, EtiPos becomes "In". CmdCalcola_Click reads that as 0 and
        ' does nothing.
        EtiPos.Text = str(1)
        sender.backcolor = Color.Green


    End Sub

    ''' <summary>
    ''' Restores the cell colour set by CreaCaselleTesto.
    ''' </summary>
    Private Sub TxtCella_Lascia(sender As Object, e As EventArgs) _
        Handles MtxtGiorni_In.Leave, MtxtMesi_In.Leave, MtxtAnni_In.Leave

        sender.backcolor = Color.Blue
    End Sub
    ''' <summary>
    ''' Keyboard navigation across the grid. Enter and Ctrl+Enter move forward and back, while the
    ''' Down and Up arrows move a whole row.
    ''' </summary>
    Private Sub TxtCella_Down(sender As Object, e As KeyEventArgs) _
        Handles MtxtGiorni_In.KeyDown, MtxtMesi_In.KeyDown, MtxtAnni_In.KeyDown
        Dim NomeControl As String
        NomeControl = CStr(sender.name)
        Dim str = NomeControl.Split("_")

        Dim NomeTXt As String = str(0).ToString
        ' Val turns a non-numeric suffix such as "In" into 0.
        Dim Posizione As Int16 = CShort(Val(str(1)))

        Select Case e.KeyValue

            Case 13

                ' Plain Enter is suppressed so it doesn't reach the multiline box, and focus moves
                ' forward. The last cell (days, row 15) wraps to the first cell (years, row 2).
                If Not e.Control Then
                    e.SuppressKeyPress = True

                    If TxtGiorni(15).Focused Then
                        TxtAnni(2).Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    ' Ctrl+Enter goes backward and wraps the opposite way, from years row 2 to
                    ' days row 15.
                    e.SuppressKeyPress = True
                    If TxtAnni(2).Focused Then
                        TxtGiorni(15).Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If

                End If

            ' Down arrow moves three tab stops forward. That is one row when the tab order runs
            ' across each row's three cells. Row 15 is excluded so the arrow cannot leave the
            ' grid.
            Case 40
                e.SuppressKeyPress = True
                If Posizione < 15 Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            ' Up arrow moves three tab stops backward, and is blocked on row 2, the first row.
            Case 38
                e.SuppressKeyPress = True
                If Posizione > 2 Then
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Filters typed characters. Only digits 0 to 9, backspace, code 24 and '-' (45) pass, and any
    ''' other character is replaced by code 0 so it is dropped.
    ''' </summary>
    Private Sub TxtCella_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles MtxtGiorni_In.KeyPress, MtxtMesi_In.KeyPress, MtxtAnni_In.KeyPress
        Dim key As Short = Asc(e.KeyChar)

        ' Keys.D0 and Keys.D9 equal the codes of '0' (48) and '9' (57). For example, a space (32)
        ' or a letter (above 57) becomes 0.
        If key < Keys.D0 And key <> 24 And key <> Keys.Back And key <> 45 Then key = 0

        If key > Keys.D9 Then key = 0
        ' A leading zero is refused while the cell is empty. Typing "1" then "0" still yields
        ' "10".
        If e.KeyChar = "0" And sender.text.Length = 0 Then key = 0

        e.KeyChar = Chr(key)
    End Sub
    ''' <summary>
    ''' Writes an edited cell back into C_CalcoliDatiUtili. It is attached only by AddHandler in
    ''' CreaCaselleTesto, so it only ever sees cells whose names end in a numeric row.
    ''' </summary>
    Private Sub TxtCella_TextChanged(sender As Object, e As EventArgs)

        ' Text set programmatically, as CaricaDatiUtiliPensione does, is ignored unless
        ' CkInserisci is checked. CmdCalcola_Click checks CkInserisci while its dialogs are open,
        ' so changes made then are still stored.
        If sender.focused = False And Not CkInserisci.Checked Then Exit Sub

        Dim NomeControl As String
        NomeControl = CStr(sender.name)
        Dim Str() = NomeControl.Split("_")
        Dim NomeTXt As String = Str(0).ToString
        Dim Posizione As Int16 = Convert.ToInt16(Str(1))
        Dim sTesto As String

        sTesto = RTrim(sender.text)

        Dim Valore As Integer = 0

        Try
            ' Empty text, a lone "-" or any other non-number throws here and is stored as 0. Four
            ' characters cannot overflow Int16.
            Valore = Convert.ToInt16(sTesto)
        Catch ex As Exception
            Valore = 0
        End Try


        ' The column prefix picks which array of C_CalcoliDatiUtili receives the value at this
        ' row.
        Select Case NomeTXt.ToUpper
            Case "TXTANNI"
                C_CalcoliDatiUtili.Anni(Posizione, True) = Valore
            Case "TXTMESI"
                C_CalcoliDatiUtili.Mesi(Posizione, True) = Valore
            Case "TXTGIORNI"
                C_CalcoliDatiUtili.Giorni(Posizione, True) = Valore
            Case Else
                Return
        End Select

        ' Changes stored through CkInserisci do not recalculate here. CmdCalcola_Click calls
        ' Ricalcola once after its dialog closes.
        If sender.focused = False Then Exit Sub


        Ricalcola()

    End Sub
    ''' <summary>
    ''' Links the result labels to columns of TbDatiUtiliPensione. It should run only once, because
    ''' WinForms throws if the same property of a control is bound twice.
    ''' </summary>
    Private Sub InizializzaBinding()
        MsgBar("Binding Dati Utili Pensione", 0)
        ' Each Try is separate, so a failure in assigning the tables still lets the bindings be
        ' attempted. Within the second Try, the first failing binding skips all the ones after it.
        Try
            C_CalcoliDatiUtili.C_TabellaDatiUtili = CAV_TabellaDatiUtili
            C_DatePensionamento = CAV_DatePensionamento
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Binding", "")
        End Try

        Try
            EtiAnniRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniRuoloPensione")
            EtiMesiRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiRuoloPensione")
            EtiGiorniRuoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniRuoloPensione")

            EtiAnniTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliPensione")
            EtiMesiTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliPensione")
            EtiGiorniTotPens.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliPensione")

            EtiAnniBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliBuonuscita")
            EtiMesiBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliBuonuscita")
            EtiGiorniBuon.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliBuonuscita")


            EtiAnniTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniTotaliPensioneConCumulo")
            EtiMesiTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "MesiTotaliPensioneConCumulo")
            EtiGiorniTotPensConCumulo.DataBindings.Add("Text", TbDatiUtiliPensione, "GiorniTotaliPensioneConCumulo")


            EtiTipoCalcoloPensione.DataBindings.Add("Text", TbDatiUtiliPensione, "TipoCalcoloPensione")

            ' Passing True enables formatting, so a non-string column value is converted for
            ' display rather than failing.
            EtiAnniPensioneFineAnno.DataBindings.Add("Text", TbDatiUtiliPensione, "PensioneAnniFineAnno", True)
            EtiMesiPensioneFIneAnno.DataBindings.Add("Text", TbDatiUtiliPensione, "PensioneMesiFineAnno", True)


            EtiAnniPartTime.DataBindings.Add("Text", TbDatiUtiliPensione, "PartTimeAnni")
            EtiMesiPartTime.DataBindings.Add("Text", TbDatiUtiliPensione, "PartTimeMesi")

            EtiAnni92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Anni")
            EtiMesi92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Mesi")
            ' The "N3" format shows this percentage with three decimals, and "N4" below shows
            ' four.
            EtiPerc92.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine92Perc", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")


            EtiAnni95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Anni")
            EtiMesi95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Mesi")
            EtiPerc95.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine95Perc", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")


            EtiAnni97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Anni")
            Etimesi97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Mesi")
            EtiPerc97.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine97Perc", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")


            EtiAnni2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Anni")
            EtiMesi2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Mesi")
            EtiPerc2011.DataBindings.Add("Text", TbDatiUtiliPensione, "Fine2011Perc", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")


            EtiAnniDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneAnni")
            EtiMesiDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneMesi")
            EtiPercDataCess.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensionePerc", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")

            EtiEtaAnniPensionamento.DataBindings.Add("Text", TbDatiUtiliPensione, "EtaAnniDataPensione")
            EtiEtaMesiPensionamento.DataBindings.Add("Text", TbDatiUtiliPensione, "EtaMesiDataPensione")

            EtiPercContributivo.DataBindings.Add("Text", TbDatiUtiliPensione, "PercentualeContributivo", True, DataSourceUpdateMode.OnValidation, Nothing, "N4")

            EtiAnniBuonuscita.DataBindings.Add("Text", TbDatiUtiliPensione, "AnniUtiliBuonuscita")

            EtiDataPensioneVecchiaia.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneVecchiaia", True)

            EtiDataPensioneAnticipata_Q100.DataBindings.Add("Text", TbDatiUtiliPensione, "DataPensioneAnticipata_Q100", True)
            EtiTipoDataPensioneAnticipata_Q100.DataBindings.Add("Text", TbDatiUtiliPensione, "TipoDataPensioneAnticipata_Q100", True)

        Catch ex As Exception
            MostraErrore(ex, "Inizializza Binding", "")
        End Try


    End Sub
    ''' <summary>
    ''' Copies the values in C_CalcoliDatiUtili into the grid cells and the CkPens and CkBuo
    ''' checkboxes. It returns False if any control name cannot be parsed.
    ''' </summary>
    Private Function CaricaDatiUtiliPensione() As Boolean
        Try
            For Each ctl As Control In Quadro_Testi.Controls
                If TypeOf ctl Is TextBox Then
                    ' Every TextBox in Quadro_Testi must have an underscore in its name. Otherwise
                    ' Str(1) throws, the loop stops, and the function returns False.
                    Dim Str() = ctl.Name.Split("_")
                    Dim NomeTXt As String = Str(0).ToString
                    Dim Pos As Short

                    ' Skips the MtxtAnni_In-style boxes, whose suffix is not a row number.
                    If Str(1) <> "In" Then
                        Pos = Convert.ToInt16(Str(1))

                        Select Case NomeTXt.ToUpper

                            Case "TXTANNI"
                                ' A stored zero is shown as an empty cell, matching the KeyPress
                                ' rule that refuses a leading zero.
                                ctl.Text = ""
                                If C_CalcoliDatiUtili.Anni(Pos, True) <> 0 Then
                                    ctl.Text = C_CalcoliDatiUtili.Anni(Pos, True).ToString
                                End If

                            Case "TXTMESI"
                                ctl.Text = ""
                                If C_CalcoliDatiUtili.Mesi(Pos, True) <> 0 Then
                                    ctl.Text = C_CalcoliDatiUtili.Mesi(Pos, True).ToString
                                End If
                            Case "TXTGIORNI"
                                ctl.Text = ""
                                If C_CalcoliDatiUtili.Giorni(Pos, True) <> 0 Then
                                    ctl.Text = C_CalcoliDatiUtili.Giorni(Pos, True).ToString
                                End If

                            Case Else
                        End Select
                    End If
                End If

                If TypeOf ctl Is CheckBox Then
                    Dim Str() = ctl.Name.Split("_")
                    Dim NomeCK As String = Str(0).ToString
                    ' Checkbox names must end in a numeric row such as CkPens_02, or
                    ' Convert.ToInt16 throws.
                    Dim Pos As Int16 = Convert.ToInt16(Str(1))
                    Select Case NomeCK
                        Case "CkPens"
                            ' Setting Checked raises CambiatoStatoPensBuo, which exits because the
                            ' box is not focused, so loading does not write back or recalculate.
                            CType(ctl, CheckBox).Checked = C_CalcoliDatiUtili.ValidoPensione(Pos, True)
                        Case "CkBuo"
                            CType(ctl, CheckBox).Checked = C_CalcoliDatiUtili.ValidoBuonuscita(Pos, True)
                        Case Else
                    End Select


                End If
            Next

        Catch ex As Exception
            MostraErrore(ex, "Errore in Aggiorna Controlli", "")
            ' Controls handled before the failure keep their new values.
            Return False
        End Try
        ' Reached only after the whole loop succeeds.
        CkOrfanoDiGuerra.Checked = DatiAnagrafe.OrfanoGuerra
        Return True
    End Function
    ''' <summary>
    ''' Stores a user-chosen cessation year or month, checks it against the pension date, and
    ''' recalculates.
    ''' </summary>
    Private Sub CmbAnnoCessazioneLavoro_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CmbAnnoCessazioneLavoro.SelectedIndexChanged, CmbMeseCessazioneLavoro.SelectedIndexChanged

        ' Changes made by code, such as filling the combos, do not count as user input.
        If sender.FOCUSED = False Then Exit Sub
        Dim nome As String

        nome = CType(sender.name, String)
        Select Case nome.ToUpper

            Case "CmbAnnoCessazioneLavoro".ToUpper
                DatiAnagrafe.AnnoCessazioneFornito(True) = CmbAnnoCessazioneLavoro.Text
            Case "CmbMeseCessazioneLavoro".ToUpper
                ' SelectedIndex is zero-based, so the first month in the list is stored as "1".
                DatiAnagrafe.MeseCessazioneFornito(True) = CStr(CmbMeseCessazioneLavoro.SelectedIndex + 1)

        End Select

        ' A cessation date after the pension date clears the label and warns the user. The value
        ' stays stored, and Ricalcola still runs.
        If DatiAnagrafe.DataCessazioneFornito > DatiAnagrafe.DataPensione Then
            EtiDataCessazioneFornita.Text = ""
            MsgBox("La Data di termine servizio non può essere successiva alla data di pensione", MsgBoxStyle.Critical, "Attenzione")
        Else
            EtiDataCessazioneFornita.Text = DatiAnagrafe.DataCessazioneFornito
        End If

        Ricalcola()

    End Sub
    ''' <summary>
    ''' Exactly one of the two cessation-date labels is visible. The provided date shows while the
    ''' combo is visible, and the calculated date shows otherwise.
    ''' </summary>
    Private Sub CmbAnnoCessazioneLavoro_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CmbAnnoCessazioneLavoro.VisibleChanged
        EtiDataCessazioneCalcolata.Visible = Not (sender.visible)
        EtiDataCessazioneFornita.Visible = sender.visible

    End Sub
    ''' <summary>
    ''' Converts text written into a CkPens or CkBuo caption into its checked state, then clears the
    ''' caption.
    ''' </summary>
    Private Sub CambiaTesto_CK(sender As Object, e As EventArgs) Handles _
        CkBuo_02.TextChanged, CkBuo_03.TextChanged, CkBuo_04.TextChanged, CkBuo_05.TextChanged, CkBuo_06.TextChanged, CkBuo_07.TextChanged, CkBuo_08.TextChanged, CkBuo_09.TextChanged, CkBuo_10.TextChanged, CkBuo_11.TextChanged, CkBuo_12.TextChanged, CkBuo_13.TextChanged,
        CkPens_02.TextChanged, CkPens_03.TextChanged, CkPens_04.TextChanged, CkPens_05.TextChanged, CkPens_06.TextChanged, CkPens_07.TextChanged, CkPens_08.TextChanged, CkPens_09.TextChanged, CkPens_10.TextChanged, CkPens_11.TextChanged, CkPens_12.TextChanged, CkPens_13.TextChanged,
        CkPens_14.TextChanged, CkBuo_14.TextChanged, CkPens_15.TextChanged

        ' Only text changed while the box is not focused is converted.
        If sender.focused = True Then Exit Sub

        ' One toggle is shared by every checkbox on this form. Setting the text to "" at the end
        ' re-enters this handler, and that nested call only flips cx back to True.
        Static cx As Boolean = True

        If cx Then
            ' Only the exact text "False" unchecks the box. Any other text, including "True",
            ' checks it.
            If sender.text = "False" Then
                sender.checked = False
            Else
                sender.checked = True
            End If
            cx = False
            sender.text = ""
        Else
            cx = True
        End If

    End Sub

    ''' <summary>
    ''' Stores a user's tick on CkPens (rows 2 to 15) or CkBuo (rows 2 to 14) into
    ''' C_CalcoliDatiUtili and recalculates. Programmatic changes exit at the focus test.
    ''' </summary>
    Private Sub CambiatoStatoPensBuo(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CkBuo_02.CheckedChanged, CkBuo_03.CheckedChanged, CkBuo_04.CheckedChanged, CkBuo_05.CheckedChanged, CkBuo_06.CheckedChanged, CkBuo_07.CheckedChanged, CkBuo_08.CheckedChanged, CkBuo_09.CheckedChanged, CkBuo_10.CheckedChanged, CkBuo_11.CheckedChanged, CkBuo_12.CheckedChanged, CkBuo_13.CheckedChanged,
        CkPens_02.CheckedChanged, CkPens_03.CheckedChanged, CkPens_04.CheckedChanged, CkPens_05.CheckedChanged, CkPens_06.CheckedChanged, CkPens_07.CheckedChanged, CkPens_08.CheckedChanged, CkPens_09.CheckedChanged, CkPens_10.CheckedChanged, CkPens_11.CheckedChanged, CkPens_12.CheckedChanged, CkPens_13.CheckedChanged,
        CkPens_14.CheckedChanged, CkBuo_14.CheckedChanged, CkPens_15.CheckedChanged
        If sender.focused = False Then Exit Sub

        Dim NomeControl As String
        NomeControl = CStr(sender.name)
        Dim Str() = NomeControl.Split("_")
        Dim NomeCk As String = Str(0).ToString
        Dim Pos As Int16 = Convert.ToInt16(Str(1))

        Dim Stato As Boolean = sender.checked

        Select Case NomeCk
            Case "CkPens"
                C_CalcoliDatiUtili.ValidoPensione(Pos, True) = Stato
            Case "CkBuo"
                C_CalcoliDatiUtili.ValidoBuonuscita(Pos, True) = Stato
            Case Else
                Return

        End Select
        ' Reached only for the CkPens and CkBuo prefixes.
        Ricalcola()

    End Sub
    ''' <summary>
    ''' Runs for both the Save button and FormClosing, so closing the form also saves.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CmdSalva.Click, Me.FormClosing

        Dim CodiceDipendente As String = DatiAnagrafe.CodiceDipende

        ' Saving happens before the flag adjustment below. A flag change made on closing is
        ' therefore not part of this save.
        SalvaDatiUtiliPensione(CodiceDipendente)

        ' Only on closing: when the pension date is exactly the day after the cessation date,
        ' FlagDataCessazioneFornita is set to False.
        If sender.name = "FrmServiziUtiliPensione" Then
            If DatiAnagrafe.DataPensione = DatiAnagrafe.DataCessazioneLavoro.AddDays(1) Then
                DatiAnagrafe.FlagDataCessazioneFornita(True) = False
            End If
        End If



    End Sub

    ''' <summary>
    ''' Opens the helper dialog that matches the row last focused, as recorded in EtiPos by
    ''' TxtCella_Enter, and recalculates afterwards.
    ''' </summary>
    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        ' An empty or non-numeric EtiPos, such as "In", gives 0 and opens nothing.
        Dim vb6 As Int32 = CInt(Val(EtiPos.Text))
        Dim TipoPreruolo As String = ""

        Select Case vb6
            Case 2
                TipoPreruolo = "EXSE"
            Case 3
                TipoPreruolo = "SERR"
            Case 4
                TipoPreruolo = "SERI"
            Case 5
                TipoPreruolo = "SERT"
            Case 6
                TipoPreruolo = "SERL"
        End Select
        ' CkInserisci stays checked while any dialog is open, so TxtCella_TextChanged stores cell
        ' text that changes without focus.
        CkInserisci.Checked = True

        ' Rows 2 to 6 open FrmServiziPreruolo with the type code chosen above. Rows 7 to 12 open
        ' FrmCalcolaPeriodi. Row 13 opens FrmServiziPreruolo with "*". Rows 14 and 15 open
        ' nothing.
        Select Case vb6
            Case 2 To 6
                FrmServiziPreruolo.EtiTipo.Text = TipoPreruolo
                FrmServiziPreruolo.EtiPos.Text = CStr(vb6)
                FrmServiziPreruolo.CmdInserisci.Enabled = True
                CkInserisci.Checked = True
                FrmServiziPreruolo.ShowDialog()
                CkInserisci.Checked = False

            Case 7 To 12
                FrmCalcolaPeriodi.Etipos.Text = EtiPos.Text

                FrmCalcolaPeriodi.ShowDialog()

            Case 13
                FrmServiziPreruolo.EtiPos.Text = "*"

                FrmServiziPreruolo.ShowDialog()

            Case Else
        End Select
        ' Reset for every path, including rows that open no dialog, so later programmatic loads
        ' are not written back.
        CkInserisci.Checked = False

        Ricalcola()

    End Sub

    ''' <summary>
    ''' Forces a recalculation without changing any input.
    ''' </summary>
    Private Sub CmDAggiorna_Click(sender As Object, e As EventArgs) Handles CmDAggiorna.Click
        Ricalcola()

    End Sub

End Class

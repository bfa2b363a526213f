''' <summary>
''' Describes one printable element (a text box, a horizontal line or a rectangle) and draws it on a
''' print page. Property setters keep derived state in step: position moves both the rectangle and
''' text origin, the font sets per-character width and line height, and alignment names map to
''' StringAlignment values. Aggiornavalori sets the defaults, including a font and alignment names;
''' without it these stay at their zero values. The caller then assigns type, position, size, font
''' and text, and calls StampaTestoCor from a PrintPage handler.
''' </summary>
Module VBClassiStampa


    ''' <summary>
    ''' Being a Structure, assigning it copies every field, so setters called on a copy leave the
    ''' original unchanged, while the pens, brushes and font are references shared between copies.
    ''' </summary>
    Friend Structure StrTipoDatiStampa
        Private _TipoDati As String
        Private _Testo As String
        Private _AllineamentoVerticale As String
        Private _AllineamentoOrizzontale As String
        Private _PosiX As Integer
        Private _PosiY As Integer
        Private _PosiXTesto As Integer
        Private _PosiYTesto As Integer
        Private _Larghezza As Integer
        Private _Altezza As Integer
        Private _LarghezzaRett As Integer
        Private _LarghezzaTesto As Integer
        Private _AltezzaTesto As Integer
        Private _AltezzaRett As Integer
        Private _LarghezzaFont As Integer
        Private _AltezzaFont As Integer
        ''' <summary>
        ''' The StringAlignment pair actually handed to the StringFormat when printing, kept in step
        ''' by the alignment setters.
        ''' </summary>
        Private _StAllineamentoVertTesto As StringAlignment
        Private _StAllineamentoOrizTesto As StringAlignment

        ''' <summary>
        ''' PennaRettangolo draws lines and outlines, ColoreRettangolo fills the box and Coloretesto
        ''' paints the text.
        ''' </summary>
        Friend PennaTesto As System.Drawing.Pen
        Friend PennaRettangolo As System.Drawing.Pen
        Friend ColoreRettangolo As Brush
        Friend Coloretesto As Brush
        Private _Font As System.Drawing.Font
        Private _PuntoINTesto As Drawing.Point
        Private _PuntoINRett As Drawing.Point
        Friend NumeroPagina As Integer
        Friend Nome As String
        Friend ColoraRettangolo As Boolean
        Friend DisegnaRettangolo As Boolean
        ''' <summary> Modifica eventuali interlinee fra el stringhe</summary>
        Friend RapportoAltezzaRiga As Single

        ''' <summary>
        ''' Normalizes the type to its one-letter code and resets alignment, font and flags; an
        ''' unrecognized type is left as is here, unlike the TipoDati setter, which throws. The
        ''' default font is stored without going through the Font property and the font metrics are
        ''' set to 0, so text width and height stay 0 until Font is assigned.
        ''' </summary>
        Friend Sub Aggiornavalori()
            Select Case _TipoDati
                Case "T", "Testo"
                    _TipoDati = "T"
                Case "L", "Linea"
                    _TipoDati = "L"
                Case "R", "Rettangolo "
                    _TipoDati = "R"
            End Select

            _AllineamentoVerticale = "Alto"
            _AllineamentoOrizzontale = "Vicino"
            _StAllineamentoVertTesto = StringAlignment.Near
            _StAllineamentoOrizTesto = StringAlignment.Near
            _Font = New Font("Arial", 8, FontStyle.Regular)
            _LarghezzaFont = 0
            _AltezzaFont = 0
            ColoraRettangolo = False
            DisegnaRettangolo = False
            RapportoAltezzaRiga = 1
        End Sub
        Friend Property TipoDati() As String
            Get
                Return _TipoDati
            End Get
            Set(value As String)
                _TipoDati = value
                ' Only these exact strings are accepted, including the trailing space in the long
                ' rectangle name; anything else, even a lowercase "t", raises an exception after
                ' _TipoDati already holds the raw value.
                Select Case _TipoDati
                    Case "T", "Testo"
                        _TipoDati = "T"
                    Case "L", "Linea"
                        _TipoDati = "L"
                    Case "R", "Rettangolo "
                        _TipoDati = "R"
                    Case Else
                        Throw New Exception("Valori Errati.")
                End Select
                ' Len returns 0 for a Nothing string, so an unset text gives width 0.
                _LarghezzaTesto = _LarghezzaFont * Len(_Testo)
                AggiornaDimensioniTesto()
            End Set
        End Property

        Friend Property Testo() As String
            Get
                Return _Testo
            End Get
            Set(value As String)
                _Testo = value
                ' Width is the font's em size times the character count: with an 8-point font,
                ' "Totale" gives 8 * 6 = 48.
                _LarghezzaTesto = _LarghezzaFont * Len(_Testo)
                AggiornaDimensioniTesto()
            End Set

        End Property

        Friend Property PosiX() As Integer
            Get
                Return _PosiX
            End Get
            Set(value As Integer)
                ' Rectangle and text share the same top-left origin, so moving the element moves
                ' both.
                _PosiX = value
                _PuntoINRett.X = _PosiX
                _PuntoINTesto.X = _PosiX
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property PosiY() As Integer
            Get
                Return _PosiY
            End Get
            Set(value As Integer)
                _PosiY = value
                _PuntoINRett.Y = _PosiY
                _PuntoINTesto.Y = PosiY
                AggiornaAllineamentoTesto()
            End Set
        End Property


        Friend Property Larghezza() As Integer
            Get
                Return _Larghezza
            End Get
            Set(value As Integer)
                ' Only the rectangle width follows; text width comes from the font and the text,
                ' not from this value.
                _Larghezza = value
                _LarghezzaRett = _Larghezza
            End Set
        End Property

        Friend Property Altezza() As Integer
            Get
                Return _Altezza
            End Get
            Set(value As Integer)
                _Altezza = value
                _AltezzaRett = _Altezza
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property Font() As System.Drawing.Font
            Get
                Return _Font
            End Get
            Set(value As Font)
                _Font = value
                ' Height is the font's line spacing in pixels, and Size is the em size, rounded by
                ' CInt to the nearest even integer on a tie, so 8.5 gives 8 and 9.5 gives 10. A
                ' Nothing value throws here.
                _AltezzaFont = CInt(_Font.Height)
                _LarghezzaFont = CInt(_Font.Size)
                AggiornaDimensioniTesto()
                AggiornaAllineamentoTesto()
            End Set
        End Property

        Friend Property AllineamentoOrizzontale() As String
            Get
                Return _AllineamentoOrizzontale
            End Get
            Set(value As String)
                _AllineamentoOrizzontale = value
                ' Unknown names fall back silently to "V" and Near, so the getter can return a
                ' different string than the one set.
                Select Case _AllineamentoOrizzontale
                    Case "Vicino", "V"
                        _StAllineamentoOrizTesto = StringAlignment.Near
                        Exit Property
                    Case "Lontano", "L"
                        _StAllineamentoOrizTesto = StringAlignment.Far
                        Exit Property
                    Case "Centro", "C"
                        _StAllineamentoOrizTesto = StringAlignment.Center
                        Exit Property
                    Case Else
                        _AllineamentoOrizzontale = "V"
                        _StAllineamentoOrizTesto = StringAlignment.Near
                        Exit Property
                End Select
            End Set
        End Property

        Friend Property AllineamentoVerticale() As String
            Get
                Return _AllineamentoVerticale
            End Get
            Set(value As String)
                _AllineamentoVerticale = value
                'Aggiorno variabile sistema
                Select Case _AllineamentoVerticale
                    ' Unlike the horizontal setter, an invalid name throws, and
                    ' _AllineamentoVerticale already holds the rejected value.
                    Case "Alto", "A", "Basso", "B", "Centro", "C"
                        AggiornaAllineamentoTesto()
                    Case Else
                        Throw New Exception("Valore allinemanto errato.")
                End Select
            End Set

        End Property

        Private Sub AggiornaDimensioniTesto()
            ' In Visual Basic a Nothing string equals "", so unset text also zeroes both
            ' dimensions.
            If _Testo = "" Then
                _AltezzaTesto = 0
                _LarghezzaTesto = 0
            Else
                _AltezzaTesto = _AltezzaFont
                _LarghezzaTesto = _LarghezzaFont * _Testo.Length
            End If
        End Sub

        Private Sub AggiornaAllineamentoTesto()
            'Aggiorno allienamento verticale testo
            Select Case _AllineamentoVerticale
                Case "Alto", "A"
                    _StAllineamentoVertTesto = StringAlignment.Near
                Case "Basso", "B"
                    _StAllineamentoVertTesto = StringAlignment.Far
                Case "Centro", "C"
                    _StAllineamentoVertTesto = StringAlignment.Center
                ' Reached when the vertical name was never set, for example when a position setter
                ' runs on a fresh structure before Aggiornavalori; the name then becomes "A".
                Case Else
                    _AllineamentoVerticale = "A"
                    _StAllineamentoVertTesto = StringAlignment.Near
            End Select

        End Sub

        Friend Function StampaTestoCor(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
            Dim SizeRett As Drawing.Size
            Dim SizeTesto As Drawing.Size
            Dim RettPos As Drawing.Rectangle
            Dim RettPosReS As Drawing.RectangleF
            Dim Fontx As System.Drawing.Font
            Dim PennaP As System.Drawing.Pen
            Dim StrAllineamento As New StringFormat

            Try
                SizeRett = New System.Drawing.Size(_LarghezzaRett, _AltezzaRett)
                SizeTesto = New System.Drawing.Size(_LarghezzaTesto, _AltezzaTesto)
                RettPos = New System.Drawing.Rectangle(_PuntoINRett, SizeRett)
                ' The text is laid out in the same box as the rectangle, so Larghezza and Altezza
                ' bound the text area and the alignments position the text inside it.
                RettPosReS = New System.Drawing.RectangleF(_PuntoINRett, SizeRett)
                Fontx = _Font
                PennaP = PennaTesto

                StrAllineamento.LineAlignment = _StAllineamentoVertTesto
                StrAllineamento.Alignment = _StAllineamentoOrizTesto
                ' FormatoTestoStampa is not a field of this structure, so every element takes the
                ' same format flags from it.
                StrAllineamento.FormatFlags = FormatoTestoStampa

                ' Nothing also compares equal to "", so an element whose type was never set prints
                ' nothing and reports False.
                If TipoDati = "" Then Return False

                ' A line is a horizontal stroke of length Larghezza at PosiY; for example, PosiX
                ' 100 and Larghezza 200 run from x 100 to x 300. With DisegnaRettangolo False, a
                ' line or rectangle skips this and falls through to the box-and-text path below.
                If TipoDati = "L" And DisegnaRettangolo Then
                    Dim pto1 As New Point(PosiX, PosiY)
                    Dim pto2 As New Point(PosiX + Larghezza, PosiY)
                    e.Graphics.DrawLine(PennaRettangolo, pto1, pto2)
                    Return True
                End If

                If TipoDati = "R" And DisegnaRettangolo Then
                    e.Graphics.DrawRectangle(PennaRettangolo, RettPos)
                    Return True
                End If

                ' Outline first, then fill, then text: the fill can cover part of the outline, and
                ' the text always ends up on top.
                If DisegnaRettangolo Then
                    e.Graphics.DrawRectangle(PennaRettangolo, RettPos)
                End If


                If ColoraRettangolo Then
                    e.Graphics.FillRectangle(ColoreRettangolo, RettPos)
                End If

                If Testo <> "" Then e.Graphics.DrawString(Testo, Font, Coloretesto, RettPosReS, StrAllineamento)

            Catch ex As Exception
                ' Any drawing error is reported through MostraErrore and returns False, while
                ' Finally disposes the StringFormat on every path, including the early returns.
                MostraErrore(ex, "Stampa Testo", "")
                Return False
            Finally
                StrAllineamento.Dispose()
            End Try
            Return True

        End Function

    End Structure
End Module

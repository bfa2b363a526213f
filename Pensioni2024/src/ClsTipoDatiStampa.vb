' Holds the layout of one printable item (a text, a line or a rectangle) and draws it on a print
' page. Setting Font, Testo, PosiX, PosiY, Larghezza, Altezza or AllineamentoVerticale keeps
' private derived fields in step: the text's estimated size, the rectangle's size, the two
' top-left points and the line alignment of two StringFormat objects. BakStampaTestoCor reads only
' those derived fields, so the properties must be set before it runs. The public fields for
' TipoDati, pens and brushes choose what gets drawn, and DeepCopy or ShallowCopy give new items
' that start from this one's settings.
Imports System.Drawing.Font
Imports System.Drawing.Size
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.StringAlignment
Imports System.Drawing.Point

Public Class ClsTipoDatiStampa
    Public Sub New()
    End Sub
    Public Function ShallowCopy() As ClsTipoDatiStampa
        ' The copy shares every reference, including both StringFormat objects, so setting
        ' AllineamentoVerticale on it also changes the line alignment of this instance.
        Return CType(Me.MemberwiseClone(), ClsTipoDatiStampa)
    End Function
    ''' <summary>
    ''' MemberwiseClone copies only field references, so the copy shares its Font, pens and brushes
    ''' with this instance; the two alignment formats, which the setters change in place, are copied.
    ''' </summary>
    Public Function DeepCopy() As ClsTipoDatiStampa
        ' Clono me come classe base
        Dim miracopy As ClsTipoDatiStampa = CType(Me.MemberwiseClone(), ClsTipoDatiStampa)
        miracopy._AllineamentoTesto = New StringFormat(_AllineamentoTesto)
        miracopy._AllineamentoRett = New StringFormat(_AllineamentoRett)
        Return miracopy
    End Function
    'Inizio Proprieta'
    Friend Property Font() As Font
        Get
            Return _Font
        End Get
        Set(ByVal Value As Font)
            _Font = Value
            ' Font.Height is the font's line spacing in pixels, and it becomes the text height.
            _AltezzaFont = _Font.Height
            ' Character width is estimated as the point size converted to Integer, which rounds: a
            ' 9 pt font gives 9, so "ABCDE" is estimated 45 wide. Until this setter runs, both
            ' font metrics stay 0 even though _Font starts as Font9.
            _LarghezzaFont = CType(_Font.Size, Integer)
            ' Both text dimensions depend on the font, so they are recomputed for the current
            ' text.
            AggiornaDimensioniTesto()
        End Set
    End Property
    Friend Property PosiX() As Integer
        Get
            Return _PosiX
        End Get
        Set(ByVal Value As Integer)
            Me._PosiX = Value
            ' Keeps the rectangle's and the text's top-left corners in step with the item position.
            Me._PuntoINRett.X = Me._PosiX
            Me._PuntoINTesto.X = Me._PosiX
        End Set
    End Property
    Friend Property PosiY() As Integer
        Get
            Return _PosiY
        End Get
        Set(ByVal Value As Integer)
            Me._PosiY = Value
            Me._PuntoINRett.Y = Me._PosiY
            Me._PuntoINTesto.Y = Me._PosiY
        End Set
    End Property
    Friend Property Testo() As String
        Get
            Return _Testo
        End Get
        Set(ByVal Value As String)
            Me._Testo = Value
            ' Only the width is recomputed here, and the height keeps its last value. Value must
            ' not be Nothing because its Length is read.
            Me._LarghezzaTesto = Me._LarghezzaFont * Me._Testo.Length
        End Set
    End Property
    Friend Property Larghezza() As Integer
        Get
            Return _Larghezza
        End Get
        Set(ByVal Value As Integer)
            Me._Larghezza = Value
            ' The drawn rectangle takes its width from this property. Altezza does the same for
            ' its height.
            Me._LarghezzaRett = Me._Larghezza
        End Set
    End Property
    Friend Property Altezza() As Integer
        Get
            Return _Altezza
        End Get
        Set(ByVal Value As Integer)
            Me._Altezza = Value
            Me._AltezzaRett = Me._Altezza
        End Set
    End Property
    Friend Property AllineamentoOrizzontale() As String
        Get
            Return _AllineamentoOrizzontale
        End Get
        Set(ByVal Value As String)
            ' The value is only stored. Unlike the vertical setter, this one does not touch either
            ' StringFormat.
            Me._AllineamentoOrizzontale = Value
        End Set
    End Property
    Friend Property AllineamentoVerticale() As String
        Get
            Return _AllineamentoVerticale
        End Get
        Set(ByVal Value As String)
            Me._AllineamentoVerticale = Value
            ' The Boolean result is ignored, since it is always True.
            AggiornaAllineamentoVerticaleTesto()
        End Set
    End Property
    Friend Property FormatoStampa() As StringFormat
        Get
            Return _FormatoStampa
        End Get
        Set(ByVal Value As StringFormat)
            _FormatoStampa = Value
        End Set
    End Property
    'Fine Proprieta'
    'Inizio Metodi
    '_____________________________________________________________________
    Private Sub AggiornaDimensioniTesto()
        ' In VB a Nothing string also equals "", so either gives a 0 by 0 text box.
        If _Testo = "" Then
            _AltezzaTesto = 0
            _LarghezzaTesto = 0
        Else
            _AltezzaTesto = _AltezzaFont
            _LarghezzaTesto = _LarghezzaFont * _Testo.Length
        End If
    End Sub
    '________________________________________________________
    Private Function AggiornaAllineamentoVerticaleTesto() As Boolean
        Dim AV As String = _AllineamentoVerticale

        ' Any value other than these six leaves both formats unchanged. Both formats get
        ' LineAlignment.
        Select Case AV
            Case "Alto", "A"
                _AllineamentoTesto.LineAlignment = Near
                _AllineamentoRett.LineAlignment = Near
            Case "Basso", "B"
                _AllineamentoTesto.LineAlignment = Far
                _AllineamentoRett.LineAlignment = Far
            Case "Centro", "C"
                _AllineamentoTesto.LineAlignment = Center
                _AllineamentoRett.LineAlignment = Center
        End Select
        ' Keeps the text from starting above the rectangle.
        If _PuntoINTesto.Y < _PuntoINRett.Y Then
            _PuntoINTesto.Y = _PuntoINRett.Y
        End If
        Return True
    End Function
    '__________________________________________________________________
    Friend Function AltezzaRiga() As Integer
        ' The line height is the font height scaled by the ratio. For example, a height of 14 with
        ' a ratio of 1.5 gives 21, and any ratio of 0 or less gives 0.
        If _RapportoAltezzaRiga() > 0 Then
            Return CType(_Font.Height * _RapportoAltezzaRiga(), Integer)
        Else
            Return 0
        End If
    End Function
    '______________________________________________________________________
    Friend Function Dimensioni() As Size
        Dim S As Size

        ' AltezzaF = 0 works as a flag to fall back on the line height. Otherwise the height comes
        ' from Altezza, not AltezzaF.
        If Me.AltezzaF = 0 Then
            S.Height = Me.AltezzaRiga()
        Else
            S.Height = Me.Altezza
        End If
        S.Width = Me.Larghezza
        Return S
    End Function
    '______________________________________________________________________
    Friend Function DimensioniF() As Size
        Dim S As Size

        If Me.AltezzaF = 0 Then
            S.Height = Me.AltezzaRiga()
        Else
            S.Height = Me.AltezzaF
        End If
        ' Unlike Dimensioni, both the height and the width here come from the F fields.
        S.Width = Me.LarghezzaF

        Return S
    End Function
    '______________________________________________________________________
    Private Function _RapportoAltezzaRiga() As Single
        If Me.RapportoAltezzaRiga > 0 Then
            Return Me.RapportoAltezzaRiga
        Else
            Return 0
        End If
    End Function
    '______________________________________________________________________
    Friend Function BakStampaTestoCor(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' The rectangle uses the size set through Larghezza and Altezza, while the text box uses
        ' the size estimated from the font and text. Each one starts at its own top-left point.
        Dim ImageSize As New Size(_LarghezzaRett, _AltezzaRett)
        Dim ImageSize1 As New Size(_LarghezzaTesto, _AltezzaTesto)
        Dim Punto As New Point(_PosiX, _PosiY)
        Dim DP As New RectangleF(_PuntoINTesto, ImageSize1)
        Dim DR As New Rectangle(_PuntoINRett, ImageSize)
        Dim FT As Font = _Font
        Dim PennaT As Pen = Me.PennaTesto
        Dim AT As New StringFormat(_AllineamentoTesto)
        Dim AR As New StringFormat(CType(_Allineamento, StringFormatFlags))

        Try

            ' An item with no type is skipped and reports False.
            If Me.TipoDati = "" Then
                Return False
            ElseIf Me.TipoDati = "L" And Me.DisegnaRettangolo Then
                Dim p2 As New Point(PosiX, PosiY)
                Dim p3 As New Point(PosiX + Me.Larghezza, PosiY)
                e.Graphics.DrawLine(Me.PennaRettangolo, p2, p3)
                Return True
            ElseIf Me.TipoDati = "R" And Me.DisegnaRettangolo Then
                e.Graphics.DrawRectangle(Me.PennaRettangolo, DR)
                Return True
            Else
                If Me.DisegnaRettangolo Then
                    ' The order is outline, then fill, then text, so the text ends up on top of
                    ' the fill.
                    e.Graphics.DrawRectangle(Me.PennaRettangolo, DR)
                End If
                If Me.ColoraRettangolo Then
                    e.Graphics.FillRectangle(Me.ColoreRettangolo, DR)
                End If
                If Me.Testo <> "" Then
                    ' The layout rectangle has the estimated text size, and AT copies
                    ' _AllineamentoTesto, which carries the vertical alignment and the
                    ' DirectionRightToLeft flag.
                    e.Graphics.DrawString(Me.Testo, Me.Font, Me.Coloretesto, DP, AT)
                End If
            End If

        Catch ex As Exception
            ' Any drawing exception is passed to MostraErrore and the item reports False.
            MostraErrore(ex, "Stampa Testo", "")
            Return False
        End Try
        Return True
    End Function
    Friend Font9 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
    Friend LarghezzaF As Int32
    Friend AllineamentoF As StringAlignment
    Friend AllineamentoCor As StringAlignment
    Friend TipoDati As String = ""
    Friend PennaTesto As Pen
    Friend PennaRettangolo As Pen
    Friend ColoreRettangolo As Brush
    Friend Coloretesto As Brush
    Friend NumeroPagina As Int32 = 0
    Friend Nome As String = ""
    Friend ColoraRettangolo As Boolean = False
    Friend DisegnaRettangolo As Boolean = False
    ''' <summary>
    ''' The default of 1 makes AltezzaRiga equal the font height.
    ''' </summary>
    Friend RapportoAltezzaRiga As Single = 1
    ''' <summary>
    ''' A value of 0 makes Dimensioni and DimensioniF use AltezzaRiga for the height.
    ''' </summary>
    Friend AltezzaF As Int32
    Private Visibile As Boolean
    Private _Testo As String = ""
    Private _AllineamentoVerticale As String = "Alto"
    Private _AllineamentoOrizzontale As String = "Lontano"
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
    Private _LarghezzaFont As Integer = 0
    Private _AltezzaFont As Integer = 0
    Private _Allineamento As StringAlignment = Center
    ''' <summary>
    ''' Both formats are created with right-to-left direction. Only their LineAlignment is changed
    ''' later, by the vertical alignment setter.
    ''' </summary>
    Private _AllineamentoTesto As New StringFormat(System.Drawing.StringFormatFlags.DirectionRightToLeft)
    Private _AllineamentoRett As New StringFormat(System.Drawing.StringFormatFlags.DirectionRightToLeft)
    Private _FormatoStampa As StringFormat
    ''' <summary>
    ''' Field initializers run in declaration order, so Font9 already exists when it is assigned
    ''' here.
    ''' </summary>
    Private _Font As Font = Font9
    ''' <summary>
    ''' Both points stay at (0, 0) until PosiX and PosiY are set.
    ''' </summary>
    Private _PuntoINTesto As Point
    Private _PuntoINRett As Point
End Class

Option Strict Off
Option Explicit On

Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMotivazioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMotivazioneRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowDeleting As TabMotivazioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowDeleted As TabMotivazioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabMotivazioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowDeleted(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabMotivazioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowDeleting(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTabMotivazioneRow(ByVal row As TabMotivazioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArcDipPens = New DtsArcDipPens()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TabMotivazioneDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnagrafeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnagrafe As AnagrafeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnagrafe = CType(Me.Table,AnagrafeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableAnagrafe.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataNascita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataNascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataNascita' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.SessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sesso' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.SessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codice_Coniuge() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.Codice_ConiugeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Coniuge' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.Codice_ConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FigliMinori3Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.FigliMinori3AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FigliMinori3Anni' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.FigliMinori3AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FigliMaggiori3Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.FigliMaggiori3AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FigliMaggiori3Anni' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.FigliMaggiori3AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltriFamiliari() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AltriFamiliariColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriFamiliari' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AltriFamiliariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodicePensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodicePensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodicePensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodicePensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesePensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesePensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesePensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesePensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoPensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceCessazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodiceCessazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceCessazione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MeseCalcoloStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MeseCalcoloStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseCalcoloStipendio' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MeseCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoCalcoloStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoCalcoloStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoCalcoloStipendio' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCalcoloStipendio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataCalcoloStipendioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcoloStipendio' nella tabella 'Anagrafe' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataCalcoloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MeseCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MeseCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseCalcolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MeseCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnnoCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoCalcolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnnoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiConvenzionali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MesiConvenzionaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiConvenzionali' nella tabella 'Anagrafe' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MesiConvenzionaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CkOrfanoDiGuerra() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CkOrfanoDiGuerraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CkOrfanoDiGuerra' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CkOrfanoDiGuerraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MansionePensionamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.MansionePensionamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansionePensionamento' nella tabella 'Anagrafe' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.MansionePensionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataImmissioneGiuridica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataImmissioneGiuridicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneGiuridica' nella tabella 'Anagrafe' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataImmissioneGiuridicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataImmissioneEconomica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataImmissioneEconomicaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataImmissioneEconomica' nella tabella 'Anagrafe' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataImmissioneEconomicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMansioneImmissione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.CodiceMansioneImmissioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneImmissione' nella tabella 'Anagrafe' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.CodiceMansioneImmissioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'Anagrafe' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataInizioTFR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.DataInizioTFRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioTFR' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.DataInizioTFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniPreruolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafe.AnniPreruoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPreruolo' nella tabella 'Anagrafe' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafe.AnniPreruoloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class DtsPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IndiciIstatDataTable
        Inherits Global.System.Data.TypedTableBase(Of IndiciIstatRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "IndiciIstatDataTable"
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
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        Private tablePensione As PensioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePensione = CType(Me.Table,PensioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCalcolo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataCalcoloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcolo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataFineRetributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataFineRetributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineRetributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataFineRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PossibilitaPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PossibilitaPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossibilitaPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PossibilitaPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'Pensione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.AnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.AnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMancantiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiMancantiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMancantiPensione' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiMancantiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaA() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaA' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaB() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaB' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeTotale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeContributivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeContributivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeContributivo' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeOrfani() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeOrfaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeOrfani' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualePrivilegiata() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualePrivilegiataColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualePrivilegiata' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualePrivilegiataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeLegge95() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeLegge95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeRiduzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeRiduzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeRiduzione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOreGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.RapportoOreGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOreGiorni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.RapportoOreGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRiferimentoQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioRiferimentoQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimentoQuotaA' nella tabella 'Pensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioRiferimentoQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRiferimentoQuotaAMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioRiferimentoQuotaAMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimentoQuotaAMensile' nella tabella 'Pension"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioRiferimentoQuotaAMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaA' nella tabella 'Pensione' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaAMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaAMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaAMensile' nella tabella 'Pensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaAMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioMedioQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioMedioQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioMedioQuotaB' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioMedioQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioMedioQuotaBMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioMedioQuotaBMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioMedioQuotaBMensile' nella tabella 'Pensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioMedioQuotaBMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaB' nella tabella 'Pensione' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

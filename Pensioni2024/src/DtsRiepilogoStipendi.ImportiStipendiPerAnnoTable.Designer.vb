Option Strict Off
Option Explicit On

Partial Public Class DtsRiepilogoStipendi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImportiStipendiPerAnnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiPerAnnoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddImportiStipendiPerAnnoRow(ByVal row As ImportiStipendiPerAnnoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImportiStipendiPerAnnoRow(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Ruolo As Boolean, ByVal OrarioMansione As Short, ByVal Stipendio As Decimal, ByVal Contingenza As Decimal, ByVal CompensoAggiuntivo As Decimal, ByVal Totale As Single, ByVal _18Stipendio As Decimal, ByVal Maggiore As Decimal, ByVal RapportoOre As Single, ByVal OreFatte As Short, ByVal StipendioBase As Decimal, ByVal StipendioEffettivo As Decimal, ByVal ContingenzaEffettiva As Decimal, ByVal CompensoAggiuntivoEffettivo As Decimal, ByVal TotaleEffettivo As Decimal, ByVal _18StipendioEffettivo As Decimal, ByVal MaggioreEffettivo As Decimal) As ImportiStipendiPerAnnoRow
            Dim rowImportiStipendiPerAnnoRow As ImportiStipendiPerAnnoRow = CType(Me.NewRow,ImportiStipendiPerAnnoRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Ruolo, OrarioMansione, Stipendio, Contingenza, CompensoAggiuntivo, Totale, _18Stipendio, Maggiore, RapportoOre, OreFatte, StipendioBase, StipendioEffettivo, ContingenzaEffettiva, CompensoAggiuntivoEffettivo, TotaleEffettivo, _18StipendioEffettivo, MaggioreEffettivo}
            rowImportiStipendiPerAnnoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiStipendiPerAnnoRow)
            Return rowImportiStipendiPerAnnoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImportiStipendiPerAnnoRow(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Ruolo As Boolean, ByVal OrarioMansione As Short, ByVal Stipendio As Decimal, ByVal Contingenza As Decimal, ByVal CompensoAggiuntivo As Decimal, ByVal Maggiore As Decimal, ByVal RapportoOre As Single, ByVal OreFatte As Short, ByVal StipendioBase As Decimal, ByVal StipendioEffettivo As Decimal, ByVal ContingenzaEffettiva As Decimal, ByVal CompensoAggiuntivoEffettivo As Decimal, ByVal TotaleEffettivo As Decimal, ByVal MaggioreEffettivo As Decimal) As ImportiStipendiPerAnnoRow
            Dim rowImportiStipendiPerAnnoRow As ImportiStipendiPerAnnoRow = CType(Me.NewRow,ImportiStipendiPerAnnoRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Ruolo, OrarioMansione, Stipendio, Contingenza, CompensoAggiuntivo, Nothing, Nothing, Maggiore, RapportoOre, OreFatte, StipendioBase, StipendioEffettivo, ContingenzaEffettiva, CompensoAggiuntivoEffettivo, TotaleEffettivo, Nothing, MaggioreEffettivo}
            rowImportiStipendiPerAnnoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiStipendiPerAnnoRow)
            Return rowImportiStipendiPerAnnoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeAnnoRuolo(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Ruolo As Boolean) As ImportiStipendiPerAnnoRow
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, Anno, Ruolo}),ImportiStipendiPerAnnoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportiStipendiPerAnnoDataTable = CType(MyBase.Clone,ImportiStipendiPerAnnoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportiStipendiPerAnnoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnRuolo = MyBase.Columns("Ruolo")
            Me.columnOrarioMansione = MyBase.Columns("OrarioMansione")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnCompensoAggiuntivo = MyBase.Columns("CompensoAggiuntivo")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.column18Stipendio = MyBase.Columns("18Stipendio")
            Me.columnMaggiore = MyBase.Columns("Maggiore")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnStipendioEffettivo = MyBase.Columns("StipendioEffettivo")
            Me.columnContingenzaEffettiva = MyBase.Columns("ContingenzaEffettiva")
            Me.columnCompensoAggiuntivoEffettivo = MyBase.Columns("CompensoAggiuntivoEffettivo")
            Me.columnTotaleEffettivo = MyBase.Columns("TotaleEffettivo")
            Me.column18StipendioEffettivo = MyBase.Columns("18StipendioEffettivo")
            Me.columnMaggioreEffettivo = MyBase.Columns("MaggioreEffettivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnRuolo = New Global.System.Data.DataColumn("Ruolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuolo)
            Me.columnOrarioMansione = New Global.System.Data.DataColumn("OrarioMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioMansione)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnCompensoAggiuntivo = New Global.System.Data.DataColumn("CompensoAggiuntivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivo)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.column18Stipendio = New Global.System.Data.DataColumn("18Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18Stipendio.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18Stipendio")
            Me.column18Stipendio.ExtendedProperties.Add("Generator_UserColumnName", "18Stipendio")
            MyBase.Columns.Add(Me.column18Stipendio)
            Me.columnMaggiore = New Global.System.Data.DataColumn("Maggiore", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggiore)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnStipendioEffettivo = New Global.System.Data.DataColumn("StipendioEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioEffettivo)
            Me.columnContingenzaEffettiva = New Global.System.Data.DataColumn("ContingenzaEffettiva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaEffettiva)
            Me.columnCompensoAggiuntivoEffettivo = New Global.System.Data.DataColumn("CompensoAggiuntivoEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivoEffettivo)
            Me.columnTotaleEffettivo = New Global.System.Data.DataColumn("TotaleEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleEffettivo)
            Me.column18StipendioEffettivo = New Global.System.Data.DataColumn("18StipendioEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18StipendioEffettivo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18StipendioEffettivo")
            Me.column18StipendioEffettivo.ExtendedProperties.Add("Generator_UserColumnName", "18StipendioEffettivo")
            MyBase.Columns.Add(Me.column18StipendioEffettivo)
            Me.columnMaggioreEffettivo = New Global.System.Data.DataColumn("MaggioreEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggioreEffettivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnAnno, Me.columnRuolo}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnAnno.AllowDBNull = false
            Me.columnAnno.Caption = "CodiceMotivazione"
            Me.columnRuolo.AllowDBNull = false
            Me.columnRuolo.ReadOnly = true
            Me.columnRuolo.DefaultValue = true
            Me.columnStipendio.AllowDBNull = false
            Me.columnContingenza.ReadOnly = true
            Me.columnContingenza.DefaultValue = 0D
            Me.columnCompensoAggiuntivo.Caption = "Compenso Aggiuntivo"
            Me.columnCompensoAggiuntivo.DefaultValue = 0D
            Me.columnTotale.ReadOnly = true
            Me.column18Stipendio.ReadOnly = true
            Me.column18Stipendio.DefaultValue = 0D
            Me.columnMaggiore.ReadOnly = true
            Me.columnMaggiore.DefaultValue = 0D
            Me.columnRapportoOre.DefaultValue = 1!
            Me.columnStipendioBase.AllowDBNull = false
            Me.columnStipendioBase.Caption = "Stipendio"
            Me.columnStipendioBase.DefaultValue = 0D
            Me.columnStipendioEffettivo.ReadOnly = true
            Me.columnContingenzaEffettiva.ReadOnly = true
            Me.columnContingenzaEffettiva.DefaultValue = 0D
            Me.columnCompensoAggiuntivoEffettivo.DefaultValue = 0D
            Me.columnTotaleEffettivo.ReadOnly = true
            Me.column18StipendioEffettivo.ReadOnly = true
            Me.column18StipendioEffettivo.DefaultValue = 0D
            Me.columnMaggioreEffettivo.ReadOnly = true
            Me.columnMaggioreEffettivo.DefaultValue = 0D
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewImportiStipendiPerAnnoRow() As ImportiStipendiPerAnnoRow
            Return CType(Me.NewRow,ImportiStipendiPerAnnoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportiStipendiPerAnnoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportiStipendiPerAnnoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleColumn.Expression = "Stipendio+isnull(Contingenza,0)"
            Me._18StipendioColumn.Expression = "(Stipendio*18/100)"
            Me._18StipendioEffettivoColumn.Expression = "StipendioEffettivo*18/100"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImportiStipendiPerAnnoRowChangedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiPerAnnoRowChanged(Me, New ImportiStipendiPerAnnoRowChangeEvent(CType(e.Row,ImportiStipendiPerAnnoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportiStipendiPerAnnoRowChangingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiPerAnnoRowChanging(Me, New ImportiStipendiPerAnnoRowChangeEvent(CType(e.Row,ImportiStipendiPerAnnoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportiStipendiPerAnnoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiPerAnnoRowDeleted(Me, New ImportiStipendiPerAnnoRowChangeEvent(CType(e.Row,ImportiStipendiPerAnnoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportiStipendiPerAnnoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiPerAnnoRowDeleting(Me, New ImportiStipendiPerAnnoRowChangeEvent(CType(e.Row,ImportiStipendiPerAnnoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImportiStipendiPerAnnoRow(ByVal row As ImportiStipendiPerAnnoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsRiepilogoStipendi = New DtsRiepilogoStipendi()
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
            attribute2.FixedValue = "ImportiStipendiPerAnnoDataTable"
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
    
End Class

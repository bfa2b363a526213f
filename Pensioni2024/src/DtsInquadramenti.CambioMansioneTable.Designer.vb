Option Strict Off
Option Explicit On

Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CambioMansioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of CambioMansioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CambioMansioneRow
            Get
                Return CType(Me.Rows(index),CambioMansioneRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CambioMansioneRowChanging As CambioMansioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CambioMansioneRowChanged As CambioMansioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CambioMansioneRowDeleting As CambioMansioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CambioMansioneRowDeleted As CambioMansioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCambioMansioneRow(ByVal row As CambioMansioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCambioMansioneRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal DataCambioClasse As Date,  _
                    ByVal StipInizDirettAmm As Decimal,  _
                    ByVal StipInizRespAmm As Decimal,  _
                    ByVal DiffStipIn As Decimal,  _
                    ByVal DiffStipIn70 As Decimal,  _
                    ByVal DifStipClasRes As Decimal,  _
                    ByVal StipInquadroInizDirAmm As Decimal,  _
                    ByVal StipGodimRespAmm As Decimal,  _
                    ByVal StipClasseSuccRes As Decimal,  _
                    ByVal StipAnzianMatRes As Decimal,  _
                    ByVal MesiClasse As Short,  _
                    ByVal MesiMaturati As Short,  _
                    ByVal StipRateoMaturatoRes As Decimal,  _
                    ByVal StipTotAssegn As Decimal,  _
                    ByVal MatStipRes As Decimal,  _
                    ByVal StipInfDir As Decimal,  _
                    ByVal ClasseDirInf As Short,  _
                    ByVal StipSupDir As Decimal,  _
                    ByVal ClasseDirSup As Short,  _
                    ByVal DifStipDir As Decimal,  _
                    ByVal GiorniDellaClasse As Short,  _
                    ByVal DiffStipTemporizza As Decimal,  _
                    ByVal GiorniMaturati As Short,  _
                    ByVal AnniTot As Short,  _
                    ByVal MesiTot As Short,  _
                    ByVal GiorniTot As Short,  _
                    ByVal AnniTemp As Short,  _
                    ByVal MesiTemp As Short,  _
                    ByVal GiorniTemp As Short,  _
                    ByVal AdPersona As Decimal,  _
                    ByVal ClasseAssegnata As Short,  _
                    ByVal DataProssimocambio As Date,  _
                    ByVal ClasseSucc As Short) As CambioMansioneRow
            Dim rowCambioMansioneRow As CambioMansioneRow = CType(Me.NewRow,CambioMansioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcolo, DataCambioClasse, StipInizDirettAmm, StipInizRespAmm, DiffStipIn, DiffStipIn70, DifStipClasRes, StipInquadroInizDirAmm, StipGodimRespAmm, StipClasseSuccRes, StipAnzianMatRes, MesiClasse, MesiMaturati, StipRateoMaturatoRes, StipTotAssegn, MatStipRes, StipInfDir, ClasseDirInf, StipSupDir, ClasseDirSup, DifStipDir, GiorniDellaClasse, DiffStipTemporizza, GiorniMaturati, AnniTot, MesiTot, GiorniTot, AnniTemp, MesiTemp, GiorniTemp, AdPersona, ClasseAssegnata, DataProssimocambio, ClasseSucc}
            rowCambioMansioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCambioMansioneRow)
            Return rowCambioMansioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CambioMansioneDataTable = CType(MyBase.Clone,CambioMansioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CambioMansioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCalcolo = MyBase.Columns("DataCalcolo")
            Me.columnDataCambioClasse = MyBase.Columns("DataCambioClasse")
            Me.columnStipInizDirettAmm = MyBase.Columns("StipInizDirettAmm")
            Me.columnStipInizRespAmm = MyBase.Columns("StipInizRespAmm")
            Me.columnDiffStipIn = MyBase.Columns("DiffStipIn")
            Me.columnDiffStipIn70 = MyBase.Columns("DiffStipIn70")
            Me.columnDifStipClasRes = MyBase.Columns("DifStipClasRes")
            Me.columnStipInquadroInizDirAmm = MyBase.Columns("StipInquadroInizDirAmm")
            Me.columnStipGodimRespAmm = MyBase.Columns("StipGodimRespAmm")
            Me.columnStipClasseSuccRes = MyBase.Columns("StipClasseSuccRes")
            Me.columnStipAnzianMatRes = MyBase.Columns("StipAnzianMatRes")
            Me.columnMesiClasse = MyBase.Columns("MesiClasse")
            Me.columnMesiMaturati = MyBase.Columns("MesiMaturati")
            Me.columnStipRateoMaturatoRes = MyBase.Columns("StipRateoMaturatoRes")
            Me.columnStipTotAssegn = MyBase.Columns("StipTotAssegn")
            Me.columnMatStipRes = MyBase.Columns("MatStipRes")
            Me.columnStipInfDir = MyBase.Columns("StipInfDir")
            Me.columnClasseDirInf = MyBase.Columns("ClasseDirInf")
            Me.columnStipSupDir = MyBase.Columns("StipSupDir")
            Me.columnClasseDirSup = MyBase.Columns("ClasseDirSup")
            Me.columnDifStipDir = MyBase.Columns("DifStipDir")
            Me.columnGiorniDellaClasse = MyBase.Columns("GiorniDellaClasse")
            Me.columnDiffStipTemporizza = MyBase.Columns("DiffStipTemporizza")
            Me.columnGiorniMaturati = MyBase.Columns("GiorniMaturati")
            Me.columnAnniTot = MyBase.Columns("AnniTot")
            Me.columnMesiTot = MyBase.Columns("MesiTot")
            Me.columnGiorniTot = MyBase.Columns("GiorniTot")
            Me.columnAnniTemp = MyBase.Columns("AnniTemp")
            Me.columnMesiTemp = MyBase.Columns("MesiTemp")
            Me.columnGiorniTemp = MyBase.Columns("GiorniTemp")
            Me.columnAdPersona = MyBase.Columns("AdPersona")
            Me.columnClasseAssegnata = MyBase.Columns("ClasseAssegnata")
            Me.columnDataProssimocambio = MyBase.Columns("DataProssimocambio")
            Me.columnClasseSucc = MyBase.Columns("ClasseSucc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataCalcolo = New Global.System.Data.DataColumn("DataCalcolo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcolo)
            Me.columnDataCambioClasse = New Global.System.Data.DataColumn("DataCambioClasse", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCambioClasse)
            Me.columnStipInizDirettAmm = New Global.System.Data.DataColumn("StipInizDirettAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInizDirettAmm)
            Me.columnStipInizRespAmm = New Global.System.Data.DataColumn("StipInizRespAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInizRespAmm)
            Me.columnDiffStipIn = New Global.System.Data.DataColumn("DiffStipIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipIn)
            Me.columnDiffStipIn70 = New Global.System.Data.DataColumn("DiffStipIn70", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipIn70)
            Me.columnDifStipClasRes = New Global.System.Data.DataColumn("DifStipClasRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifStipClasRes)
            Me.columnStipInquadroInizDirAmm = New Global.System.Data.DataColumn("StipInquadroInizDirAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInquadroInizDirAmm)
            Me.columnStipGodimRespAmm = New Global.System.Data.DataColumn("StipGodimRespAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipGodimRespAmm)
            Me.columnStipClasseSuccRes = New Global.System.Data.DataColumn("StipClasseSuccRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipClasseSuccRes)
            Me.columnStipAnzianMatRes = New Global.System.Data.DataColumn("StipAnzianMatRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipAnzianMatRes)
            Me.columnMesiClasse = New Global.System.Data.DataColumn("MesiClasse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiClasse)
            Me.columnMesiMaturati = New Global.System.Data.DataColumn("MesiMaturati", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati)
            Me.columnStipRateoMaturatoRes = New Global.System.Data.DataColumn("StipRateoMaturatoRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipRateoMaturatoRes)
            Me.columnStipTotAssegn = New Global.System.Data.DataColumn("StipTotAssegn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTotAssegn)
            Me.columnMatStipRes = New Global.System.Data.DataColumn("MatStipRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatStipRes)
            Me.columnStipInfDir = New Global.System.Data.DataColumn("StipInfDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInfDir)
            Me.columnClasseDirInf = New Global.System.Data.DataColumn("ClasseDirInf", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseDirInf)
            Me.columnStipSupDir = New Global.System.Data.DataColumn("StipSupDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipSupDir)
            Me.columnClasseDirSup = New Global.System.Data.DataColumn("ClasseDirSup", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseDirSup)
            Me.columnDifStipDir = New Global.System.Data.DataColumn("DifStipDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifStipDir)
            Me.columnGiorniDellaClasse = New Global.System.Data.DataColumn("GiorniDellaClasse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniDellaClasse)
            Me.columnDiffStipTemporizza = New Global.System.Data.DataColumn("DiffStipTemporizza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipTemporizza)
            Me.columnGiorniMaturati = New Global.System.Data.DataColumn("GiorniMaturati", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniMaturati)
            Me.columnAnniTot = New Global.System.Data.DataColumn("AnniTot", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTot)
            Me.columnMesiTot = New Global.System.Data.DataColumn("MesiTot", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTot)
            Me.columnGiorniTot = New Global.System.Data.DataColumn("GiorniTot", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTot)
            Me.columnAnniTemp = New Global.System.Data.DataColumn("AnniTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTemp)
            Me.columnMesiTemp = New Global.System.Data.DataColumn("MesiTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTemp)
            Me.columnGiorniTemp = New Global.System.Data.DataColumn("GiorniTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTemp)
            Me.columnAdPersona = New Global.System.Data.DataColumn("AdPersona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersona)
            Me.columnClasseAssegnata = New Global.System.Data.DataColumn("ClasseAssegnata", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseAssegnata)
            Me.columnDataProssimocambio = New Global.System.Data.DataColumn("DataProssimocambio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProssimocambio)
            Me.columnClasseSucc = New Global.System.Data.DataColumn("ClasseSucc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseSucc)
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnAnniTot.DefaultValue = CType(0,Short)
            Me.columnMesiTot.DefaultValue = CType(0,Short)
            Me.columnGiorniTot.DefaultValue = CType(0,Short)
            Me.columnAnniTemp.DefaultValue = CType(0,Short)
            Me.columnMesiTemp.DefaultValue = CType(0,Short)
            Me.columnAdPersona.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCambioMansioneRow() As CambioMansioneRow
            Return CType(Me.NewRow,CambioMansioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CambioMansioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CambioMansioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CambioMansioneRowChangedEvent) Is Nothing) Then
                RaiseEvent CambioMansioneRowChanged(Me, New CambioMansioneRowChangeEvent(CType(e.Row,CambioMansioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CambioMansioneRowChangingEvent) Is Nothing) Then
                RaiseEvent CambioMansioneRowChanging(Me, New CambioMansioneRowChangeEvent(CType(e.Row,CambioMansioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CambioMansioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent CambioMansioneRowDeleted(Me, New CambioMansioneRowChangeEvent(CType(e.Row,CambioMansioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CambioMansioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent CambioMansioneRowDeleting(Me, New CambioMansioneRowChangeEvent(CType(e.Row,CambioMansioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCambioMansioneRow(ByVal row As CambioMansioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsInquadramenti = New DtsInquadramenti()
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
            attribute2.FixedValue = "CambioMansioneDataTable"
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
    Partial Public Class Inquadro96Row
        Inherits Global.System.Data.DataRow
        
        Private tableInquadro96 As Inquadro96DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInquadro96 = CType(Me.Table,Inquadro96DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.DataCorrenteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCorrente' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.DataCorrenteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

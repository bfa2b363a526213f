Option Strict Off
Option Explicit On

Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InquadroDSGADataTable
        Inherits Global.System.Data.TypedTableBase(Of InquadroDSGARow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCalcolo As Global.System.Data.DataColumn
        
        Private columnDataCambioClasse As Global.System.Data.DataColumn
        
        Private columnStipInizDirettAmm As Global.System.Data.DataColumn
        
        Private columnStipInizRespAmm As Global.System.Data.DataColumn
        
        Private columnDiffStipIn As Global.System.Data.DataColumn
        
        Private columnDiffStipIn70 As Global.System.Data.DataColumn
        
        Private columnDifStipClasRes As Global.System.Data.DataColumn
        
        Private columnStipInquadroInizDirAmm As Global.System.Data.DataColumn
        
        Private columnStipGodimRespAmm As Global.System.Data.DataColumn
        
        Private columnStipClasseSuccRes As Global.System.Data.DataColumn
        
        Private columnStipAnzianMatRes As Global.System.Data.DataColumn
        
        Private columnMesiClasse As Global.System.Data.DataColumn
        
        Private columnMesiMaturati As Global.System.Data.DataColumn
        
        Private columnStipRateoMaturatoRes As Global.System.Data.DataColumn
        
        Private columnStipTotAssegn As Global.System.Data.DataColumn
        
        Private columnMatStipRes As Global.System.Data.DataColumn
        
        Private columnStipInfDir As Global.System.Data.DataColumn
        
        Private columnClasseDirInf As Global.System.Data.DataColumn
        
        Private columnStipSupDir As Global.System.Data.DataColumn
        
        Private columnClasseDirSup As Global.System.Data.DataColumn
        
        Private columnDifStipDir As Global.System.Data.DataColumn
        
        Private columnGiorniDellaClasse As Global.System.Data.DataColumn
        
        Private columnDiffStipTemporizza As Global.System.Data.DataColumn
        
        Private columnGiorniMaturati As Global.System.Data.DataColumn
        
        Private columnAnniTot As Global.System.Data.DataColumn
        
        Private columnMesiTot As Global.System.Data.DataColumn
        
        Private columnGiorniTot As Global.System.Data.DataColumn
        
        Private columnAnniTemp As Global.System.Data.DataColumn
        
        Private columnMesiTemp As Global.System.Data.DataColumn
        
        Private columnGiorniTemp As Global.System.Data.DataColumn
        
        Private columnAdPersona As Global.System.Data.DataColumn
        
        Private columnClasseAssegnata As Global.System.Data.DataColumn
        
        Private columnDataProssimocambio As Global.System.Data.DataColumn
        
        Private columnClasseSucc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddInquadroDSGARow(ByVal CodiceDipende As String, ByVal DataCalcolo As Date, ByVal DataCambioClasse As Date, ByVal StipInizDirettAmm As Decimal, ByVal StipInizRespAmm As Decimal, ByVal DiffStipIn As Decimal, ByVal DiffStipIn70 As Decimal, ByVal DifStipClasRes As Decimal, ByVal StipInquadroInizDirAmm As Decimal, ByVal StipGodimRespAmm As Decimal, ByVal StipClasseSuccRes As Decimal, ByVal StipAnzianMatRes As Decimal, ByVal MesiClasse As Short, ByVal MesiMaturati As Short, ByVal StipRateoMaturatoRes As Decimal, ByVal StipTotAssegn As Decimal, ByVal MatStipRes As Decimal, ByVal StipInfDir As Decimal, ByVal ClasseDirInf As Short, ByVal StipSupDir As Decimal, ByVal ClasseDirSup As Short, ByVal DifStipDir As Decimal, ByVal GiorniDellaClasse As Short, ByVal DiffStipTemporizza As Decimal, ByVal GiorniMaturati As Short, ByVal AnniTot As Short, ByVal MesiTot As Short, ByVal GiorniTot As Short, ByVal AnniTemp As Short, ByVal MesiTemp As Short, ByVal GiorniTemp As Short, ByVal AdPersona As Decimal, ByVal ClasseAssegnata As Short, ByVal DataProssimocambio As Date, ByVal ClasseSucc As Short) As InquadroDSGARow
            Dim rowInquadroDSGARow As InquadroDSGARow = CType(Me.NewRow,InquadroDSGARow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcolo, DataCambioClasse, StipInizDirettAmm, StipInizRespAmm, DiffStipIn, DiffStipIn70, DifStipClasRes, StipInquadroInizDirAmm, StipGodimRespAmm, StipClasseSuccRes, StipAnzianMatRes, MesiClasse, MesiMaturati, StipRateoMaturatoRes, StipTotAssegn, MatStipRes, StipInfDir, ClasseDirInf, StipSupDir, ClasseDirSup, DifStipDir, GiorniDellaClasse, DiffStipTemporizza, GiorniMaturati, AnniTot, MesiTot, GiorniTot, AnniTemp, MesiTemp, GiorniTemp, AdPersona, ClasseAssegnata, DataProssimocambio, ClasseSucc}
            rowInquadroDSGARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInquadroDSGARow)
            Return rowInquadroDSGARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InquadroDSGADataTable = CType(MyBase.Clone,InquadroDSGADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InquadroDSGADataTable()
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
            Me.columnAdPersona.DefaultValue = System.Decimal.Parse("0", System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewInquadroDSGARow() As InquadroDSGARow
            Return CType(Me.NewRow,InquadroDSGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InquadroDSGARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InquadroDSGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InquadroDSGARowChanged(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InquadroDSGARowChanging(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InquadroDSGARowDeleted(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InquadroDSGARowDeleting(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveInquadroDSGARow(ByVal row As InquadroDSGARow)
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
            attribute2.FixedValue = "InquadroDSGADataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiInserimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiInserimentoRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataRiferimento As Global.System.Data.DataColumn
        
        Private columnAnniTotali As Global.System.Data.DataColumn
        
        Private columnMesiTotali As Global.System.Data.DataColumn
        
        Private columnAnniGiuridici As Global.System.Data.DataColumn
        
        Private columnMesiGiuridici As Global.System.Data.DataColumn
        
        Private columnAnniEconomici As Global.System.Data.DataColumn
        
        Private columnMesiEconomici As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiInserimento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceDipendeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDipende
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataRiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataRiferimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniTotaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniTotali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiTotaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiTotali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniGiuridiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniGiuridici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiGiuridiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiGiuridici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniEconomiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniEconomici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiEconomiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiEconomici
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiInserimentoRow
            Get
                Return CType(Me.Rows(index),DatiInserimentoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiInserimentoRowChanging As DatiInserimentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiInserimentoRowChanged As DatiInserimentoRowChangeEventHandler
        
    End Class
    
End Class

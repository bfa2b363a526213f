Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseCopiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendioMeseCopiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnContingenzaBase = New Global.System.Data.DataColumn("ContingenzaBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaBase)
            Me.columnEtiImp01 = New Global.System.Data.DataColumn("EtiImp01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp01)
            Me.columnImp01 = New Global.System.Data.DataColumn("Imp01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp01)
            Me.columnEtiImp02 = New Global.System.Data.DataColumn("EtiImp02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp02)
            Me.columnVacanzaContratto = New Global.System.Data.DataColumn("VacanzaContratto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanzaContratto)
            Me.columnEtiImp03 = New Global.System.Data.DataColumn("EtiImp03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp03)
            Me.columnImp03 = New Global.System.Data.DataColumn("Imp03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp03)
            Me.columnEtiImp04 = New Global.System.Data.DataColumn("EtiImp04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp04)
            Me.columnImp04 = New Global.System.Data.DataColumn("Imp04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp04)
            Me.columnEtiImp05 = New Global.System.Data.DataColumn("EtiImp05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp05)
            Me.columnImp05 = New Global.System.Data.DataColumn("Imp05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp05)
            Me.columnEtiImp06 = New Global.System.Data.DataColumn("EtiImp06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp06)
            Me.columnImp06 = New Global.System.Data.DataColumn("Imp06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp06)
            Me.columnEtiImp07 = New Global.System.Data.DataColumn("EtiImp07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp07)
            Me.columnImp07 = New Global.System.Data.DataColumn("Imp07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp07)
            Me.columnEtiImp08 = New Global.System.Data.DataColumn("EtiImp08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp08)
            Me.columnImp08 = New Global.System.Data.DataColumn("Imp08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp08)
            Me.columnTotaliImpStip = New Global.System.Data.DataColumn("TotaliImpStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaliImpStip)
            Me.columnEtiRiduz01 = New Global.System.Data.DataColumn("EtiRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz01)
            Me.columnEtiDiRiduz01 = New Global.System.Data.DataColumn("EtiDiRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz01)
            Me.columnEtiSuRiduz01 = New Global.System.Data.DataColumn("EtiSuRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz01)
            Me.columnImpRiduz01 = New Global.System.Data.DataColumn("ImpRiduz01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz01)
            Me.columnEtiRiduz02 = New Global.System.Data.DataColumn("EtiRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz02)
            Me.columnEtiDiRiduz02 = New Global.System.Data.DataColumn("EtiDiRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz02)
            Me.columnEtiSuRiduz02 = New Global.System.Data.DataColumn("EtiSuRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz02)
            Me.columnImpRiduz02 = New Global.System.Data.DataColumn("ImpRiduz02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz02)
            Me.columnEtiRiduz03 = New Global.System.Data.DataColumn("EtiRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz03)
            Me.columnEtiSuRiduz03 = New Global.System.Data.DataColumn("EtiSuRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz03)
            Me.columnEtiDiRiduz03 = New Global.System.Data.DataColumn("EtiDiRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz03)
            Me.columnImpRiduz03 = New Global.System.Data.DataColumn("ImpRiduz03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz03)
            Me.columnEtiRiduz04 = New Global.System.Data.DataColumn("EtiRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz04)
            Me.columnEtiDiRiduz04 = New Global.System.Data.DataColumn("EtiDiRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz04)
            Me.columnEtiSuRiduz04 = New Global.System.Data.DataColumn("EtiSuRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz04)
            Me.columnImpRiduz04 = New Global.System.Data.DataColumn("ImpRiduz04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz04)
            Me.columnTotaleRiduz = New Global.System.Data.DataColumn("TotaleRiduz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRiduz)
            Me.columnTotaleStipendi = New Global.System.Data.DataColumn("TotaleStipendi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleStipendi)
            Me.columnRitTesStipendi = New Global.System.Data.DataColumn("RitTesStipendi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesStipendi)
            Me.columnRitOpPreStip = New Global.System.Data.DataColumn("RitOpPreStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreStip)
            Me.columnRitFondoCredito = New Global.System.Data.DataColumn("RitFondoCredito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitFondoCredito)
            Me.columnRitAssSanitaria = New Global.System.Data.DataColumn("RitAssSanitaria", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitAssSanitaria)
            Me.columnRitTesIIS = New Global.System.Data.DataColumn("RitTesIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesIIS)
            Me.columnRitOpPreIIS = New Global.System.Data.DataColumn("RitOpPreIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreIIS)
            Me.columnRitEnam = New Global.System.Data.DataColumn("RitEnam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitEnam)
            Me.columnTotaleRitenute = New Global.System.Data.DataColumn("TotaleRitenute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRitenute)
            Me.columnDetLavDip = New Global.System.Data.DataColumn("DetLavDip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetLavDip)
            Me.columnDEtConiuge = New Global.System.Data.DataColumn("DEtConiuge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEtConiuge)
            Me.columnDetFigli = New Global.System.Data.DataColumn("DetFigli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetFigli)
            Me.columnDEtAltri = New Global.System.Data.DataColumn("DEtAltri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEtAltri)
            Me.columnDeduzBase = New Global.System.Data.DataColumn("DeduzBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzBase)
            Me.columnDeduzFam = New Global.System.Data.DataColumn("DeduzFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzFam)
            Me.columnIrpef6 = New Global.System.Data.DataColumn("Irpef6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef6)
            Me.columnIrpefRegionale = New Global.System.Data.DataColumn("IrpefRegionale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefRegionale)
            Me.columnStipendioNetto = New Global.System.Data.DataColumn("StipendioNetto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioNetto)
            Me.columnMansione = New Global.System.Data.DataColumn("Mansione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansione)
            Me.columnImponibileIrpef = New Global.System.Data.DataColumn("ImponibileIrpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileIrpef)
            Me.columnIrpefLordo = New Global.System.Data.DataColumn("IrpefLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefLordo)
            Me.columnIrpef = New Global.System.Data.DataColumn("Irpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef)
            Me.columnCodiceDipende.MaxLength = 10
            Me.columnEtiImp02.Caption = "EtiImp01"
            Me.columnImpRiduz02.Caption = "ImpRidur01"
            Me.columnRitTesStipendi.Caption = "TotaleStipendi"
            Me.columnRitOpPreStip.Caption = "TotaleStipendi"
            Me.columnRitFondoCredito.Caption = "TotaleStipendi"
            Me.columnRitAssSanitaria.Caption = "TotaleStipendi"
            Me.columnRitTesIIS.Caption = "TotaleStipendi"
            Me.columnRitOpPreIIS.Caption = "TotaleStipendi"
            Me.columnRitEnam.Caption = "TotaleStipendi"
            Me.columnTotaleRitenute.Caption = "TotaleStipendi"
            Me.columnDetLavDip.Caption = "TotaleStipendi"
            Me.columnDEtConiuge.Caption = "TotaleStipendi"
            Me.columnDetFigli.Caption = "TotaleStipendi"
            Me.columnDEtAltri.Caption = "TotaleStipendi"
            Me.columnDeduzBase.Caption = "TotaleStipendi"
            Me.columnDeduzFam.Caption = "TotaleStipendi"
            Me.columnIrpef6.Caption = "TotaleStipendi"
            Me.columnIrpefRegionale.Caption = "TotaleStipendi"
            Me.columnStipendioNetto.Caption = "TotaleStipendi"
            Me.columnMansione.Caption = "TotaleStipendi"
            Me.columnImponibileIrpef.Caption = "TotaleStipendi"
            Me.columnIrpefLordo.Caption = "TotaleStipendi"
            Me.columnIrpef.Caption = "TotaleStipendi"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewStipendioMeseCopiaRow() As StipendioMeseCopiaRow
            Return CType(Me.NewRow,StipendioMeseCopiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StipendioMeseCopiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StipendioMeseCopiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StipendioMeseCopiaRowChanged(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StipendioMeseCopiaRowChanging(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StipendioMeseCopiaRowDeleted(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StipendioMeseCopiaRowDeleting(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveStipendioMeseCopiaRow(ByVal row As StipendioMeseCopiaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsCalcoli = New DtsCalcoli()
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
            attribute2.FixedValue = "StipendioMeseCopiaDataTable"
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
    Partial Public Class PrevisioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrevisioniRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnAnnoStipendio As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private columnAnniStipendio As Global.System.Data.DataColumn
        
        Private columnImpStipendio As Global.System.Data.DataColumn
        
        Private columnAnnoPensione As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnImpPensione As Global.System.Data.DataColumn
        
        Private columnAnniBuonuscita As Global.System.Data.DataColumn
        
        Private columnImpBuonuscita As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Previsioni"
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
        Public ReadOnly Property AnnoStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnoPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniBuonuscitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniBuonuscita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBuonuscitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBuonuscita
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrevisioniRow
            Get
                Return CType(Me.Rows(index),PrevisioniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrevisioniRowChanging As PrevisioniRowChangeEventHandler
        
    End Class
    
End Class

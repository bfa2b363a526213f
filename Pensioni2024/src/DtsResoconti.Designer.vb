Option Strict Off
Option Explicit On

Partial Public Class DtsResoconti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatePensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatePensioneRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnDataCessazione As Global.System.Data.DataColumn
        
        Private columnDataPensioneVecchiaia As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata As Global.System.Data.DataColumn
        
        Private columnDataPensioneDufficio As Global.System.Data.DataColumn
        
        Private columnDataCompimento65Anni As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota100 As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota102 As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota103 As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota103_Contributivo As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Fornero As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Quota100 As Global.System.Data.DataColumn
        
        Private columnData35AnniOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataEtaOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnNumeroFigliOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnEtaNecessariaOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnAnniTotalizzazione As Global.System.Data.DataColumn
        
        Private columnMesiTotalizzazione As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatePensioneRowChanging As DatePensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatePensioneRowChanged As DatePensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatePensioneRowDeleting As DatePensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatePensioneRowDeleted As DatePensioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDatePensioneRow(ByVal row As DatePensioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatePensioneRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneDufficio As Date,  _
                    ByVal DataCompimento65Anni As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneQuota102 As Date,  _
                    ByVal DataPensioneQuota103 As Date,  _
                    ByVal DataPensioneQuota103_Contributivo As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Date,  _
                    ByVal Data35AnniOpzioneDonna As Date,  _
                    ByVal DataEtaOpzioneDonna As Date,  _
                    ByVal DataOpzioneDonna As Date,  _
                    ByVal NumeroFigliOpzioneDonna As Short,  _
                    ByVal EtaNecessariaOpzioneDonna As Short,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal AnniTotalizzazione As Short,  _
                    ByVal MesiTotalizzazione As Short) As DatePensioneRow
            Dim rowDatePensioneRow As DatePensioneRow = CType(Me.NewRow,DatePensioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataPensione, DataCessazione, DataPensioneVecchiaia, DataPensioneAnticipata, DataPensioneDufficio, DataCompimento65Anni, DataPensioneQuota100, DataPensioneQuota102, DataPensioneQuota103, DataPensioneQuota103_Contributivo, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Data35AnniOpzioneDonna, DataEtaOpzioneDonna, DataOpzioneDonna, NumeroFigliOpzioneDonna, EtaNecessariaOpzioneDonna, AnniPensione, MesiPensione, AnniTotalizzazione, MesiTotalizzazione}
            rowDatePensioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatePensioneRow)
            Return rowDatePensioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatePensioneDataTable = CType(MyBase.Clone,DatePensioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatePensioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnDataPensioneVecchiaia = MyBase.Columns("DataPensioneVecchiaia")
            Me.columnDataPensioneAnticipata = MyBase.Columns("DataPensioneAnticipata")
            Me.columnDataPensioneDufficio = MyBase.Columns("DataPensioneDufficio")
            Me.columnDataCompimento65Anni = MyBase.Columns("DataCompimento65Anni")
            Me.columnDataPensioneQuota100 = MyBase.Columns("DataPensioneQuota100")
            Me.columnDataPensioneQuota102 = MyBase.Columns("DataPensioneQuota102")
            Me.columnDataPensioneQuota103 = MyBase.Columns("DataPensioneQuota103")
            Me.columnDataPensioneQuota103_Contributivo = MyBase.Columns("DataPensioneQuota103_Contributivo")
            Me.columnDataPensioneAnticipata_Fornero = MyBase.Columns("DataPensioneAnticipata_Fornero")
            Me.columnDataPensioneAnticipata_Quota100 = MyBase.Columns("DataPensioneAnticipata_Quota100")
            Me.columnData35AnniOpzioneDonna = MyBase.Columns("Data35AnniOpzioneDonna")
            Me.columnDataEtaOpzioneDonna = MyBase.Columns("DataEtaOpzioneDonna")
            Me.columnDataOpzioneDonna = MyBase.Columns("DataOpzioneDonna")
            Me.columnNumeroFigliOpzioneDonna = MyBase.Columns("NumeroFigliOpzioneDonna")
            Me.columnEtaNecessariaOpzioneDonna = MyBase.Columns("EtaNecessariaOpzioneDonna")
            Me.columnAnniPensione = MyBase.Columns("AnniPensione")
            Me.columnMesiPensione = MyBase.Columns("MesiPensione")
            Me.columnAnniTotalizzazione = MyBase.Columns("AnniTotalizzazione")
            Me.columnMesiTotalizzazione = MyBase.Columns("MesiTotalizzazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
            Me.columnDataPensioneVecchiaia = New Global.System.Data.DataColumn("DataPensioneVecchiaia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneVecchiaia)
            Me.columnDataPensioneAnticipata = New Global.System.Data.DataColumn("DataPensioneAnticipata", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata)
            Me.columnDataPensioneDufficio = New Global.System.Data.DataColumn("DataPensioneDufficio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneDufficio)
            Me.columnDataCompimento65Anni = New Global.System.Data.DataColumn("DataCompimento65Anni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCompimento65Anni)
            Me.columnDataPensioneQuota100 = New Global.System.Data.DataColumn("DataPensioneQuota100", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota100)
            Me.columnDataPensioneQuota102 = New Global.System.Data.DataColumn("DataPensioneQuota102", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota102)
            Me.columnDataPensioneQuota103 = New Global.System.Data.DataColumn("DataPensioneQuota103", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota103)
            Me.columnDataPensioneQuota103_Contributivo = New Global.System.Data.DataColumn("DataPensioneQuota103_Contributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota103_Contributivo)
            Me.columnDataPensioneAnticipata_Fornero = New Global.System.Data.DataColumn("DataPensioneAnticipata_Fornero", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Fornero)
            Me.columnDataPensioneAnticipata_Quota100 = New Global.System.Data.DataColumn("DataPensioneAnticipata_Quota100", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Quota100)
            Me.columnData35AnniOpzioneDonna = New Global.System.Data.DataColumn("Data35AnniOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData35AnniOpzioneDonna)
            Me.columnDataEtaOpzioneDonna = New Global.System.Data.DataColumn("DataEtaOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEtaOpzioneDonna)
            Me.columnDataOpzioneDonna = New Global.System.Data.DataColumn("DataOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOpzioneDonna)
            Me.columnNumeroFigliOpzioneDonna = New Global.System.Data.DataColumn("NumeroFigliOpzioneDonna", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFigliOpzioneDonna)
            Me.columnEtaNecessariaOpzioneDonna = New Global.System.Data.DataColumn("EtaNecessariaOpzioneDonna", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaNecessariaOpzioneDonna)
            Me.columnAnniPensione = New Global.System.Data.DataColumn("AnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione)
            Me.columnMesiPensione = New Global.System.Data.DataColumn("MesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione)
            Me.columnAnniTotalizzazione = New Global.System.Data.DataColumn("AnniTotalizzazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotalizzazione)
            Me.columnMesiTotalizzazione = New Global.System.Data.DataColumn("MesiTotalizzazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotalizzazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DatiCalcolatiKey11", New Global.System.Data.DataColumn() {Me.columnCodiceDipende}, false))
            Me.columnCodiceDipende.Unique = true
            Me.columnDataPensioneDufficio.Caption = "Data Pensione D'Ufficio"
            Me.columnDataCompimento65Anni.Caption = "Data Compimento 65 Anni"
            Me.columnDataPensioneQuota102.Caption = "DataPensioneQuota100"
            Me.columnDataPensioneQuota103.Caption = "DataPensioneQuota100"
            Me.columnDataPensioneQuota103_Contributivo.Caption = "DataPensioneQuota100"
            Me.columnNumeroFigliOpzioneDonna.Caption = "AnniPensione"
            Me.columnNumeroFigliOpzioneDonna.DefaultValue = CType(0,Short)
            Me.columnEtaNecessariaOpzioneDonna.Caption = "AnniPensione"
            Me.columnEtaNecessariaOpzioneDonna.DefaultValue = CType(0,Short)
            Me.columnAnniPensione.DefaultValue = CType(0,Short)
            Me.columnMesiPensione.DefaultValue = CType(0,Short)
            Me.columnAnniTotalizzazione.Caption = "AnniPensione"
            Me.columnAnniTotalizzazione.DefaultValue = CType(0,Short)
            Me.columnMesiTotalizzazione.Caption = "MesiPensione"
            Me.columnMesiTotalizzazione.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDatePensioneRow() As DatePensioneRow
            Return CType(Me.NewRow,DatePensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatePensioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatePensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatePensioneRowChanged(Me, New DatePensioneRowChangeEvent(CType(e.Row,DatePensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatePensioneRowChanging(Me, New DatePensioneRowChangeEvent(CType(e.Row,DatePensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatePensioneRowDeleted(Me, New DatePensioneRowChangeEvent(CType(e.Row,DatePensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatePensioneRowDeleting(Me, New DatePensioneRowChangeEvent(CType(e.Row,DatePensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDatePensioneRow(ByVal row As DatePensioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsResoconti = New DtsResoconti()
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
            attribute2.FixedValue = "DatePensioneDataTable"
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
    '''Represenst the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TFSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TFSRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataTFS As Global.System.Data.DataColumn
        
        Private columnAnniTFS As Global.System.Data.DataColumn
        
        Private columnAnniPreruoloRiscattati As Global.System.Data.DataColumn
        
        Private columnAnniRuolo As Global.System.Data.DataColumn
        
        Private columnMesiConvenzionali As Global.System.Data.DataColumn
        
        Private columnStipendioBase As Global.System.Data.DataColumn
        
        Private columnStipendioUtile As Global.System.Data.DataColumn
        
        Private columnStipendioRiferimento As Global.System.Data.DataColumn
        
        Private columnIISBuonuscita As Global.System.Data.DataColumn
        
        Private columnIISNettoBuonuscita As Global.System.Data.DataColumn
        
        Private columnBuonuscitaLorda As Global.System.Data.DataColumn
        
        Private columnBuonuscitaAnniRuolo As Global.System.Data.DataColumn
        
        Private columnTotaleLordo As Global.System.Data.DataColumn
        
        Private columnTotaleNettoPerBuonuscita As Global.System.Data.DataColumn
        
        Private columnImportoMesiConvenzionali As Global.System.Data.DataColumn
        
        Private columnImportoPerEsenzione As Global.System.Data.DataColumn
        
        Private columnImportoEsente As Global.System.Data.DataColumn
        
        Private columnImportoPerRiduzione As Global.System.Data.DataColumn
        
        Private columnImportoRiduzione As Global.System.Data.DataColumn
        
        Private columnImportoTotaleRiduzione As Global.System.Data.DataColumn
        
        Private columnStipRiferimento As Global.System.Data.DataColumn
        
        Private columnImponibileIrpef As Global.System.Data.DataColumn
        
        Private columnPercIrpefBuon As Global.System.Data.DataColumn
        
        Private columnImportoIrpefBuon As Global.System.Data.DataColumn
        
        Private columnImportoNettoBuon As Global.System.Data.DataColumn
        
        Private columnImportoTotaleBuon As Global.System.Data.DataColumn
        
        Private columnQuotaAnnoTotale As Global.System.Data.DataColumn
        
        Private columnQuotaInteresseTotale As Global.System.Data.DataColumn
        
        Private columnTFRLordo As Global.System.Data.DataColumn
        
        Private columnPercSuQuotaAnno As Global.System.Data.DataColumn
        
        Private columnIrpefSuQuotaAnno As Global.System.Data.DataColumn
        
        Private columnIrpefSuQuotaInteresse As Global.System.Data.DataColumn
        
        Private columnTotaleNetto As Global.System.Data.DataColumn
        
        Private columnImportoTotaleNetto As Global.System.Data.DataColumn
        
        Private columnImportoTotaleNetto_TFR_TFS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TFS"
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
        Public ReadOnly Property DataTFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTFS
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiUtiliPensioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnCodiceTipoDato = New Global.System.Data.DataColumn("CodiceTipoDato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoDato)
            Me.columnAnniRuoloPensione = New Global.System.Data.DataColumn("AnniRuoloPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniRuoloPensione)
            Me.columnMesiRuoloPensione = New Global.System.Data.DataColumn("MesiRuoloPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiRuoloPensione)
            Me.columnGiorniRuoloPensione = New Global.System.Data.DataColumn("GiorniRuoloPensione", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniRuoloPensione)
            Me.columnAnniTotaliPensione = New Global.System.Data.DataColumn("AnniTotaliPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotaliPensione)
            Me.columnMesiTotaliPensione = New Global.System.Data.DataColumn("MesiTotaliPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotaliPensione)
            Me.columnGiorniTotaliPensione = New Global.System.Data.DataColumn("GiorniTotaliPensione", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTotaliPensione)
            Me.columnAnniTotaliBuonuscita = New Global.System.Data.DataColumn("AnniTotaliBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotaliBuonuscita)
            Me.columnMesiTotaliBuonuscita = New Global.System.Data.DataColumn("MesiTotaliBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotaliBuonuscita)
            Me.columnGiorniTotaliBuonuscita = New Global.System.Data.DataColumn("GiorniTotaliBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTotaliBuonuscita)
            Me.columnAnniTotalizzazione = New Global.System.Data.DataColumn("AnniTotalizzazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotalizzazione)
            Me.columnMesiTotalizzazione = New Global.System.Data.DataColumn("MesiTotalizzazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotalizzazione)
            Me.columnGiorniTotalizzazione = New Global.System.Data.DataColumn("GiorniTotalizzazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTotalizzazione)
            Me.columnAnniTotaliPensioneConCumulo = New Global.System.Data.DataColumn("AnniTotaliPensioneConCumulo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotaliPensioneConCumulo)
            Me.columnMesiTotaliPensioneConCumulo = New Global.System.Data.DataColumn("MesiTotaliPensioneConCumulo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotaliPensioneConCumulo)
            Me.columnGiorniTotaliPensioneConCumulo = New Global.System.Data.DataColumn("GiorniTotaliPensioneConCumulo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTotaliPensioneConCumulo)
            Me.columnCKOrfanodiGuerra = New Global.System.Data.DataColumn("CKOrfanodiGuerra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKOrfanodiGuerra)
            Me.columnMesiConvenzionaliBuon = New Global.System.Data.DataColumn("MesiConvenzionaliBuon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiConvenzionaliBuon)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnTipoPensione = New Global.System.Data.DataColumn("TipoPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnEtaAnniFineAnnoPensione = New Global.System.Data.DataColumn("EtaAnniFineAnnoPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniFineAnnoPensione)
            Me.columnEtaMesiFineAnnoPensione = New Global.System.Data.DataColumn("EtaMesiFineAnnoPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiFineAnnoPensione)
            Me.columnEtaAnniDataPensione = New Global.System.Data.DataColumn("EtaAnniDataPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniDataPensione)
            Me.columnEtaMesiDataPensione = New Global.System.Data.DataColumn("EtaMesiDataPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiDataPensione)
            Me.columnPensioneAnniFineAnno = New Global.System.Data.DataColumn("PensioneAnniFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensioneAnniFineAnno)
            Me.columnPensioneMesiFineAnno = New Global.System.Data.DataColumn("PensioneMesiFineAnno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensioneMesiFineAnno)
            Me.columnTotaleUtileAnni = New Global.System.Data.DataColumn("TotaleUtileAnni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleUtileAnni)
            Me.columnTotaleUtileMesi = New Global.System.Data.DataColumn("TotaleUtileMesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleUtileMesi)
            Me.columnPartTimeCK = New Global.System.Data.DataColumn("PartTimeCK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartTimeCK)
            Me.columnPartTimeAnni = New Global.System.Data.DataColumn("PartTimeAnni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartTimeAnni)
            Me.columnPartTimeMesi = New Global.System.Data.DataColumn("PartTimeMesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartTimeMesi)
            Me.columnFinaleAnni = New Global.System.Data.DataColumn("FinaleAnni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinaleAnni)
            Me.columnFinaleMesi = New Global.System.Data.DataColumn("FinaleMesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinaleMesi)
            Me.columnFine92Anni = New Global.System.Data.DataColumn("Fine92Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine92Anni)
            Me.columnFine92Mesi = New Global.System.Data.DataColumn("Fine92Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine92Mesi)
            Me.columnFine92Perc = New Global.System.Data.DataColumn("Fine92Perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine92Perc)
            Me.columnFine95Anni = New Global.System.Data.DataColumn("Fine95Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine95Anni)
            Me.columnFine95Mesi = New Global.System.Data.DataColumn("Fine95Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine95Mesi)
            Me.columnFine95Perc = New Global.System.Data.DataColumn("Fine95Perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine95Perc)
            Me.columnFine97Anni = New Global.System.Data.DataColumn("Fine97Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine97Anni)
            Me.columnFine97Mesi = New Global.System.Data.DataColumn("Fine97Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine97Mesi)
            Me.columnFine97Perc = New Global.System.Data.DataColumn("Fine97Perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine97Perc)
            Me.columnFine2011Anni = New Global.System.Data.DataColumn("Fine2011Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine2011Anni)
            Me.columnFine2011Mesi = New Global.System.Data.DataColumn("Fine2011Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine2011Mesi)
            Me.columnFine2011Perc = New Global.System.Data.DataColumn("Fine2011Perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine2011Perc)
            Me.columnDataPensioneAnni = New Global.System.Data.DataColumn("DataPensioneAnni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnni)
            Me.columnDataPensioneMesi = New Global.System.Data.DataColumn("DataPensioneMesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneMesi)
            Me.columnDataPensionePerc = New Global.System.Data.DataColumn("DataPensionePerc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensionePerc)
            Me.columnPercentualeContributivo = New Global.System.Data.DataColumn("PercentualeContributivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeContributivo)
            Me.columnAnniUtiliBuonuscita = New Global.System.Data.DataColumn("AnniUtiliBuonuscita", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniUtiliBuonuscita)
            Me.columnDataPensioneVecchiaia = New Global.System.Data.DataColumn("DataPensioneVecchiaia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneVecchiaia)
            Me.columnDataPensioneAnzianita = New Global.System.Data.DataColumn("DataPensioneAnzianita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnzianita)
            Me.columnDataPensioneAnticipata = New Global.System.Data.DataColumn("DataPensioneAnticipata", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata)
            Me.columnDataPensioneQuota100 = New Global.System.Data.DataColumn("DataPensioneQuota100", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota100)
            Me.columnDataPensioneQuota102 = New Global.System.Data.DataColumn("DataPensioneQuota102", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota102)
            Me.columnDataPensioneAnticipata_Fornero = New Global.System.Data.DataColumn("DataPensioneAnticipata_Fornero", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Fornero)
            Me.columnDataPensioneAnticipata_Quota100 = New Global.System.Data.DataColumn("DataPensioneAnticipata_Quota100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Quota100)
            Me.columnSpiega = New Global.System.Data.DataColumn("Spiega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpiega)
            Me.columnCodiceTipoDato.DefaultValue = CType("CL",String)
            Me.columnCodiceTipoDato.MaxLength = 2
            Me.columnAnniRuoloPensione.Caption = "Anni Ruolo Pensione"
            Me.columnAnniRuoloPensione.DefaultValue = CType(0,Short)
            Me.columnMesiRuoloPensione.Caption = "Mesi Ruolo Pensione"
            Me.columnMesiRuoloPensione.DefaultValue = CType(0,Short)
            Me.columnGiorniRuoloPensione.Caption = "Giorni Ruolo Pensione"
            Me.columnGiorniRuoloPensione.DefaultValue = CType(0,UShort)
            Me.columnAnniTotaliPensione.DefaultValue = CType(0,Short)
            Me.columnMesiTotaliPensione.Caption = "Mesi TotalePensione"
            Me.columnMesiTotaliPensione.DefaultValue = CType(0,Short)
            Me.columnGiorniTotaliPensione.Caption = "Giorni Totale Pensione"
            Me.columnGiorniTotaliPensione.DefaultValue = CType(0,UShort)
            Me.columnAnniTotaliBuonuscita.Caption = "AnniTotaliBuonusita"
            Me.columnAnniTotaliBuonuscita.DefaultValue = CType(0,Short)
            Me.columnMesiTotaliBuonuscita.Caption = "Mesi Totale Buonuscita"
            Me.columnMesiTotaliBuonuscita.DefaultValue = CType(0,Short)
            Me.columnGiorniTotaliBuonuscita.Caption = "Giorni Totali Buonuscita"
            Me.columnAnniTotalizzazione.Caption = "Anni Totaliuzzazione"
            Me.columnAnniTotalizzazione.DefaultValue = CType(0,Short)
            Me.columnMesiTotalizzazione.Caption = "Mesi Totalizzazione"
            Me.columnMesiTotalizzazione.DefaultValue = CType(0,Short)
            Me.columnGiorniTotalizzazione.Caption = "Giorni Totalizzazione"
            Me.columnGiorniTotalizzazione.DefaultValue = CType(0,Short)
            Me.columnAnniTotaliPensioneConCumulo.DefaultValue = CType(0,Short)
            Me.columnMesiTotaliPensioneConCumulo.Caption = "Mesi TotalePensioneConCumulo"
            Me.columnMesiTotaliPensioneConCumulo.DefaultValue = CType(0,Short)
            Me.columnGiorniTotaliPensioneConCumulo.Caption = "Mesi TotalePensioneConCumulo"
            Me.columnGiorniTotaliPensioneConCumulo.DefaultValue = CType(0,Short)
            Me.columnEtaAnniDataPensione.Caption = "EtaAnniDataPensie"
            Me.columnPartTimeAnni.DefaultValue = CType(0,Short)
            Me.columnPartTimeMesi.DefaultValue = CType(0,Short)
            Me.columnDataPensioneQuota102.Caption = "DataPensioneQuota100"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDatiUtiliPensioneRow() As DatiUtiliPensioneRow
            Return CType(Me.NewRow,DatiUtiliPensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiUtiliPensioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiUtiliPensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiUtiliPensioneRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPensioneRowChanged(Me, New DatiUtiliPensioneRowChangeEvent(CType(e.Row,DatiUtiliPensioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiUtiliPensioneRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPensioneRowChanging(Me, New DatiUtiliPensioneRowChangeEvent(CType(e.Row,DatiUtiliPensioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiUtiliPensioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPensioneRowDeleted(Me, New DatiUtiliPensioneRowChangeEvent(CType(e.Row,DatiUtiliPensioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiUtiliPensioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPensioneRowDeleting(Me, New DatiUtiliPensioneRowChangeEvent(CType(e.Row,DatiUtiliPensioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDatiUtiliPensioneRow(ByVal row As DatiUtiliPensioneRow)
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
            attribute2.FixedValue = "DatiUtiliPensioneDataTable"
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
    Partial Public Class DatiCalcolatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnDataCessazione As Global.System.Data.DataColumn
        
        Private columnDataFineRetributivo As Global.System.Data.DataColumn
        
        Private columnDataInizioContributivo As Global.System.Data.DataColumn
        
        Private columnBakDataContributivo As Global.System.Data.DataColumn
        
        Private columnClasseOggi As Global.System.Data.DataColumn
        
        Private columnAnniDiRuolo As Global.System.Data.DataColumn
        
        Private columnMesidiRuolo As Global.System.Data.DataColumn
        
        Private columnAnniDiBuonuscita As Global.System.Data.DataColumn
        
        Private columnAnniPensioneFineAnno As Global.System.Data.DataColumn
        
        Private columnMesiPensioneFineAnno As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnAnniPensione92 As Global.System.Data.DataColumn
        
        Private columnMesiPensione92 As Global.System.Data.DataColumn
        
        Private columnAnnida92 As Global.System.Data.DataColumn
        
        Private columnMesiDa92 As Global.System.Data.DataColumn
        
        Private columnMesiUtiliRateo96 As Global.System.Data.DataColumn
        
        Private columnAnniPensione95 As Global.System.Data.DataColumn
        
        Private columnMesiPensione95 As Global.System.Data.DataColumn
        
        Private columnAnniPensione94 As Global.System.Data.DataColumn
        
        Private columnMesiPensione94 As Global.System.Data.DataColumn
        
        Private columnAnniPensione2011 As Global.System.Data.DataColumn
        
        Private columnMesiPensione2011 As Global.System.Data.DataColumn
        
        Private columnAnniPensioneFineRetributivo As Global.System.Data.DataColumn
        
        Private columnMesiPensioneFineRetributivo As Global.System.Data.DataColumn
        
        Private columnAnniPensioneCessazione As Global.System.Data.DataColumn
        
        Private columnMesiPensioneCessazione As Global.System.Data.DataColumn
        
        Private columnAnniPensioneInizioRuolo As Global.System.Data.DataColumn
        
        Private columnMesiPensioneInizioRuolo As Global.System.Data.DataColumn
        
        Private columnTipoPensione As Global.System.Data.DataColumn
        
        Private columnTipoCalcoloPensione As Global.System.Data.DataColumn
        
        Private columnOpzioneTuttoContributivo As Global.System.Data.DataColumn
        
        Private columnDataInizioTFR As Global.System.Data.DataColumn
        
        Private columnDataCalcoloTFS As Global.System.Data.DataColumn
        
        Private columnEtaAnniFineAnno As Global.System.Data.DataColumn
        
        Private columnEtaMesiFineAnno As Global.System.Data.DataColumn
        
        Private columnEtaAnniPensione As Global.System.Data.DataColumn
        
        Private columnEtaMesiPensione As Global.System.Data.DataColumn
        
        Private columnAnniPartTime As Global.System.Data.DataColumn
        
        Private columnMesiPartTime As Global.System.Data.DataColumn
        
        Private columnDataFigurativaInizioPreruolo As Global.System.Data.DataColumn
        
        Private columnDataPensioneVecchiaia As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata As Global.System.Data.DataColumn
        
        Private columnDataPensioneDufficio As Global.System.Data.DataColumn
        
        Private columnDataCompimento65Anni As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota100 As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota102 As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Fornero As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Quota100 As Global.System.Data.DataColumn
        
        Private columnData35AnniOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataEtaOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataOpzioneDonna As Global.System.Data.DataColumn
        
        Private columnDataInizioUsoEmolumenti As Global.System.Data.DataColumn
        
        Private columnPercPensRet92 As Global.System.Data.DataColumn
        
        Private columnPercPensRet95 As Global.System.Data.DataColumn
        
        Private columnPercPensRetFine2011 As Global.System.Data.DataColumn
        
        Private columnPercPensFineRetributivo As Global.System.Data.DataColumn
        
        Private columnPercPensTotRetFin As Global.System.Data.DataColumn
        
        Private columnDiffPercPensFinRet_92 As Global.System.Data.DataColumn
        
        Private columnDiffPercPensTotRetFin_2011 As Global.System.Data.DataColumn
        
        Private columnPercContrib As Global.System.Data.DataColumn
        
        Private columnSpiega As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCalcolatiRowChanging As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCalcolatiRowChanged As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleting As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleted As DatiCalcolatiRowChangeEventHandler
        
        Private Shared columnDataInizioUsoEmolumenti_defaultValue As Date = Date.Parse("3000-01-01T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiCalcolati"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiCalcolati"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property DataPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPensione
            End Get
        End Property
        
    End Class
    
End Class

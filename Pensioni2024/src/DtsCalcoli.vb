' Holds, inside a DataSet, one in-memory table of per-employee figures: a code string, many
' Decimal amounts, and label strings paired with amounts, running through totals, withholdings and
' deductions to a net value. The table only stores values it is given and computes none of them.
' InitClass builds the columns in a fixed order. The positional ItemArray in AddStipendioMeseRow
' depends on that order, and the name lookups in InitVars depend on those names. Rows come from
' NewRow, which goes through NewRowFromBuilder, and the base row notifications are re-raised as
' typed events once the base handlers have run.
Partial Public Class DtsCalcoli
    Inherits DataSet
    
    Partial Public Class StipendioMeseDataTable
        Inherits TypedTableBase(Of StipendioMeseRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base RowChanged event, once a change to a row has
        ''' taken effect. Handlers get the row already cast to StipendioMeseRow, plus the
        ''' DataRowAction telling whether it was an add, change, commit or rollback.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMeseRowChanged As StipendioMeseRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row's RowState becomes Deleted, so handlers can
        ''' still read its current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMeseRowDeleting As StipendioMeseRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted. Reading its current values
        ''' then throws DeletedRowInaccessibleException, so handlers need DataRowVersion.Original to
        ''' see what was removed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMeseRowDeleted As StipendioMeseRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row the caller has already built, for example one from NewStipendioMeseRow.
        ''' Rows.Add raises the changing and changed notifications with action Add, and it throws if
        ''' the row already belongs to this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddStipendioMeseRow(ByVal row As StipendioMeseRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, taking one argument per column, 57 in all,
        ''' in exactly the order InitClass creates the columns. In group 03 EtiSuRiduz03 comes
        ''' before EtiDiRiduz03, unlike groups 01, 02 and 04, because its columns were created in
        ''' that order. Callers passing arguments by position must follow this. The argument types
        ''' mirror the column types, including Short for CodiceMansione, Decimal for Mansione and
        ''' String for TotaleRiduz.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddStipendioMeseRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal CodiceMansione As Short,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal ContingenzaBase As Decimal,  _
                    ByVal RetribuzioneProfessionale As Decimal,  _
                    ByVal VacanzaContratto As Decimal,  _
                    ByVal EtiImp03 As String,  _
                    ByVal Imp03 As Decimal,  _
                    ByVal OreAggiuntive As Decimal,  _
                    ByVal EtiImp05 As String,  _
                    ByVal Adpersonam As Decimal,  _
                    ByVal EtiImp06 As String,  _
                    ByVal Imp06 As Decimal,  _
                    ByVal AumentoContratto As Decimal,  _
                    ByVal ImpTredicesima As Decimal,  _
                    ByVal TotaleImpStipendio As Decimal,  _
                    ByVal EtiRiduz01 As String,  _
                    ByVal EtiDiRiduz01 As String,  _
                    ByVal EtiSuRiduz01 As String,  _
                    ByVal ImpRiduz01 As Decimal,  _
                    ByVal EtiRiduz02 As String,  _
                    ByVal EtiDiRiduz02 As String,  _
                    ByVal EtiSuRiduz02 As String,  _
                    ByVal ImpRiduz02 As Decimal,  _
                    ByVal EtiRiduz03 As String,  _
                    ByVal EtiSuRiduz03 As String,  _
                    ByVal EtiDiRiduz03 As String,  _
                    ByVal ImpRiduz03 As Decimal,  _
                    ByVal EtiRiduz04 As String,  _
                    ByVal EtiDiRiduz04 As String,  _
                    ByVal EtiSuRiduz04 As String,  _
                    ByVal ImpRiduz04 As Decimal,  _
                    ByVal EtiTredicesima As String,  _
                    ByVal ImpRiduzTredicesima As Decimal,  _
                    ByVal TotaleRiduz As String,  _
                    ByVal TotaleStipendi As Decimal,  _
                    ByVal RitTesStipendi As Decimal,  _
                    ByVal RitOpPreStip As Decimal,  _
                    ByVal RitFondoCredito As Decimal,  _
                    ByVal RitAssSanitaria As Decimal,  _
                    ByVal RitTesIIS As Decimal,  _
                    ByVal RitOpPreIIS As Decimal,  _
                    ByVal RitEnam As Decimal,  _
                    ByVal TotaleRitenute As Decimal,  _
                    ByVal DetLavDip As Decimal,  _
                    ByVal DEtConiuge As Decimal,  _
                    ByVal DetFigli As Decimal,  _
                    ByVal DetAltriFamiliari As Decimal,  _
                    ByVal DeduzBase As Decimal,  _
                    ByVal DeduzFam As Decimal,  _
                    ByVal Irpef6 As Decimal,  _
                    ByVal IrpefRegionale As Decimal,  _
                    ByVal StipendioNetto As Decimal,  _
                    ByVal Mansione As Decimal,  _
                    ByVal ImponibileIrpef As Decimal,  _
                    ByVal IrpefLordo As Decimal,  _
                    ByVal Irpef As Decimal) As StipendioMeseRow
            ' NewRow goes through the NewRowFromBuilder override, so this cast cannot fail. The
            ' fresh row is detached and already holds the default 0 in TotaleRitenute, which the
            ' ItemArray below replaces.
            Dim rowStipendioMeseRow As StipendioMeseRow = CType(Me.NewRow,StipendioMeseRow)
            ' Values reach columns by position alone, so this array must keep the order of the
            ' Columns.Add calls in InitClass. Position 0 lands in CodiceDipende and position 56 in
            ' Irpef. Swapping two entries of the same type would store each in the other's column
            ' with no error.
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMansione, StipendioBase, ContingenzaBase, RetribuzioneProfessionale, VacanzaContratto, EtiImp03, Imp03, OreAggiuntive, EtiImp05, Adpersonam, EtiImp06, Imp06, AumentoContratto, ImpTredicesima, TotaleImpStipendio, EtiRiduz01, EtiDiRiduz01, EtiSuRiduz01, ImpRiduz01, EtiRiduz02, EtiDiRiduz02, EtiSuRiduz02, ImpRiduz02, EtiRiduz03, EtiSuRiduz03, EtiDiRiduz03, ImpRiduz03, EtiRiduz04, EtiDiRiduz04, EtiSuRiduz04, ImpRiduz04, EtiTredicesima, ImpRiduzTredicesima, TotaleRiduz, TotaleStipendi, RitTesStipendi, RitOpPreStip, RitFondoCredito, RitAssSanitaria, RitTesIIS, RitOpPreIIS, RitEnam, TotaleRitenute, DetLavDip, DEtConiuge, DetFigli, DetAltriFamiliari, DeduzBase, DeduzFam, Irpef6, IrpefRegionale, StipendioNetto, Mansione, ImponibileIrpef, IrpefLordo, Irpef}
            ' Assigning ItemArray converts each element to its column's type and enforces limits
            ' such as the 10-character MaxLength of CodiceDipende, throwing on a value that does
            ' not fit. An array longer than the column count also throws.
            rowStipendioMeseRow.ItemArray = columnValuesArray
            ' The row joins the table only here, which raises StipendioMeseRowChanging and then
            ' StipendioMeseRowChanged with action Add. If Add throws, the filled row stays
            ' detached and is not returned.
            Me.Rows.Add(rowStipendioMeseRow)
            ' The returned row is the live one held in Rows, so later property sets on it change
            ' the table's data.
            Return rowStipendioMeseRow
        End Function
        
        ''' <summary>
        ''' Returns a table with the same columns, types, captions, defaults and MaxLength as this
        ''' one, but without any rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The cast holds because the base Clone creates the copy through the CreateInstance
            ' override below.
            Dim cln As StipendioMeseDataTable = CType(MyBase.Clone,StipendioMeseDataTable)
            ' Re-points the clone's column fields at the clone's own DataColumn objects. Without
            ' this step, code that uses those fields on the clone would not reach the clone's
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable create new empty instances of this exact type, which Clone
        ''' relies on to return a StipendioMeseDataTable rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New StipendioMeseDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by looking up its name in the base Columns collection. A name
        ''' missing from the collection leaves its field as Nothing instead of throwing, so these
        ''' names must stay in step with the ones created in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups use ColumnName, never Caption, so the captions set at the end of InitClass
            ' have no effect on this binding.
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnContingenzaBase = MyBase.Columns("ContingenzaBase")
            Me.columnRetribuzioneProfessionale = MyBase.Columns("RetribuzioneProfessionale")
            Me.columnVacanzaContratto = MyBase.Columns("VacanzaContratto")
            Me.columnEtiImp03 = MyBase.Columns("EtiImp03")
            Me.columnImp03 = MyBase.Columns("Imp03")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnEtiImp05 = MyBase.Columns("EtiImp05")
            Me.columnAdpersonam = MyBase.Columns("Adpersonam")
            Me.columnEtiImp06 = MyBase.Columns("EtiImp06")
            Me.columnImp06 = MyBase.Columns("Imp06")
            Me.columnAumentoContratto = MyBase.Columns("AumentoContratto")
            Me.columnImpTredicesima = MyBase.Columns("ImpTredicesima")
            Me.columnTotaleImpStipendio = MyBase.Columns("TotaleImpStipendio")
            Me.columnEtiRiduz01 = MyBase.Columns("EtiRiduz01")
            Me.columnEtiDiRiduz01 = MyBase.Columns("EtiDiRiduz01")
            Me.columnEtiSuRiduz01 = MyBase.Columns("EtiSuRiduz01")
            Me.columnImpRiduz01 = MyBase.Columns("ImpRiduz01")
            Me.columnEtiRiduz02 = MyBase.Columns("EtiRiduz02")
            Me.columnEtiDiRiduz02 = MyBase.Columns("EtiDiRiduz02")
            Me.columnEtiSuRiduz02 = MyBase.Columns("EtiSuRiduz02")
            Me.columnImpRiduz02 = MyBase.Columns("ImpRiduz02")
            Me.columnEtiRiduz03 = MyBase.Columns("EtiRiduz03")
            ' Group 03 lists Su before Di, matching its column order. Because this lookup is by
            ' name, order has no effect here, unlike in AddStipendioMeseRow.
            Me.columnEtiSuRiduz03 = MyBase.Columns("EtiSuRiduz03")
            Me.columnEtiDiRiduz03 = MyBase.Columns("EtiDiRiduz03")
            Me.columnImpRiduz03 = MyBase.Columns("ImpRiduz03")
            Me.columnEtiRiduz04 = MyBase.Columns("EtiRiduz04")
            Me.columnEtiDiRiduz04 = MyBase.Columns("EtiDiRiduz04")
            Me.columnEtiSuRiduz04 = MyBase.Columns("EtiSuRiduz04")
            Me.columnImpRiduz04 = MyBase.Columns("ImpRiduz04")
            Me.columnEtiTredicesima = MyBase.Columns("EtiTredicesima")
            Me.columnImpRiduzTredicesima = MyBase.Columns("ImpRiduzTredicesima")
            Me.columnTotaleRiduz = MyBase.Columns("TotaleRiduz")
            Me.columnTotaleStipendi = MyBase.Columns("TotaleStipendi")
            Me.columnRitTesStipendi = MyBase.Columns("RitTesStipendi")
            Me.columnRitOpPreStip = MyBase.Columns("RitOpPreStip")
            Me.columnRitFondoCredito = MyBase.Columns("RitFondoCredito")
            Me.columnRitAssSanitaria = MyBase.Columns("RitAssSanitaria")
            Me.columnRitTesIIS = MyBase.Columns("RitTesIIS")
            Me.columnRitOpPreIIS = MyBase.Columns("RitOpPreIIS")
            Me.columnRitEnam = MyBase.Columns("RitEnam")
            Me.columnTotaleRitenute = MyBase.Columns("TotaleRitenute")
            Me.columnDetLavDip = MyBase.Columns("DetLavDip")
            Me.columnDEtConiuge = MyBase.Columns("DEtConiuge")
            Me.columnDetFigli = MyBase.Columns("DetFigli")
            Me.columnDetAltriFamiliari = MyBase.Columns("DetAltriFamiliari")
            Me.columnDeduzBase = MyBase.Columns("DeduzBase")
            Me.columnDeduzFam = MyBase.Columns("DeduzFam")
            Me.columnIrpef6 = MyBase.Columns("Irpef6")
            Me.columnIrpefRegionale = MyBase.Columns("IrpefRegionale")
            Me.columnStipendioNetto = MyBase.Columns("StipendioNetto")
            Me.columnMansione = MyBase.Columns("Mansione")
            Me.columnImponibileIrpef = MyBase.Columns("ImponibileIrpef")
            Me.columnIrpefLordo = MyBase.Columns("IrpefLordo")
            Me.columnIrpef = MyBase.Columns("Irpef")
        End Sub
        
        ''' <summary>
        ''' Defines the schema from scratch by creating each column with its type and
        ''' MappingType.Element, so it is written as a child XML element when the DataSet is
        ''' serialized. Columns are appended in this order, which fixes the positions used by
        ''' ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' CodiceDipende is the only column given a length limit, and that limit is applied
            ' after all columns exist.
            Me.columnCodiceDipende = New DataColumn("CodiceDipende", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            ' CodiceMansione is typed Short, so only values from -32768 to 32767 can be stored in
            ' it.
            Me.columnCodiceMansione = New DataColumn("CodiceMansione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnStipendioBase = New DataColumn("StipendioBase", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnContingenzaBase = New DataColumn("ContingenzaBase", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaBase)
            Me.columnRetribuzioneProfessionale = New DataColumn("RetribuzioneProfessionale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetribuzioneProfessionale)
            Me.columnVacanzaContratto = New DataColumn("VacanzaContratto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanzaContratto)
            Me.columnEtiImp03 = New DataColumn("EtiImp03", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp03)
            Me.columnImp03 = New DataColumn("Imp03", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp03)
            Me.columnOreAggiuntive = New DataColumn("OreAggiuntive", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnEtiImp05 = New DataColumn("EtiImp05", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp05)
            Me.columnAdpersonam = New DataColumn("Adpersonam", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdpersonam)
            Me.columnEtiImp06 = New DataColumn("EtiImp06", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp06)
            Me.columnImp06 = New DataColumn("Imp06", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp06)
            Me.columnAumentoContratto = New DataColumn("AumentoContratto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumentoContratto)
            Me.columnImpTredicesima = New DataColumn("ImpTredicesima", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTredicesima)
            Me.columnTotaleImpStipendio = New DataColumn("TotaleImpStipendio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleImpStipendio)
            Me.columnEtiRiduz01 = New DataColumn("EtiRiduz01", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz01)
            Me.columnEtiDiRiduz01 = New DataColumn("EtiDiRiduz01", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz01)
            Me.columnEtiSuRiduz01 = New DataColumn("EtiSuRiduz01", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz01)
            Me.columnImpRiduz01 = New DataColumn("ImpRiduz01", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz01)
            Me.columnEtiRiduz02 = New DataColumn("EtiRiduz02", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz02)
            Me.columnEtiDiRiduz02 = New DataColumn("EtiDiRiduz02", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz02)
            Me.columnEtiSuRiduz02 = New DataColumn("EtiSuRiduz02", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz02)
            Me.columnImpRiduz02 = New DataColumn("ImpRiduz02", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz02)
            Me.columnEtiRiduz03 = New DataColumn("EtiRiduz03", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz03)
            Me.columnEtiSuRiduz03 = New DataColumn("EtiSuRiduz03", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz03)
            Me.columnEtiDiRiduz03 = New DataColumn("EtiDiRiduz03", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz03)
            Me.columnImpRiduz03 = New DataColumn("ImpRiduz03", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz03)
            Me.columnEtiRiduz04 = New DataColumn("EtiRiduz04", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz04)
            Me.columnEtiDiRiduz04 = New DataColumn("EtiDiRiduz04", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz04)
            Me.columnEtiSuRiduz04 = New DataColumn("EtiSuRiduz04", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz04)
            Me.columnImpRiduz04 = New DataColumn("ImpRiduz04", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz04)
            Me.columnEtiTredicesima = New DataColumn("EtiTredicesima", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiTredicesima)
            Me.columnImpRiduzTredicesima = New DataColumn("ImpRiduzTredicesima", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduzTredicesima)
            ' TotaleRiduz is created as String, unlike the Decimal columns around it. A number
            ' assigned to it is kept as text, so code reading it back must parse it before doing
            ' arithmetic.
            Me.columnTotaleRiduz = New DataColumn("TotaleRiduz", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRiduz)
            Me.columnTotaleStipendi = New DataColumn("TotaleStipendi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleStipendi)
            Me.columnRitTesStipendi = New DataColumn("RitTesStipendi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesStipendi)
            Me.columnRitOpPreStip = New DataColumn("RitOpPreStip", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreStip)
            Me.columnRitFondoCredito = New DataColumn("RitFondoCredito", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitFondoCredito)
            Me.columnRitAssSanitaria = New DataColumn("RitAssSanitaria", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitAssSanitaria)
            Me.columnRitTesIIS = New DataColumn("RitTesIIS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesIIS)
            Me.columnRitOpPreIIS = New DataColumn("RitOpPreIIS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreIIS)
            Me.columnRitEnam = New DataColumn("RitEnam", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitEnam)
            Me.columnTotaleRitenute = New DataColumn("TotaleRitenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRitenute)
            Me.columnDetLavDip = New DataColumn("DetLavDip", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetLavDip)
            Me.columnDEtConiuge = New DataColumn("DEtConiuge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEtConiuge)
            Me.columnDetFigli = New DataColumn("DetFigli", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetFigli)
            Me.columnDetAltriFamiliari = New DataColumn("DetAltriFamiliari", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetAltriFamiliari)
            Me.columnDeduzBase = New DataColumn("DeduzBase", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzBase)
            Me.columnDeduzFam = New DataColumn("DeduzFam", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzFam)
            Me.columnIrpef6 = New DataColumn("Irpef6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef6)
            Me.columnIrpefRegionale = New DataColumn("IrpefRegionale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefRegionale)
            Me.columnStipendioNetto = New DataColumn("StipendioNetto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioNetto)
            ' Mansione holds a Decimal and is a separate column from the Short CodiceMansione
            ' above.
            Me.columnMansione = New DataColumn("Mansione", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansione)
            Me.columnImponibileIrpef = New DataColumn("ImponibileIrpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileIrpef)
            Me.columnIrpefLordo = New DataColumn("IrpefLordo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefLordo)
            Me.columnIrpef = New DataColumn("Irpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef)
            ' Any assignment of a longer string to CodiceDipende throws an ArgumentException. For
            ' example, an 11-character code is rejected rather than truncated.
            Me.columnCodiceDipende.MaxLength = 10
            ' Caption is display metadata only, so ImpRiduz02 keeps its ColumnName for lookups and
            ' ItemArray positions while carrying the caption ImpRidur01. The same applies to
            ' ImpRiduzTredicesima on the next line.
            Me.columnImpRiduz02.Caption = "ImpRidur01"
            Me.columnImpRiduzTredicesima.Caption = "ImpRiduz04"
            ' From here down, every listed column receives the caption TotaleStipendi. Their
            ' ColumnName values stay distinct, so name lookups and positional assignment are
            ' unaffected.
            Me.columnRitTesStipendi.Caption = "TotaleStipendi"
            Me.columnRitOpPreStip.Caption = "TotaleStipendi"
            Me.columnRitFondoCredito.Caption = "TotaleStipendi"
            Me.columnRitAssSanitaria.Caption = "TotaleStipendi"
            Me.columnRitTesIIS.Caption = "TotaleStipendi"
            Me.columnRitOpPreIIS.Caption = "TotaleStipendi"
            Me.columnRitEnam.Caption = "TotaleStipendi"
            Me.columnTotaleRitenute.Caption = "TotaleStipendi"
            ' TotaleRitenute is the only column given a default, so a row from NewStipendioMeseRow
            ' starts with 0 there and DBNull in every other column.
            Me.columnTotaleRitenute.DefaultValue = CType(0,Decimal)
            Me.columnDetLavDip.Caption = "TotaleStipendi"
            Me.columnDEtConiuge.Caption = "TotaleStipendi"
            Me.columnDetFigli.Caption = "TotaleStipendi"
            Me.columnDetAltriFamiliari.Caption = "TotaleStipendi"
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
        
        ''' <summary>
        ''' Returns a new detached row carrying this table's schema and defaults. It is not in Rows
        ''' until passed to AddStipendioMeseRow, and a row that is never added does not appear in
        ''' the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewStipendioMeseRow() As StipendioMeseRow
            Return CType(Me.NewRow,StipendioMeseRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow to construct each row. That is why every row here is a
        ''' StipendioMeseRow and the casts in NewStipendioMeseRow, AddStipendioMeseRow and the event
        ''' overrides hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New StipendioMeseRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates arrays of rows, so those
        ''' arrays can hold StipendioMeseRow instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(StipendioMeseRow)
        End Function
        
        ''' <summary>
        ''' Runs after a change is applied. The base call comes first, so plain RowChanged
        ''' subscribers are notified before StipendioMeseRowChanged subscribers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StipendioMeseRowChanged(Me, New StipendioMeseRowChangeEvent(CType(e.Row,StipendioMeseRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied, raising the base RowChanging handlers and then the
        ''' typed StipendioMeseRowChanging event. An exception from either handler propagates to the
        ''' code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StipendioMeseRowChanging(Me, New StipendioMeseRowChangeEvent(CType(e.Row,StipendioMeseRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after the row has been marked deleted. The typed event carries the same row and
        ''' action the base event received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StipendioMeseRowDeleted(Me, New StipendioMeseRowChangeEvent(CType(e.Row,StipendioMeseRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before deletion takes effect, so both the base and the typed deleting handlers can
        ''' still read the row's current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StipendioMeseRowDeleting(Me, New StipendioMeseRowChangeEvent(CType(e.Row,StipendioMeseRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it Deleted the way row.Delete
        ''' does. No Deleted row is left behind, so change tracking such as GetChanges has nothing
        ''' to report for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveStipendioMeseRow(ByVal row As StipendioMeseRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

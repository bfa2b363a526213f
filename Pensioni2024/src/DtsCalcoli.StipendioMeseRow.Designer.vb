Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseRow
        Inherits Global.System.Data.DataRow
        
        Private tableStipendioMese As StipendioMeseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.CodiceMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.StipendioBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioBase' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContingenzaBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ContingenzaBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContingenzaBase' nella tabella 'StipendioMese' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ContingenzaBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetribuzioneProfessionale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.RetribuzioneProfessionaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RetribuzioneProfessionale' nella tabella 'StipendioMe"& _ 
                            "se' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.RetribuzioneProfessionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VacanzaContratto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.VacanzaContrattoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VacanzaContratto' nella tabella 'StipendioMese' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.VacanzaContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiImp03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiImp03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiImp03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Imp03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.Imp03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.Imp03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreAggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.OreAggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'StipendioMese' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiImp05() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiImp05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp05' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiImp05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adpersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.AdpersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Adpersonam' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.AdpersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiImp06() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiImp06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiImp06' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiImp06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Imp06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.Imp06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp06' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.Imp06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AumentoContratto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.AumentoContrattoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AumentoContratto' nella tabella 'StipendioMese' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.AumentoContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpTredicesima() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpTredicesimaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpTredicesima' nella tabella 'StipendioMese' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpTredicesimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleImpStipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.TotaleImpStipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleImpStipendio' nella tabella 'StipendioMese' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.TotaleImpStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz01' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiDiRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz01' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiDiRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiSuRiduz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz01' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiSuRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpRiduz01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz01' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz02' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiDiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz02' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiDiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiSuRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz02' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiSuRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpRiduz02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz02' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiSuRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiSuRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiDiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiDiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpRiduz03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz03' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz04' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiDiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz04' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiDiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiSuRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz04' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiSuRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpRiduz04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz04' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiTredicesima() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.EtiTredicesimaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiTredicesima' nella tabella 'StipendioMese' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.EtiTredicesimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduzTredicesima() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.ImpRiduzTredicesimaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduzTredicesima' nella tabella 'StipendioMese' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.ImpRiduzTredicesimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleRiduz() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.TotaleRiduzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleRiduz' nella tabella 'StipendioMese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.TotaleRiduzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.TotaleStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleStipendi' nella tabella 'StipendioMese' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.TotaleStipendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitTesStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMese.RitTesStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitTesStipendi' nella tabella 'StipendioMese' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMese.RitTesStipendiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

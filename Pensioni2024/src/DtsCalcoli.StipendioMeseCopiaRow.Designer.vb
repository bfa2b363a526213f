Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseCopiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableStipendioMeseCopia As StipendioMeseCopiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz01' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz02' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz02' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz02' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz02' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz03' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz03' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz03' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz03' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiRiduz04' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiDiRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiDiRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiDiRiduz04' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiDiRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtiSuRiduz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.EtiSuRiduz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtiSuRiduz04' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.EtiSuRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRiduz04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImpRiduz04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRiduz04' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImpRiduz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleRiduz() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaleRiduzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleRiduz' nella tabella 'StipendioMeseCopia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaleRiduzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaleStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleStipendi' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaleStipendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitTesStipendi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitTesStipendiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitTesStipendi' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitTesStipendiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitOpPreStip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitOpPreStipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitOpPreStip' nella tabella 'StipendioMeseCopia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitOpPreStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitFondoCredito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitFondoCreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitFondoCredito' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitFondoCreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitAssSanitaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitAssSanitariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitAssSanitaria' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitAssSanitariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitTesIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitTesIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitTesIIS' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitTesIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitOpPreIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitOpPreIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitOpPreIIS' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitOpPreIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RitEnam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.RitEnamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitEnam' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.RitEnamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleRitenute() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.TotaleRitenuteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleRitenute' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.TotaleRitenuteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DetLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetLavDip' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DetLavDipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEtConiuge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DEtConiugeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DEtConiuge' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DEtConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetFigli() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DetFigliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetFigli' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DetFigliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEtAltri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DEtAltriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DEtAltri' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DEtAltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduzBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DeduzBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DeduzBase' nella tabella 'StipendioMeseCopia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DeduzBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduzFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.DeduzFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DeduzFam' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.DeduzFamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Irpef6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.Irpef6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Irpef6' nella tabella 'StipendioMeseCopia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.Irpef6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefRegionale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.IrpefRegionaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefRegionale' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.IrpefRegionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.StipendioNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioNetto' nella tabella 'StipendioMeseCopia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.StipendioNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mansione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.MansioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mansione' nella tabella 'StipendioMeseCopia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.MansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImponibileIrpef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.ImponibileIrpefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImponibileIrpef' nella tabella 'StipendioMeseCopia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.ImponibileIrpefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMeseCopia.IrpefLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefLordo' nella tabella 'StipendioMeseCopia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMeseCopia.IrpefLordoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

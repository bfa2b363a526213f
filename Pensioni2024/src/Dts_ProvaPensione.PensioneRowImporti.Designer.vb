Option Strict Off
Option Explicit On

Partial Public Class Dts_ProvaPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaBMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensQuotaBMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaBMensile' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensQuotaBMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaB1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensQuotaB1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaB1' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensQuotaB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpTotRetributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpTotRetributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpTotRetributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpTotRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMontanteContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpMontanteContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMontanteContributivo' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpMontanteContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMontanteContributivoMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpMontanteContributivoMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMontanteContributivoMensile' nella tabella 'Pensione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpMontanteContributivoMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensContributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensContributivoMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensContributivoMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensContributivoMensile' nella tabella 'Pensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensContributivoMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMedInabContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpMedInabContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMedInabContributivo' nella tabella 'Pensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpMedInabContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneTotaleLorda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensioneTotaleLordaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneTotaleLorda' nella tabella 'Pensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensioneTotaleLordaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMontanteContributivoInabilita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpMontanteContributivoInabilitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMontanteContributivoInabilita' nella tabella 'Pensione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpMontanteContributivoInabilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePensionabile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBasePensionabileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePensionabile' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBasePensionabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensionePrivilegiata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensionePrivilegiataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensionePrivilegiata' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensionePrivilegiataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePensionabile80() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBasePensionabile80Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePensionabile80' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBasePensionabile80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePartTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBasePartTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePartTime' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBasePartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazPartTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpDetrazPartTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazPartTime' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpDetrazPartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseOrfani() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBaseOrfaniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseOrfani' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBaseOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpAggiuntaOrfani() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpAggiuntaOrfaniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpAggiuntaOrfani' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpAggiuntaOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoDetrazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoDetrazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBaseDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBaseDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBaseLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBaseLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpDetrazLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpDetrazLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneTotaleRidotta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensioneTotaleRidottaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneTotaleRidotta' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensioneTotaleRidottaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImponibileIrpef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImponibileIrpefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImponibileIrpef' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImponibileIrpefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetLavDip' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetLavDipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetConiuge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetConiugeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetConiuge' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetFigli() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetFigliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetFigli' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetFigliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetAltriFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetAltriFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetAltriFam' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetAltriFamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduzBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DeduzBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DeduzBase' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DeduzBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DedFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DedFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DedFam' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DedFamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefSuPens() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefSuPensColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefSuPens' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefSuPensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefRegionale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefRegionaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefRegionale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefRegionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefLordo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneNetta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensioneNettaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneNetta' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensioneNettaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipRif92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipRif92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipRif92' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipRif92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercStip92() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercStip92Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercStip92' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercStip92Column) = value
            End Set
        End Property
        
    End Class
    
End Class

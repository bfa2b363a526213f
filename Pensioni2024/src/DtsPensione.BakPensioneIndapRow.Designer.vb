Partial Public Class DtsPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakPensioneIndapRow
        Inherits Global.System.Data.DataRow
        
        Private tableBakPensioneIndap As BakPensioneIndapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'BakPensioneIndap' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataContributivo' nella tabella 'BakPensioneIndap' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PossibilitaPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PossibilitaPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossibilitaPensione' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PossibilitaPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'BakPensioneIndap' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'BakPensioneIndap' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'BakPensioneIndap' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'BakPensioneInd"& _ 
                            "ap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.AnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'BakPensioneIndap' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.AnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.MesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'BakPensioneIndap' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.MesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMancantiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.MesiMancantiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMancantiPensione' nella tabella 'BakPensioneIndap' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.MesiMancantiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeQuotaAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaA' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeQuotaBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaB' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeTotale' nella tabella 'BakPensioneIndap' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'BakPensioneIndap' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeContributivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeContributivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeContributivo' nella tabella 'BakPensioneInd"& _ 
                            "ap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeOrfani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeOrfaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeOrfani' nella tabella 'BakPensioneIndap' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualePrivilegiata() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualePrivilegiataColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualePrivilegiata' nella tabella 'BakPensioneIndap"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualePrivilegiataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeLegge95() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeLegge95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeLegge95' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeRiduzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeRiduzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeRiduzione' nella tabella 'BakPensioneIndap' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercentualeDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeDetrazioni' nella tabella 'BakPensioneIndap' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercentualeDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOreGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.RapportoOreGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOreGiorni' nella tabella 'BakPensioneIndap' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.RapportoOreGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRiferimentoQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipendioRiferimentoQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimentoQuotaA' nella tabella 'BakPensioneInd"& _ 
                            "ap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipendioRiferimentoQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipendioFinaleQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaA' nella tabella 'BakPensioneIndap' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipendioFinaleQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioMedioQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipendioMedioQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioMedioQuotaB' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipendioMedioQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipendioFinaleQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaB' nella tabella 'BakPensioneIndap' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipendioFinaleQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpIIS' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensIIS' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaA' nella tabella 'BakPensioneIndap' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaB' nella tabella 'BakPensioneIndap' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpTotRetributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpTotRetributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpTotRetributivo' nella tabella 'BakPensioneIndap' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpTotRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMontanteContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpMontanteContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMontanteContributivo' nella tabella 'BakPensioneIndap"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpMontanteContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensContributivo' nella tabella 'BakPensioneIndap' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMedInabContributivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpMedInabContributivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMedInabContributivo' nella tabella 'BakPensioneIndap'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpMedInabContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneTotaleLorda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensioneTotaleLordaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneTotaleLorda' nella tabella 'BakPensioneIndap' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensioneTotaleLordaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContributivoInabilità() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.MontanteContributivoInabilitàColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContributivoInabilità' nella tabella 'BakPension"& _ 
                            "eIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.MontanteContributivoInabilitàColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

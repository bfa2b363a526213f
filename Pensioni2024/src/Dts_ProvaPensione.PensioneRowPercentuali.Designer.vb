Option Strict Off
Option Explicit On

Partial Public Class Dts_ProvaPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        Private tablePensione As PensioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataFineRetributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataFineRetributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineRetributivo' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataFineRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'Pensione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PossibilitaPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PossibilitaPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossibilitaPensione' nella tabella 'Pensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PossibilitaPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'Pensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.AnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.AnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMancantiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiMancantiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMancantiPensione' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiMancantiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaA() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaA' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaB() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaB' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeTotale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeContributivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeContributivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeContributivo' nella tabella 'Pensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeOrfani() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeOrfaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeOrfani' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualePrivilegiata() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualePrivilegiataColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualePrivilegiata' nella tabella 'Pensione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualePrivilegiataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeLegge95() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeLegge95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeRiduzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeRiduzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeRiduzione' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeRiduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeDetrazioni' nella tabella 'Pensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOreGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.RapportoOreGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOreGiorni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.RapportoOreGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRiferimentoQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioRiferimentoQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimentoQuotaA' nella tabella 'Pensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioRiferimentoQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRiferimentoQuotaAMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioRiferimentoQuotaAMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRiferimentoQuotaAMensile' nella tabella 'Pensio"& _ 
                            "ne' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioRiferimentoQuotaAMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaA' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaAMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaAMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaAMensile' nella tabella 'Pensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaAMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioMedioQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioMedioQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioMedioQuotaB' nella tabella 'Pensione' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioMedioQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioMedioQuotaBMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioMedioQuotaBMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioMedioQuotaBMensile' nella tabella 'Pensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioMedioQuotaBMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaB' nella tabella 'Pensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioFinaleQuotaBMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipendioFinaleQuotaBMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioFinaleQuotaBMensile' nella tabella 'Pensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipendioFinaleQuotaBMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensIIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensIISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensQuotaAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaA' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaAMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensQuotaAMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaAMensile' nella tabella 'Pensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensQuotaAMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensQuotaB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensQuotaBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensQuotaB' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensQuotaBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

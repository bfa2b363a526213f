Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPensioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiUtiliPensione As DatiUtiliPensioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniTotaliPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.AnniTotaliPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotaliPensione' nella tabella 'DatiUtiliPensione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.AnniTotaliPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiTotaliPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.MesiTotaliPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotaliPensione' nella tabella 'DatiUtiliPensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.MesiTotaliPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GiorniTotaliPensione() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.GiorniTotaliPensioneColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotaliPensione' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.GiorniTotaliPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniTotaliBuonuscita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.AnniTotaliBuonuscitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotaliBuonuscita' nella tabella 'DatiUtiliPensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.AnniTotaliBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiTotaliBuonuscita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.MesiTotaliBuonuscitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotaliBuonuscita' nella tabella 'DatiUtiliPensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.MesiTotaliBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GiorniTotaliBuonuscita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.GiorniTotaliBuonuscitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotaliBuonuscita' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.GiorniTotaliBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniTotalizzazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.AnniTotalizzazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotalizzazione' nella tabella 'DatiUtiliPensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.AnniTotalizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiTotalizzazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.MesiTotalizzazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotalizzazione' nella tabella 'DatiUtiliPensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.MesiTotalizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GiorniTotalizzazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.GiorniTotalizzazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotalizzazione' nella tabella 'DatiUtiliPensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.GiorniTotalizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniTotaliPensioneConCumulo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.AnniTotaliPensioneConCumuloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotaliPensioneConCumulo' nella tabella 'DatiUtiliPensio"& _ 
                            "ne' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.AnniTotaliPensioneConCumuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiTotaliPensioneConCumulo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.MesiTotaliPensioneConCumuloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotaliPensioneConCumulo' nella tabella 'DatiUtiliPensio"& _ 
                            "ne' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.MesiTotaliPensioneConCumuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GiorniTotaliPensioneConCumulo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.GiorniTotaliPensioneConCumuloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotaliPensioneConCumulo' nella tabella 'DatiUtiliPens"& _ 
                            "ione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.GiorniTotaliPensioneConCumuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CKOrfanodiGuerra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.CKOrfanodiGuerraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CKOrfanodiGuerra' nella tabella 'DatiUtiliPensione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.CKOrfanodiGuerraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiConvenzionaliBuon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.MesiConvenzionaliBuonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiConvenzionaliBuon' nella tabella 'DatiUtiliPensione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.MesiConvenzionaliBuonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'DatiUtiliPensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtaAnniFineAnnoPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.EtaAnniFineAnnoPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaAnniFineAnnoPensione' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.EtaAnniFineAnnoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtaMesiFineAnnoPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.EtaMesiFineAnnoPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaMesiFineAnnoPensione' nella tabella 'DatiUtiliPensione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.EtaMesiFineAnnoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtaAnniDataPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.EtaAnniDataPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaAnniDataPensione' nella tabella 'DatiUtiliPensione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.EtaAnniDataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EtaMesiDataPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.EtaMesiDataPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EtaMesiDataPensione' nella tabella 'DatiUtiliPensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.EtaMesiDataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PensioneAnniFineAnno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PensioneAnniFineAnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PensioneAnniFineAnno' nella tabella 'DatiUtiliPensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PensioneAnniFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PensioneMesiFineAnno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PensioneMesiFineAnnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PensioneMesiFineAnno' nella tabella 'DatiUtiliPensione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PensioneMesiFineAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleUtileAnni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.TotaleUtileAnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleUtileAnni' nella tabella 'DatiUtiliPensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.TotaleUtileAnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleUtileMesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.TotaleUtileMesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleUtileMesi' nella tabella 'DatiUtiliPensione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.TotaleUtileMesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PartTimeCK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PartTimeCKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartTimeCK' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PartTimeCKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PartTimeAnni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PartTimeAnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartTimeAnni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PartTimeAnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PartTimeMesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.PartTimeMesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartTimeMesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.PartTimeMesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinaleAnni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.FinaleAnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FinaleAnni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.FinaleAnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinaleMesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.FinaleMesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FinaleMesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.FinaleMesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fine92Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fine92Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Mesi' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fine92Perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine92PercColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine92Perc' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine92PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fine95Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPensione.Fine95AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fine95Anni' nella tabella 'DatiUtiliPensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPensione.Fine95AnniColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

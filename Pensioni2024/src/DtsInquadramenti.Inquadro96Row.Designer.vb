Option Strict Off
Option Explicit On

Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inquadro96Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.CodiceMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomeMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.NomeMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMansione' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.NomeMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniGiuridEcon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniGiuridEconColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniGiuridEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniGiuridEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiGiuridEcon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiGiuridEconColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiGiuridEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiGiuridEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniSoloEcon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniSoloEconColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniSoloEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniSoloEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiSoloEcon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiSoloEconColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiSoloEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiSoloEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniComplessivi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniComplessiviColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniComplessivi' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniComplessiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiComplessivi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiComplessiviColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiComplessiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anni95() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Anni95Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anni95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Anni95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Scatti95() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Scatti95Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scatti95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Scatti95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Classe96() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Classe96Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Classe96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Classe96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoClasse96Assegnata() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnnoClasse96AssegnataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasse96Assegnata' nella tabella 'Inquadro96' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnnoClasse96AssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomeClasse96Assegnata() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.NomeClasse96AssegnataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasse96Assegnata' nella tabella 'Inquadro96' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.NomeClasse96AssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniNellaClasse() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniNellaClasseColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniNellaClasse' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniNellaClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniMancanti() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniMancantiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniMancanti' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniMancantiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreAggiornamento() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.OreAggiornamentoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiornamento' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.OreAggiornamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataProssimoCambio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.DataProssimoCambioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataProssimoCambio' nella tabella 'Inquadro96' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.DataProssimoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClasseSuccessiva() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.ClasseSuccessivaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseSuccessiva' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.ClasseSuccessivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoClasseSuccessivaAssegnata() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseSuccessivaAssegnata' nella tabella 'Inquadro96"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomeClasseSuccessivaAssegnata() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasseSuccessivaAssegnata' nella tabella 'Inquadro96'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stip95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Stip95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stip95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Stip95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Funz95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Funz95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funz95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Funz95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumenti95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Aumenti95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumenti95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Aumenti95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipTot95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.StipTot95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipTot95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.StipTot95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stip96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Stip96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stip96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Stip96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipTot96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.StipTot96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipTot96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.StipTot96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonaAnnuale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AdPersonaAnnualeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonaAnnuale' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AdPersonaAnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonaMensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AdPersonaMensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonaMensile' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AdPersonaMensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incremento96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Incremento96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Incremento96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Incremento96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMaturati96() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiMaturati96Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMaturati96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiMaturati96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiComplessivi96() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiComplessivi96Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi96' nella tabella 'Inquadro96' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiComplessivi96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rateo96Annuale() As Decimal
            Get
                If Me.IsRateo96AnnualeNull Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tableInquadro96.Rateo96AnnualeColumn),Decimal)
                End If
            End Get
            Set
                Me(Me.tableInquadro96.Rateo96AnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rateo96Mensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Rateo96MensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rateo96Mensile' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Rateo96MensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rateo97Annuale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Rateo97AnnualeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rateo97Annuale' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Rateo97AnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rateo97Mensile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Rateo97MensileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rateo97Mensile' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Rateo97MensileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incremento97() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Incremento97Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Incremento97' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Incremento97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMaturati97() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiMaturati97Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMaturati97' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiMaturati97Column) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class DataSetCinghie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LunghezzeCinghieRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableLunghezzeCinghie.NomeTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoSezione' nella tabella 'LunghezzeCinghie' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.NomeTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPolliciNull() As Boolean
            Return Me.IsNull(Me.tableLunghezzeCinghie.PolliciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPolliciNull()
            Me(Me.tableLunghezzeCinghie.PolliciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFrazionePolliciNull() As Boolean
            Return Me.IsNull(Me.tableLunghezzeCinghie.FrazionePolliciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFrazionePolliciNull()
            Me(Me.tableLunghezzeCinghie.FrazionePolliciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLunghezzaIntEstNull() As Boolean
            Return Me.IsNull(Me.tableLunghezzeCinghie.LunghezzaIntEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLunghezzaIntEstNull()
            Me(Me.tableLunghezzeCinghie.LunghezzaIntEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceCinghiaNull() As Boolean
            Return Me.IsNull(Me.tableLunghezzeCinghie.CodiceCinghiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceCinghiaNull()
            Me(Me.tableLunghezzeCinghie.CodiceCinghiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoSezioneNull() As Boolean
            Return Me.IsNull(Me.tableLunghezzeCinghie.NomeTipoSezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoSezioneNull()
            Me(Me.tableLunghezzeCinghie.NomeTipoSezioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DiametriPuleggeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiametriPulegge As DiametriPuleggeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiametriPulegge = CType(Me.Table,DiametriPuleggeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Return CType(Me(Me.tableDiametriPulegge.CodiceTipoSezioneColumn),String)
            End Get
            Set
                Me(Me.tableDiametriPulegge.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCinghia() As String
            Get
                Return CType(Me(Me.tableDiametriPulegge.TipoCinghiaColumn),String)
            End Get
            Set
                Me(Me.tableDiametriPulegge.TipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diametri() As Short
            Get
                Return CType(Me(Me.tableDiametriPulegge.DiametriColumn),Short)
            End Get
            Set
                Me(Me.tableDiametriPulegge.DiametriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property raccomandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiametriPulegge.raccomandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Raccomandato' nella tabella 'DiametriPulegge' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiametriPulegge.raccomandatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsraccomandatoNull() As Boolean
            Return Me.IsNull(Me.tableDiametriPulegge.raccomandatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetraccomandatoNull()
            Me(Me.tableDiametriPulegge.raccomandatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RisultatiCinghiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRisultatiCinghia As RisultatiCinghiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRisultatiCinghia = CType(Me.Table,RisultatiCinghiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numero' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RPM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.RPMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RPM' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.RPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diametro1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.Diametro1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Diametro1' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.Diametro1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diametro2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.Diametro2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Diametro2' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.Diametro2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RapportoTrasmCalcolato() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.RapportoTrasmCalcolatoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoTrasmCalcolato' nella tabella 'RisultatiCinghia'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.RapportoTrasmCalcolatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Interasse() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.InterasseColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Interasse' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.InterasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.NomeTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoSezione' nella tabella 'RisultatiCinghia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.NomeTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.CodiceTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoSezione' nella tabella 'RisultatiCinghia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.CodiceCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceCinghia' nella tabella 'RisultatiCinghia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.CodiceCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterasseCalcolato() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.InterasseCalcolatoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InterasseCalcolato' nella tabella 'RisultatiCinghia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.InterasseCalcolatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunghezzaPrimitiva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.LunghezzaPrimitivaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LunghezzaPrimitiva' nella tabella 'RisultatiCinghia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.LunghezzaPrimitivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AngoloAlfa() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.AngoloAlfaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AngoloAlfa' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.AngoloAlfaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RapportoRapportiTrasm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.RapportoRapportiTrasmColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoRapportiTrasm' nella tabella 'RisultatiCinghia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.RapportoRapportiTrasmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RapportoInterassi() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.RapportoInterassiColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoInterassi' nella tabella 'RisultatiCinghia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.RapportoInterassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaBaseUNI8980() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.PotenzaBaseUNI8980Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaBaseUNI8980' nella tabella 'RisultatiCinghia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.PotenzaBaseUNI8980Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaAddizionaleUNI8980() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.PotenzaAddizionaleUNI8980Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaAddizionaleUNI8980' nella tabella 'RisultatiCinghia"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.PotenzaAddizionaleUNI8980Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.PotenzaTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaTotale' nella tabella 'RisultatiCinghia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.PotenzaTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.CoeffCLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCL' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.CoeffCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCalfa() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.CoeffCalfaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCalfa' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.CoeffCalfaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCLUNI8980() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.CoeffCLUNI8980Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCLUNI8980' nella tabella 'RisultatiCinghia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.CoeffCLUNI8980Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaEffettiva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.PotenzaEffettivaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaEffettiva' nella tabella 'RisultatiCinghia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.PotenzaEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroCinghie() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.NumeroCinghieColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroCinghie' nella tabella 'RisultatiCinghia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.NumeroCinghieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaAddizionaleCicognani() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.PotenzaAddizionaleCicognaniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaAddizionaleCicognani' nella tabella 'RisultatiCing"& _ 
                            "hia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.PotenzaAddizionaleCicognaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Angolo1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.Angolo1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Angolo1' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.Angolo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Angolo2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRisultatiCinghia.Angolo2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Angolo2' nella tabella 'RisultatiCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultatiCinghia.Angolo2Column) = value
            End Set
        End Property
    End Class
    
End Class

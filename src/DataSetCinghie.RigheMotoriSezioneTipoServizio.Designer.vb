Partial Public Class DataSetCinghie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MotoriCinghiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseMotori() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotoriCinghia.ClasseMotoriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseMotori' nella tabella 'MotoriCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotoriCinghia.ClasseMotoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotoriCinghia.CodiceTipoCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoCinghia' nella tabella 'MotoriCinghia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotoriCinghia.CodiceTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeMotoriNull() As Boolean
            Return Me.IsNull(Me.tableMotoriCinghia.NomeMotoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeMotoriNull()
            Me(Me.tableMotoriCinghia.NomeMotoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseMotoriNull() As Boolean
            Return Me.IsNull(Me.tableMotoriCinghia.ClasseMotoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseMotoriNull()
            Me(Me.tableMotoriCinghia.ClasseMotoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoCinghiaNull() As Boolean
            Return Me.IsNull(Me.tableMotoriCinghia.CodiceTipoCinghiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoCinghiaNull()
            Me(Me.tableMotoriCinghia.CodiceTipoCinghiaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SezioneCinghiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSezioneCinghia As SezioneCinghiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSezioneCinghia = CType(Me.Table,SezioneCinghiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Return CType(Me(Me.tableSezioneCinghia.CodiceTipoSezioneColumn),String)
            End Get
            Set
                Me(Me.tableSezioneCinghia.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.NomeTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoSezione' nella tabella 'SezioneCinghia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.NomeTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LargMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.LargMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LargMax' nella tabella 'SezioneCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.LargMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LargPrim() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.LargPrimColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LargPrim' nella tabella 'SezioneCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.LargPrimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltezzaTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.AltezzaTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltezzaTotale' nella tabella 'SezioneCinghia' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.AltezzaTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltezzaDente() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.AltezzaDenteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltezzaDente' nella tabella 'SezioneCinghia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.AltezzaDenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Passo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.PassoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Passo' nella tabella 'SezioneCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.PassoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Angolo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.AngoloColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Angolo' nella tabella 'SezioneCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.AngoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpessoreDente() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.SpessoreDenteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpessoreDente' nella tabella 'SezioneCinghia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.SpessoreDenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSezioneCinghia.CodiceTipoCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoCinghia' nella tabella 'SezioneCinghia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSezioneCinghia.CodiceTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoSezioneNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.NomeTipoSezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoSezioneNull()
            Me(Me.tableSezioneCinghia.NomeTipoSezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLargMaxNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.LargMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLargMaxNull()
            Me(Me.tableSezioneCinghia.LargMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLargPrimNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.LargPrimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLargPrimNull()
            Me(Me.tableSezioneCinghia.LargPrimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltezzaTotaleNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.AltezzaTotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltezzaTotaleNull()
            Me(Me.tableSezioneCinghia.AltezzaTotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltezzaDenteNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.AltezzaDenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltezzaDenteNull()
            Me(Me.tableSezioneCinghia.AltezzaDenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPassoNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.PassoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPassoNull()
            Me(Me.tableSezioneCinghia.PassoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAngoloNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.AngoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAngoloNull()
            Me(Me.tableSezioneCinghia.AngoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpessoreDenteNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.SpessoreDenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpessoreDenteNull()
            Me(Me.tableSezioneCinghia.SpessoreDenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoCinghiaNull() As Boolean
            Return Me.IsNull(Me.tableSezioneCinghia.CodiceTipoCinghiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoCinghiaNull()
            Me(Me.tableSezioneCinghia.CodiceTipoCinghiaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TipoCinghiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoCinghia As TipoCinghiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoCinghia = CType(Me.Table,TipoCinghiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoCinghia() As String
            Get
                Return CType(Me(Me.tableTipoCinghia.CodiceTipoCinghiaColumn),String)
            End Get
            Set
                Me(Me.tableTipoCinghia.CodiceTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoCinghia.NomeTipoCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoCinghia' nella tabella 'TipoCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoCinghia.NomeTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoCinghiaNull() As Boolean
            Return Me.IsNull(Me.tableTipoCinghia.NomeTipoCinghiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoCinghiaNull()
            Me(Me.tableTipoCinghia.NomeTipoCinghiaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ServizioCinghiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableServizioCinghia As ServizioCinghiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServizioCinghia = CType(Me.Table,ServizioCinghiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoServizio() As String
            Get
                Return CType(Me(Me.tableServizioCinghia.CodiceTipoServizioColumn),String)
            End Get
            Set
                Me(Me.tableServizioCinghia.CodiceTipoServizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoServizio() As String
            Get
                Try 
                    Return CType(Me(Me.tableServizioCinghia.NomeTipoServizioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoServizio' nella tabella 'ServizioCinghia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServizioCinghia.NomeTipoServizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spiegazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableServizioCinghia.SpiegazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Spiegazione' nella tabella 'ServizioCinghia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServizioCinghia.SpiegazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoServizioNull() As Boolean
            Return Me.IsNull(Me.tableServizioCinghia.NomeTipoServizioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoServizioNull()
            Me(Me.tableServizioCinghia.NomeTipoServizioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpiegazioneNull() As Boolean
            Return Me.IsNull(Me.tableServizioCinghia.SpiegazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpiegazioneNull()
            Me(Me.tableServizioCinghia.SpiegazioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LunghezzeCinghieRow
        Inherits Global.System.Data.DataRow
        
        Private tableLunghezzeCinghie As LunghezzeCinghieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLunghezzeCinghie = CType(Me.Table,LunghezzeCinghieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Return CType(Me(Me.tableLunghezzeCinghie.CodiceTipoSezioneColumn),String)
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pollici() As String
            Get
                Try 
                    Return CType(Me(Me.tableLunghezzeCinghie.PolliciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pollici' nella tabella 'LunghezzeCinghie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.PolliciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrazionePollici() As String
            Get
                Try 
                    Return CType(Me(Me.tableLunghezzeCinghie.FrazionePolliciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FrazionePollici' nella tabella 'LunghezzeCinghie' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.FrazionePolliciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunghezzaIntEst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLunghezzeCinghie.LunghezzaIntEstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LunghezzaIntEst' nella tabella 'LunghezzeCinghie' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.LunghezzaIntEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunghezzaPrim() As Integer
            Get
                Return CType(Me(Me.tableLunghezzeCinghie.LunghezzaPrimColumn),Integer)
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.LunghezzaPrimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableLunghezzeCinghie.CodiceCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceCinghia' nella tabella 'LunghezzeCinghie' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLunghezzeCinghie.CodiceCinghiaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

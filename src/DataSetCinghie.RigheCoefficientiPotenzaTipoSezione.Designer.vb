Partial Public Class DataSetCinghie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CoefficientiCUNI8980Row
        Inherits Global.System.Data.DataRow
        
        Private tableCoefficientiCUNI8980 As CoefficientiCUNI8980DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoefficientiCUNI8980 = CType(Me.Table,CoefficientiCUNI8980DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C3() As Decimal
            Get
                Return CType(Me(Me.tableCoefficientiCUNI8980.C3Column),Decimal)
            End Get
            Set
                Me(Me.tableCoefficientiCUNI8980.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C4() As Decimal
            Get
                Return CType(Me(Me.tableCoefficientiCUNI8980.C4Column),Decimal)
            End Get
            Set
                Me(Me.tableCoefficientiCUNI8980.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoefficientiCUNI8980.NomeSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeSezione' nella tabella 'CoefficientiCUNI8980' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCoefficientiCUNI8980.NomeSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoCinghia() As String
            Get
                Return CType(Me(Me.tableCoefficientiCUNI8980.CodiceTipoCinghiaColumn),String)
            End Get
            Set
                Me(Me.tableCoefficientiCUNI8980.CodiceTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeSezioneNull() As Boolean
            Return Me.IsNull(Me.tableCoefficientiCUNI8980.NomeSezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeSezioneNull()
            Me(Me.tableCoefficientiCUNI8980.NomeSezioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PotenzaBaseRow
        Inherits Global.System.Data.DataRow
        
        Private tablePotenzaBase As PotenzaBaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePotenzaBase = CType(Me.Table,PotenzaBaseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePotenzaBase.CKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CK' nella tabella 'PotenzaBase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePotenzaBase.CKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePotenzaBase.CodiceTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoSezione' nella tabella 'PotenzaBase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePotenzaBase.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroGiri() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePotenzaBase.NumeroGiriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroGiri' nella tabella 'PotenzaBase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePotenzaBase.NumeroGiriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diametro() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePotenzaBase.DiametroColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Diametro' nella tabella 'PotenzaBase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePotenzaBase.DiametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaBase() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePotenzaBase.PotenzaBaseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaBase' nella tabella 'PotenzaBase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePotenzaBase.PotenzaBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCKNull() As Boolean
            Return Me.IsNull(Me.tablePotenzaBase.CKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCKNull()
            Me(Me.tablePotenzaBase.CKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoSezioneNull() As Boolean
            Return Me.IsNull(Me.tablePotenzaBase.CodiceTipoSezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoSezioneNull()
            Me(Me.tablePotenzaBase.CodiceTipoSezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumeroGiriNull() As Boolean
            Return Me.IsNull(Me.tablePotenzaBase.NumeroGiriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumeroGiriNull()
            Me(Me.tablePotenzaBase.NumeroGiriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiametroNull() As Boolean
            Return Me.IsNull(Me.tablePotenzaBase.DiametroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiametroNull()
            Me(Me.tablePotenzaBase.DiametroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPotenzaBaseNull() As Boolean
            Return Me.IsNull(Me.tablePotenzaBase.PotenzaBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPotenzaBaseNull()
            Me(Me.tablePotenzaBase.PotenzaBaseColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CoefficientiCinghieRow
        Inherits Global.System.Data.DataRow
        
        Private tableCoefficientiCinghie As CoefficientiCinghieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoefficientiCinghie = CType(Me.Table,CoefficientiCinghieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceSezione() As String
            Get
                Return CType(Me(Me.tableCoefficientiCinghie.CodiceSezioneColumn),String)
            End Get
            Set
                Me(Me.tableCoefficientiCinghie.CodiceSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C1() As Double
            Get
                Return CType(Me(Me.tableCoefficientiCinghie.C1Column),Double)
            End Get
            Set
                Me(Me.tableCoefficientiCinghie.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C2() As Double
            Get
                Return CType(Me(Me.tableCoefficientiCinghie.C2Column),Double)
            End Get
            Set
                Me(Me.tableCoefficientiCinghie.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C3() As Double
            Get
                Return CType(Me(Me.tableCoefficientiCinghie.C3Column),Double)
            End Get
            Set
                Me(Me.tableCoefficientiCinghie.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C4() As Double
            Get
                Return CType(Me(Me.tableCoefficientiCinghie.C4Column),Double)
            End Get
            Set
                Me(Me.tableCoefficientiCinghie.C4Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TipoSezioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoSezione As TipoSezioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoSezione = CType(Me.Table,TipoSezioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoCinghia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.CodiceTipoCinghiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoCinghia' nella tabella 'TipoSezione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.CodiceTipoCinghiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoSezione() As String
            Get
                Return CType(Me(Me.tableTipoSezione.CodiceTipoSezioneColumn),String)
            End Get
            Set
                Me(Me.tableTipoSezione.CodiceTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoSezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.NomeTipoSezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoSezione' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.NomeTipoSezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseMaggiore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.BaseMaggioreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BaseMaggiore' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.BaseMaggioreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altezza() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.AltezzaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Altezza' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.AltezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BasePrimitiva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.BasePrimitivaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BasePrimitiva' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.BasePrimitivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Massalineica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.MassalineicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Massalineica' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.MassalineicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AngoloGradi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.AngoloGradiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AngoloGradi' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.AngoloGradiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dminimo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.DminimoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dminimo' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.DminimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dmassimo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.DmassimoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dmassimo' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.DmassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunghezzaRiferimento() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.LunghezzaRiferimentoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LunghezzaRiferimento' nella tabella 'TipoSezione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.LunghezzaRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffLPrimitiva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.DiffLPrimitivaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffLPrimitiva' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.DiffLPrimitivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffLe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.DiffLeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffLe' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.DiffLeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffLi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.DiffLiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffLi' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.DiffLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VelocitaMassima() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipoSezione.VelocitaMassimaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VelocitaMassima' nella tabella 'TipoSezione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoSezione.VelocitaMassimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoCinghiaNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.CodiceTipoCinghiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoCinghiaNull()
            Me(Me.tableTipoSezione.CodiceTipoCinghiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoSezioneNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.NomeTipoSezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoSezioneNull()
            Me(Me.tableTipoSezione.NomeTipoSezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseMaggioreNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.BaseMaggioreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseMaggioreNull()
            Me(Me.tableTipoSezione.BaseMaggioreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltezzaNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.AltezzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltezzaNull()
            Me(Me.tableTipoSezione.AltezzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBasePrimitivaNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.BasePrimitivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBasePrimitivaNull()
            Me(Me.tableTipoSezione.BasePrimitivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMassalineicaNull() As Boolean
            Return Me.IsNull(Me.tableTipoSezione.MassalineicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMassalineicaNull()
            Me(Me.tableTipoSezione.MassalineicaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

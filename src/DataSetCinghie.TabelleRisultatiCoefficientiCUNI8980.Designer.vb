Partial Public Class DataSetCinghie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RisultatiCinghiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RisultatiCinghiaRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnRPM As Global.System.Data.DataColumn
        
        Private columnDiametro1 As Global.System.Data.DataColumn
        
        Private columnDiametro2 As Global.System.Data.DataColumn
        
        Private columnRapportoTrasmCalcolato As Global.System.Data.DataColumn
        
        Private columnInterasse As Global.System.Data.DataColumn
        
        Private columnNomeTipoSezione As Global.System.Data.DataColumn
        
        Private columnCodiceTipoSezione As Global.System.Data.DataColumn
        
        Private columnCodiceCinghia As Global.System.Data.DataColumn
        
        Private columnInterasseCalcolato As Global.System.Data.DataColumn
        
        Private columnLunghezzaPrimitiva As Global.System.Data.DataColumn
        
        Private columnAngoloAlfa As Global.System.Data.DataColumn
        
        Private columnRapportoRapportiTrasm As Global.System.Data.DataColumn
        
        Private columnRapportoInterassi As Global.System.Data.DataColumn
        
        Private columnPotenzaBaseUNI8980 As Global.System.Data.DataColumn
        
        Private columnPotenzaAddizionaleUNI8980 As Global.System.Data.DataColumn
        
        Private columnPotenzaTotale As Global.System.Data.DataColumn
        
        Private columnCoeffCL As Global.System.Data.DataColumn
        
        Private columnCoeffCalfa As Global.System.Data.DataColumn
        
        Private columnCoeffCLUNI8980 As Global.System.Data.DataColumn
        
        Private columnPotenzaEffettiva As Global.System.Data.DataColumn
        
        Private columnNumeroCinghie As Global.System.Data.DataColumn
        
        Private columnPotenzaAddizionaleJalnoto As Global.System.Data.DataColumn
        
        Private columnAngolo1 As Global.System.Data.DataColumn
        
        Private columnAngolo2 As Global.System.Data.DataColumn
        
        Private columnTMag1 As Global.System.Data.DataColumn
        
        Private columnTmin1 As Global.System.Data.DataColumn
        
        Private columnTMag2 As Global.System.Data.DataColumn
        
        Private columnTmin2 As Global.System.Data.DataColumn
        
        Private columnTMagMax As Global.System.Data.DataColumn
        
        Private columnTMinMax As Global.System.Data.DataColumn
        
        Private columnVper As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RisultatiCinghia"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Diametro1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiametro1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Diametro2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiametro2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RapportoTrasmCalcolatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoTrasmCalcolato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeTipoSezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeTipoSezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceTipoSezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoSezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceCinghiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceCinghia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterasseCalcolatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterasseCalcolato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LunghezzaPrimitivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunghezzaPrimitiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AngoloAlfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngoloAlfa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RapportoRapportiTrasmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoRapportiTrasm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RapportoInterassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoInterassi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaBaseUNI8980Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaBaseUNI8980
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAddizionaleUNI8980Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAddizionaleUNI8980
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCalfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCalfa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCLUNI8980Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCLUNI8980
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaEffettivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaEffettiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroCinghieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCinghie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAddizionaleCicognaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAddizionaleJalnoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Angolo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngolo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Angolo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngolo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TMagMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMagMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMinMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVper
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RisultatiCinghiaRowChanging As RisultatiCinghiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RisultatiCinghiaRowChanged As RisultatiCinghiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RisultatiCinghiaRowDeleting As RisultatiCinghiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RisultatiCinghiaRowDeleted As RisultatiCinghiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnRPM = MyBase.Columns("RPM")
            Me.columnDiametro1 = MyBase.Columns("Diametro1")
            Me.columnDiametro2 = MyBase.Columns("Diametro2")
            Me.columnRapportoTrasmCalcolato = MyBase.Columns("RapportoTrasmCalcolato")
            Me.columnInterasse = MyBase.Columns("Interasse")
            Me.columnNomeTipoSezione = MyBase.Columns("NomeTipoSezione")
            Me.columnCodiceTipoSezione = MyBase.Columns("CodiceTipoSezione")
            Me.columnCodiceCinghia = MyBase.Columns("CodiceCinghia")
            Me.columnInterasseCalcolato = MyBase.Columns("InterasseCalcolato")
            Me.columnLunghezzaPrimitiva = MyBase.Columns("LunghezzaPrimitiva")
            Me.columnAngoloAlfa = MyBase.Columns("AngoloAlfa")
            Me.columnRapportoRapportiTrasm = MyBase.Columns("RapportoRapportiTrasm")
            Me.columnRapportoInterassi = MyBase.Columns("RapportoInterassi")
            Me.columnPotenzaBaseUNI8980 = MyBase.Columns("PotenzaBaseUNI8980")
            Me.columnPotenzaAddizionaleUNI8980 = MyBase.Columns("PotenzaAddizionaleUNI8980")
            Me.columnPotenzaTotale = MyBase.Columns("PotenzaTotale")
            Me.columnCoeffCL = MyBase.Columns("CoeffCL")
            Me.columnCoeffCalfa = MyBase.Columns("CoeffCalfa")
            Me.columnCoeffCLUNI8980 = MyBase.Columns("CoeffCLUNI8980")
            Me.columnPotenzaEffettiva = MyBase.Columns("PotenzaEffettiva")
            Me.columnNumeroCinghie = MyBase.Columns("NumeroCinghie")
            Me.columnPotenzaAddizionaleJalnoto = MyBase.Columns("PotenzaAddizionaleJalnoto")
            Me.columnAngolo1 = MyBase.Columns("Angolo1")
            Me.columnAngolo2 = MyBase.Columns("Angolo2")
            Me.columnTMag1 = MyBase.Columns("TMag1")
            Me.columnTmin1 = MyBase.Columns("Tmin1")
            Me.columnTMag2 = MyBase.Columns("TMag2")
            Me.columnTmin2 = MyBase.Columns("Tmin2")
            Me.columnTMagMax = MyBase.Columns("TMagMax")
            Me.columnTMinMax = MyBase.Columns("TMinMax")
            Me.columnVper = MyBase.Columns("Vper")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnRPM = New Global.System.Data.DataColumn("RPM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPM)
            Me.columnDiametro1 = New Global.System.Data.DataColumn("Diametro1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiametro1)
            Me.columnDiametro2 = New Global.System.Data.DataColumn("Diametro2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiametro2)
            Me.columnRapportoTrasmCalcolato = New Global.System.Data.DataColumn("RapportoTrasmCalcolato", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoTrasmCalcolato)
            Me.columnInterasse = New Global.System.Data.DataColumn("Interasse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterasse)
            Me.columnNomeTipoSezione = New Global.System.Data.DataColumn("NomeTipoSezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeTipoSezione)
            Me.columnCodiceTipoSezione = New Global.System.Data.DataColumn("CodiceTipoSezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoSezione)
            Me.columnCodiceCinghia = New Global.System.Data.DataColumn("CodiceCinghia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceCinghia)
            Me.columnInterasseCalcolato = New Global.System.Data.DataColumn("InterasseCalcolato", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterasseCalcolato)
            Me.columnLunghezzaPrimitiva = New Global.System.Data.DataColumn("LunghezzaPrimitiva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunghezzaPrimitiva)
            Me.columnAngoloAlfa = New Global.System.Data.DataColumn("AngoloAlfa", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngoloAlfa)
            Me.columnRapportoRapportiTrasm = New Global.System.Data.DataColumn("RapportoRapportiTrasm", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoRapportiTrasm)
            Me.columnRapportoInterassi = New Global.System.Data.DataColumn("RapportoInterassi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoInterassi)
            Me.columnPotenzaBaseUNI8980 = New Global.System.Data.DataColumn("PotenzaBaseUNI8980", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaBaseUNI8980)
            Me.columnPotenzaAddizionaleUNI8980 = New Global.System.Data.DataColumn("PotenzaAddizionaleUNI8980", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaAddizionaleUNI8980)
            Me.columnPotenzaTotale = New Global.System.Data.DataColumn("PotenzaTotale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaTotale)
            Me.columnCoeffCL = New Global.System.Data.DataColumn("CoeffCL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCL)
            Me.columnCoeffCalfa = New Global.System.Data.DataColumn("CoeffCalfa", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCalfa)
            Me.columnCoeffCLUNI8980 = New Global.System.Data.DataColumn("CoeffCLUNI8980", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCLUNI8980)
            Me.columnPotenzaEffettiva = New Global.System.Data.DataColumn("PotenzaEffettiva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaEffettiva)
            Me.columnNumeroCinghie = New Global.System.Data.DataColumn("NumeroCinghie", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCinghie)
            Me.columnPotenzaAddizionaleJalnoto = New Global.System.Data.DataColumn("PotenzaAddizionaleJalnoto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaAddizionaleJalnoto)
            Me.columnAngolo1 = New Global.System.Data.DataColumn("Angolo1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngolo1)
            Me.columnAngolo2 = New Global.System.Data.DataColumn("Angolo2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngolo2)
            Me.columnTMag1 = New Global.System.Data.DataColumn("TMag1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMag1)
            Me.columnTmin1 = New Global.System.Data.DataColumn("Tmin1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmin1)
            Me.columnTMag2 = New Global.System.Data.DataColumn("TMag2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMag2)
            Me.columnTmin2 = New Global.System.Data.DataColumn("Tmin2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmin2)
            Me.columnTMagMax = New Global.System.Data.DataColumn("TMagMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMagMax)
            Me.columnTMinMax = New Global.System.Data.DataColumn("TMinMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMinMax)
            Me.columnVper = New Global.System.Data.DataColumn("Vper", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVper)
            Me.columnRapportoTrasmCalcolato.Caption = "Rapporto Trasmissione Calcolato"
            Me.columnAngoloAlfa.ReadOnly = true
            Me.columnAngoloAlfa.DefaultValue = CType(0,Single)
            Me.columnRapportoRapportiTrasm.DefaultValue = CType(1,Single)
            Me.columnRapportoInterassi.DefaultValue = CType(1,Single)
            Me.columnPotenzaBaseUNI8980.Caption = "Potenza Base UNI 8980"
            Me.columnPotenzaBaseUNI8980.DefaultValue = CType(0,Single)
            Me.columnPotenzaAddizionaleUNI8980.DefaultValue = CType(0,Single)
            Me.columnPotenzaTotale.ReadOnly = true
            Me.columnPotenzaTotale.Caption = "Potenza Totale"
            Me.columnCoeffCL.DefaultValue = CType(1,Single)
            Me.columnCoeffCalfa.DefaultValue = CType(1,Single)
            Me.columnPotenzaEffettiva.ReadOnly = true
            Me.columnPotenzaEffettiva.DefaultValue = CType(0,Single)
            Me.columnNumeroCinghie.DefaultValue = CType(1,Short)
            Me.columnPotenzaAddizionaleJalnoto.DefaultValue = CType(0,Single)
            Me.columnAngolo1.ReadOnly = true
            Me.columnAngolo1.DefaultValue = CType(180,Single)
            Me.columnAngolo2.ReadOnly = true
            Me.columnTMag1.DefaultValue = CType(0,Single)
            Me.columnTmin1.DefaultValue = CType(0,Single)
            Me.columnTMag2.DefaultValue = CType(0,Single)
            Me.columnTmin2.DefaultValue = CType(0,Single)
            Me.columnTMagMax.ReadOnly = true
            Me.columnTMinMax.ReadOnly = true
            Me.columnVper.ReadOnly = true
            Me.columnVper.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRisultatiCinghiaRow() As RisultatiCinghiaRow
            Return CType(Me.NewRow,RisultatiCinghiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RisultatiCinghiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RisultatiCinghiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitExpressions()
            Me.PotenzaTotaleColumn.Expression = "PotenzaBaseUNI8980+POtenzaAddizionaleUNI8980"
            Me.PotenzaEffettivaColumn.Expression = "PotenzaTotale*CoeffCL*CoeffCalfa"
            Me.Angolo1Column.Expression = "IIF(Diametro1<Diametro2,Angoloalfa,360-AngoloAlfa)"
            Me.Angolo2Column.Expression = "360-angolo1"
            Me.TMagMaxColumn.Expression = "IIF(TMag1>Tmag2,TMag1,TMag2)"
            Me.TMinMaxColumn.Expression = "IIF(TMin1>Tmin2,TMin1,TMin2)"
            Me.VperColumn.Expression = "Diametro1*RPM/19108"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RisultatiCinghiaRowChangedEvent) Is Nothing) Then
                RaiseEvent RisultatiCinghiaRowChanged(Me, New RisultatiCinghiaRowChangeEvent(CType(e.Row,RisultatiCinghiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RisultatiCinghiaRowChangingEvent) Is Nothing) Then
                RaiseEvent RisultatiCinghiaRowChanging(Me, New RisultatiCinghiaRowChangeEvent(CType(e.Row,RisultatiCinghiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RisultatiCinghiaRowDeletedEvent) Is Nothing) Then
                RaiseEvent RisultatiCinghiaRowDeleted(Me, New RisultatiCinghiaRowChangeEvent(CType(e.Row,RisultatiCinghiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RisultatiCinghiaRowDeletingEvent) Is Nothing) Then
                RaiseEvent RisultatiCinghiaRowDeleting(Me, New RisultatiCinghiaRowChangeEvent(CType(e.Row,RisultatiCinghiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRisultatiCinghiaRow(ByVal row As RisultatiCinghiaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetCinghie = New DataSetCinghie()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RisultatiCinghiaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CoefficientiCUNI8980DataTable
        Inherits Global.System.Data.TypedTableBase(Of CoefficientiCUNI8980Row)
        
        Private columnCodiceSezione As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnNomeSezione As Global.System.Data.DataColumn
        
        Private columnCodiceTipoCinghia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CoefficientiCUNI8980"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceSezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeSezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeSezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceTipoCinghiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoCinghia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoefficientiCUNI8980Row
            Get
                Return CType(Me.Rows(index),CoefficientiCUNI8980Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CoefficientiCUNI8980RowChanging As CoefficientiCUNI8980RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CoefficientiCUNI8980RowChanged As CoefficientiCUNI8980RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CoefficientiCUNI8980RowDeleting As CoefficientiCUNI8980RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CoefficientiCUNI8980RowDeleted As CoefficientiCUNI8980RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCoefficientiCUNI8980Row(ByVal row As CoefficientiCUNI8980Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCoefficientiCUNI8980Row(ByVal CodiceSezione As String, ByVal C1 As Decimal, ByVal C2 As Decimal, ByVal C3 As Decimal, ByVal C4 As Decimal, ByVal NomeSezione As String, ByVal CodiceTipoCinghia As String) As CoefficientiCUNI8980Row
            Dim rowCoefficientiCUNI8980Row As CoefficientiCUNI8980Row = CType(Me.NewRow,CoefficientiCUNI8980Row)
            Dim columnValuesArray() As Object = New Object() {CodiceSezione, C1, C2, C3, C4, NomeSezione, CodiceTipoCinghia}
            rowCoefficientiCUNI8980Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCoefficientiCUNI8980Row)
            Return rowCoefficientiCUNI8980Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoefficientiCUNI8980DataTable = CType(MyBase.Clone,CoefficientiCUNI8980DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoefficientiCUNI8980DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceSezione = MyBase.Columns("CodiceSezione")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnNomeSezione = MyBase.Columns("NomeSezione")
            Me.columnCodiceTipoCinghia = MyBase.Columns("CodiceTipoCinghia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceSezione = New Global.System.Data.DataColumn("CodiceSezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSezione)
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnC4 = New Global.System.Data.DataColumn("C4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC4)
            Me.columnNomeSezione = New Global.System.Data.DataColumn("NomeSezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeSezione)
            Me.columnCodiceTipoCinghia = New Global.System.Data.DataColumn("CodiceTipoCinghia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoCinghia)
            Me.columnCodiceSezione.AllowDBNull = false
            Me.columnC1.AllowDBNull = false
            Me.columnC2.AllowDBNull = false
            Me.columnC3.AllowDBNull = false
            Me.columnC4.AllowDBNull = false
            Me.columnCodiceTipoCinghia.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCoefficientiCUNI8980Row() As CoefficientiCUNI8980Row
            Return CType(Me.NewRow,CoefficientiCUNI8980Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoefficientiCUNI8980Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoefficientiCUNI8980Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CoefficientiCUNI8980RowChangedEvent) Is Nothing) Then
                RaiseEvent CoefficientiCUNI8980RowChanged(Me, New CoefficientiCUNI8980RowChangeEvent(CType(e.Row,CoefficientiCUNI8980Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class caVue_CaisseJournalTransDataTable
        Inherits Global.System.Data.TypedTableBase(Of caVue_CaisseJournalTransRow)
        
        Private columnidCaisse As Global.System.Data.DataColumn
        
        Private columndteJournal As Global.System.Data.DataColumn
        
        Private columnidTransaction As Global.System.Data.DataColumn
        
        Private columnTypeTransaction As Global.System.Data.DataColumn
        
        Private columnop_Identifiant As Global.System.Data.DataColumn
        
        Private columnop_Beneficiaire As Global.System.Data.DataColumn
        
        Private columnop_NoDossier As Global.System.Data.DataColumn
        
        Private columnop_Motif As Global.System.Data.DataColumn
        
        Private columnop_Libelles As Global.System.Data.DataColumn
        
        Private columnRecette As Global.System.Data.DataColumn
        
        Private columnDepense As Global.System.Data.DataColumn
        
        Private columncodeDevise As Global.System.Data.DataColumn
        
        Private columnContrConf As Global.System.Data.DataColumn
        
        Private columnContrFin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidCaisse = MyBase.Columns("idCaisse")
            Me.columndteJournal = MyBase.Columns("dteJournal")
            Me.columnidTransaction = MyBase.Columns("idTransaction")
            Me.columnTypeTransaction = MyBase.Columns("TypeTransaction")
            Me.columnop_Identifiant = MyBase.Columns("op_Identifiant")
            Me.columnop_Beneficiaire = MyBase.Columns("op_Beneficiaire")
            Me.columnop_NoDossier = MyBase.Columns("op_NoDossier")
            Me.columnop_Motif = MyBase.Columns("op_Motif")
            Me.columnop_Libelles = MyBase.Columns("op_Libelles")
            Me.columnRecette = MyBase.Columns("Recette")
            Me.columnDepense = MyBase.Columns("Depense")
            Me.columncodeDevise = MyBase.Columns("codeDevise")
            Me.columnContrConf = MyBase.Columns("ContrConf")
            Me.columnContrFin = MyBase.Columns("ContrFin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidCaisse = New Global.System.Data.DataColumn("idCaisse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCaisse)
            Me.columndteJournal = New Global.System.Data.DataColumn("dteJournal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteJournal)
            Me.columnidTransaction = New Global.System.Data.DataColumn("idTransaction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTransaction)
            Me.columnTypeTransaction = New Global.System.Data.DataColumn("TypeTransaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeTransaction)
            Me.columnop_Identifiant = New Global.System.Data.DataColumn("op_Identifiant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_Identifiant)
            Me.columnop_Beneficiaire = New Global.System.Data.DataColumn("op_Beneficiaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_Beneficiaire)
            Me.columnop_NoDossier = New Global.System.Data.DataColumn("op_NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_NoDossier)
            Me.columnop_Motif = New Global.System.Data.DataColumn("op_Motif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_Motif)
            Me.columnop_Libelles = New Global.System.Data.DataColumn("op_Libelles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_Libelles)
            Me.columnRecette = New Global.System.Data.DataColumn("Recette", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecette)
            Me.columnDepense = New Global.System.Data.DataColumn("Depense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepense)
            Me.columncodeDevise = New Global.System.Data.DataColumn("codeDevise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeDevise)
            Me.columnContrConf = New Global.System.Data.DataColumn("ContrConf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrConf)
            Me.columnContrFin = New Global.System.Data.DataColumn("ContrFin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrFin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCaisse, Me.columndteJournal, Me.columnidTransaction}, true))
            Me.columnidCaisse.AllowDBNull = false
            Me.columndteJournal.AllowDBNull = false
            Me.columnidTransaction.AllowDBNull = false
            Me.columnTypeTransaction.MaxLength = 50
            Me.columnop_Identifiant.MaxLength = 50
            Me.columnop_Beneficiaire.MaxLength = 100
            Me.columnop_NoDossier.MaxLength = 50
            Me.columnop_Motif.MaxLength = 100
            Me.columnop_Libelles.MaxLength = 100
            Me.columnRecette.ReadOnly = true
            Me.columnDepense.ReadOnly = true
            Me.columncodeDevise.MaxLength = 5
            Me.columnContrConf.MaxLength = 50
            Me.columnContrFin.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcaVue_CaisseJournalTransRow() As caVue_CaisseJournalTransRow
            Return CType(Me.NewRow,caVue_CaisseJournalTransRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caVue_CaisseJournalTransRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caVue_CaisseJournalTransRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.caVue_CaisseJournalTransRowChangedEvent) Is Nothing) Then
                RaiseEvent caVue_CaisseJournalTransRowChanged(Me, New caVue_CaisseJournalTransRowChangeEvent(CType(e.Row,caVue_CaisseJournalTransRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.caVue_CaisseJournalTransRowChangingEvent) Is Nothing) Then
                RaiseEvent caVue_CaisseJournalTransRowChanging(Me, New caVue_CaisseJournalTransRowChangeEvent(CType(e.Row,caVue_CaisseJournalTransRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.caVue_CaisseJournalTransRowDeletedEvent) Is Nothing) Then
                RaiseEvent caVue_CaisseJournalTransRowDeleted(Me, New caVue_CaisseJournalTransRowChangeEvent(CType(e.Row,caVue_CaisseJournalTransRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.caVue_CaisseJournalTransRowDeletingEvent) Is Nothing) Then
                RaiseEvent caVue_CaisseJournalTransRowDeleting(Me, New caVue_CaisseJournalTransRowChangeEvent(CType(e.Row,caVue_CaisseJournalTransRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecaVue_CaisseJournalTransRow(ByVal row As caVue_CaisseJournalTransRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbfentelinDataSet = New dbfentelinDataSet()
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
            attribute2.FixedValue = "caVue_CaisseJournalTransDataTable"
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
    Partial Public Class caCaisseDataTable
        Inherits Global.System.Data.TypedTableBase(Of caCaisseRow)
        
        Private columnidCaisse As Global.System.Data.DataColumn
        
        Private columnLibCaisse As Global.System.Data.DataColumn
        
        Private columnidDevise As Global.System.Data.DataColumn
        
        Private columnSoldeCaisse As Global.System.Data.DataColumn
        
        Private columnRemarque As Global.System.Data.DataColumn
        
        Private columnidStatut As Global.System.Data.DataColumn
        
        Private columnSoldeUSD As Global.System.Data.DataColumn
        
        Private columnSoldeEUR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "caCaisse"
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
        Public ReadOnly Property idCaisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCaisse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LibCaisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibCaisse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idDeviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDevise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoldeCaisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoldeCaisse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RemarqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoldeUSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoldeUSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoldeEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoldeEUR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As caCaisseRow
            Get
                Return CType(Me.Rows(index),caCaisseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event caCaisseRowChanging As caCaisseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event caCaisseRowChanged As caCaisseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event caCaisseRowDeleting As caCaisseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event caCaisseRowDeleted As caCaisseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcaCaisseRow(ByVal row As caCaisseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcaCaisseRow(ByVal idCaisse As Integer, ByVal LibCaisse As String, ByVal idDevise As Integer, ByVal SoldeCaisse As Decimal, ByVal Remarque As String, ByVal idStatut As Integer, ByVal SoldeUSD As Decimal, ByVal SoldeEUR As Decimal) As caCaisseRow
            Dim rowcaCaisseRow As caCaisseRow = CType(Me.NewRow,caCaisseRow)
            Dim columnValuesArray() As Object = New Object() {idCaisse, LibCaisse, idDevise, SoldeCaisse, Remarque, idStatut, SoldeUSD, SoldeEUR}
            rowcaCaisseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcaCaisseRow)
            Return rowcaCaisseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidCaisse(ByVal idCaisse As Integer) As caCaisseRow
            Return CType(Me.Rows.Find(New Object() {idCaisse}),caCaisseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As caCaisseDataTable = CType(MyBase.Clone,caCaisseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New caCaisseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidCaisse = MyBase.Columns("idCaisse")
            Me.columnLibCaisse = MyBase.Columns("LibCaisse")
            Me.columnidDevise = MyBase.Columns("idDevise")
            Me.columnSoldeCaisse = MyBase.Columns("SoldeCaisse")
            Me.columnRemarque = MyBase.Columns("Remarque")
            Me.columnidStatut = MyBase.Columns("idStatut")
            Me.columnSoldeUSD = MyBase.Columns("SoldeUSD")
            Me.columnSoldeEUR = MyBase.Columns("SoldeEUR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidCaisse = New Global.System.Data.DataColumn("idCaisse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCaisse)
            Me.columnLibCaisse = New Global.System.Data.DataColumn("LibCaisse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibCaisse)
            Me.columnidDevise = New Global.System.Data.DataColumn("idDevise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDevise)
            Me.columnSoldeCaisse = New Global.System.Data.DataColumn("SoldeCaisse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoldeCaisse)
            Me.columnRemarque = New Global.System.Data.DataColumn("Remarque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarque)
            Me.columnidStatut = New Global.System.Data.DataColumn("idStatut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidStatut)
            Me.columnSoldeUSD = New Global.System.Data.DataColumn("SoldeUSD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoldeUSD)
            Me.columnSoldeEUR = New Global.System.Data.DataColumn("SoldeEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoldeEUR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCaisse}, true))
            Me.columnidCaisse.AllowDBNull = false
            Me.columnidCaisse.Unique = true
            Me.columnLibCaisse.MaxLength = 50
            Me.columnRemarque.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcaCaisseRow() As caCaisseRow
            Return CType(Me.NewRow,caCaisseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caCaisseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caCaisseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.caCaisseRowChangedEvent) Is Nothing) Then
                RaiseEvent caCaisseRowChanged(Me, New caCaisseRowChangeEvent(CType(e.Row,caCaisseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.caCaisseRowChangingEvent) Is Nothing) Then
                RaiseEvent caCaisseRowChanging(Me, New caCaisseRowChangeEvent(CType(e.Row,caCaisseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.caCaisseRowDeletedEvent) Is Nothing) Then
                RaiseEvent caCaisseRowDeleted(Me, New caCaisseRowChangeEvent(CType(e.Row,caCaisseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.caCaisseRowDeletingEvent) Is Nothing) Then
                RaiseEvent caCaisseRowDeleting(Me, New caCaisseRowChangeEvent(CType(e.Row,caCaisseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecaCaisseRow(ByVal row As caCaisseRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueDossierTransitDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueDossierTransitRow)
        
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
            attribute2.FixedValue = "vueDossierTransitDataTable"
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
    Partial Public Class Vue_lstDossier_DeboursDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vue_lstDossier_DeboursRow)
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnNoSeq As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnmntDebours As Global.System.Data.DataColumn
        
        Private columnTVA As Global.System.Data.DataColumn
        
        Private columnNoPiece As Global.System.Data.DataColumn
        
        Private columnQte As Global.System.Data.DataColumn
        
        Private columnIdentifiant As Global.System.Data.DataColumn
        
        Private columnidfacture As Global.System.Data.DataColumn
        
        Private columnaffiche As Global.System.Data.DataColumn
        
        Private columnaRefacturer As Global.System.Data.DataColumn
        
        Private columnpctCommission As Global.System.Data.DataColumn
        
        Private columndteContrConf As Global.System.Data.DataColumn
        
        Private columnContrConf As Global.System.Data.DataColumn
        
        Private columndteContrFin As Global.System.Data.DataColumn
        
        Private columnContrFin As Global.System.Data.DataColumn
        
        Private columnidPiece As Global.System.Data.DataColumn
        
        Private columnBeneficiaire As Global.System.Data.DataColumn
        
        Private columncodeDevise As Global.System.Data.DataColumn
        
        Private columnidDevise As Global.System.Data.DataColumn
        
        Private columndtePaiement As Global.System.Data.DataColumn
        
        Private columnmntaRefacturer As Global.System.Data.DataColumn
        
        Private columnidTypePiece As Global.System.Data.DataColumn
        
        Private columndteCreation As Global.System.Data.DataColumn
        
        Private columnlibTypePiece As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vue_lstDossier_Debours"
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
        Public ReadOnly Property NoDossierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDossier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntDeboursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntDebours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoPieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoPiece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdentifiantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifiant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idfactureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfacture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property afficheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaffiche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aRefacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaRefacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pctCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dteContrConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteContrConf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContrConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContrConf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dteContrFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteContrFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContrFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContrFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idPieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidPiece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiaire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codeDeviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodeDevise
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
        Public ReadOnly Property dtePaiementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtePaiement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntaRefacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntaRefacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idTypePieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTypePiece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dteCreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteCreation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libTypePieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibTypePiece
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vue_lstDossier_DeboursRow
            Get
                Return CType(Me.Rows(index),Vue_lstDossier_DeboursRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vue_lstDossier_DeboursRowChanging As Vue_lstDossier_DeboursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vue_lstDossier_DeboursRowChanged As Vue_lstDossier_DeboursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vue_lstDossier_DeboursRowDeleting As Vue_lstDossier_DeboursRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vue_lstDossier_DeboursRowDeleted As Vue_lstDossier_DeboursRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVue_lstDossier_DeboursRow(ByVal row As Vue_lstDossier_DeboursRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVue_lstDossier_DeboursRow( _
                    ByVal NoDossier As String,  _
                    ByVal NoSeq As String,  _
                    ByVal Code As String,  _
                    ByVal Libelle As String,  _
                    ByVal _Date As Date,  _
                    ByVal mntDebours As Decimal,  _
                    ByVal TVA As String,  _
                    ByVal NoPiece As String,  _
                    ByVal Qte As Integer,  _
                    ByVal Identifiant As Integer,  _
                    ByVal idfacture As String,  _
                    ByVal affiche As String,  _
                    ByVal aRefacturer As String,  _
                    ByVal pctCommission As Single,  _
                    ByVal dteContrConf As Date,  _
                    ByVal ContrConf As String,  _
                    ByVal dteContrFin As Date,  _
                    ByVal ContrFin As String,  _
                    ByVal idPiece As System.Guid,  _
                    ByVal Beneficiaire As String,  _
                    ByVal codeDevise As String,  _
                    ByVal idDevise As Integer,  _
                    ByVal dtePaiement As Date,  _
                    ByVal mntaRefacturer As Decimal,  _
                    ByVal idTypePiece As Integer,  _
                    ByVal dteCreation As Date,  _
                    ByVal libTypePiece As String) As Vue_lstDossier_DeboursRow
            Dim rowVue_lstDossier_DeboursRow As Vue_lstDossier_DeboursRow = CType(Me.NewRow,Vue_lstDossier_DeboursRow)
            Dim columnValuesArray() As Object = New Object() {NoDossier, NoSeq, Code, Libelle, _Date, mntDebours, TVA, NoPiece, Qte, Identifiant, idfacture, affiche, aRefacturer, pctCommission, dteContrConf, ContrConf, dteContrFin, ContrFin, idPiece, Beneficiaire, codeDevise, idDevise, dtePaiement, mntaRefacturer, idTypePiece, dteCreation, libTypePiece}
            rowVue_lstDossier_DeboursRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVue_lstDossier_DeboursRow)
            Return rowVue_lstDossier_DeboursRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vue_lstDossier_DeboursDataTable = CType(MyBase.Clone,Vue_lstDossier_DeboursDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vue_lstDossier_DeboursDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnNoSeq = MyBase.Columns("NoSeq")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnLibelle = MyBase.Columns("Libelle")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnmntDebours = MyBase.Columns("mntDebours")
            Me.columnTVA = MyBase.Columns("TVA")
            Me.columnNoPiece = MyBase.Columns("NoPiece")
            Me.columnQte = MyBase.Columns("Qte")
            Me.columnIdentifiant = MyBase.Columns("Identifiant")
            Me.columnidfacture = MyBase.Columns("idfacture")
            Me.columnaffiche = MyBase.Columns("affiche")
            Me.columnaRefacturer = MyBase.Columns("aRefacturer")
            Me.columnpctCommission = MyBase.Columns("pctCommission")
            Me.columndteContrConf = MyBase.Columns("dteContrConf")
            Me.columnContrConf = MyBase.Columns("ContrConf")
            Me.columndteContrFin = MyBase.Columns("dteContrFin")
            Me.columnContrFin = MyBase.Columns("ContrFin")
            Me.columnidPiece = MyBase.Columns("idPiece")
            Me.columnBeneficiaire = MyBase.Columns("Beneficiaire")
            Me.columncodeDevise = MyBase.Columns("codeDevise")
            Me.columnidDevise = MyBase.Columns("idDevise")
            Me.columndtePaiement = MyBase.Columns("dtePaiement")
            Me.columnmntaRefacturer = MyBase.Columns("mntaRefacturer")
            Me.columnidTypePiece = MyBase.Columns("idTypePiece")
            Me.columndteCreation = MyBase.Columns("dteCreation")
            Me.columnlibTypePiece = MyBase.Columns("libTypePiece")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me.columnNoSeq = New Global.System.Data.DataColumn("NoSeq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoSeq)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnLibelle = New Global.System.Data.DataColumn("Libelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelle)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnmntDebours = New Global.System.Data.DataColumn("mntDebours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmntDebours)
            Me.columnTVA = New Global.System.Data.DataColumn("TVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVA)
            Me.columnNoPiece = New Global.System.Data.DataColumn("NoPiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoPiece)
            Me.columnQte = New Global.System.Data.DataColumn("Qte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQte)
            Me.columnIdentifiant = New Global.System.Data.DataColumn("Identifiant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifiant)
            Me.columnidfacture = New Global.System.Data.DataColumn("idfacture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfacture)
            Me.columnaffiche = New Global.System.Data.DataColumn("affiche", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaffiche)
            Me.columnaRefacturer = New Global.System.Data.DataColumn("aRefacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaRefacturer)
            Me.columnpctCommission = New Global.System.Data.DataColumn("pctCommission", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctCommission)
            Me.columndteContrConf = New Global.System.Data.DataColumn("dteContrConf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteContrConf)
            Me.columnContrConf = New Global.System.Data.DataColumn("ContrConf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrConf)
            Me.columndteContrFin = New Global.System.Data.DataColumn("dteContrFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteContrFin)
            Me.columnContrFin = New Global.System.Data.DataColumn("ContrFin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContrFin)
            Me.columnidPiece = New Global.System.Data.DataColumn("idPiece", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidPiece)
            Me.columnBeneficiaire = New Global.System.Data.DataColumn("Beneficiaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaire)
            Me.columncodeDevise = New Global.System.Data.DataColumn("codeDevise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeDevise)
            Me.columnidDevise = New Global.System.Data.DataColumn("idDevise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDevise)
            Me.columndtePaiement = New Global.System.Data.DataColumn("dtePaiement", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtePaiement)
            Me.columnmntaRefacturer = New Global.System.Data.DataColumn("mntaRefacturer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmntaRefacturer)
            Me.columnidTypePiece = New Global.System.Data.DataColumn("idTypePiece", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTypePiece)
            Me.columndteCreation = New Global.System.Data.DataColumn("dteCreation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteCreation)
            Me.columnlibTypePiece = New Global.System.Data.DataColumn("libTypePiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibTypePiece)
            Me.columnNoDossier.MaxLength = 50
            Me.columnNoSeq.MaxLength = 50
            Me.columnCode.MaxLength = 50
            Me.columnLibelle.MaxLength = 50
            Me.columnmntDebours.AllowDBNull = false
            Me.columnTVA.ReadOnly = true
            Me.columnTVA.MaxLength = 1
            Me.columnNoPiece.ReadOnly = true
            Me.columnNoPiece.MaxLength = 53
            Me.columnQte.ReadOnly = true
            Me.columnIdentifiant.AllowDBNull = false
            Me.columnidfacture.MaxLength = 50
            Me.columnaffiche.MaxLength = 50
            Me.columnaRefacturer.MaxLength = 3
            Me.columnContrConf.MaxLength = 50
            Me.columnContrFin.MaxLength = 50
            Me.columnidPiece.AllowDBNull = false
            Me.columnBeneficiaire.MaxLength = 50
            Me.columncodeDevise.MaxLength = 5
            Me.columnlibTypePiece.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVue_lstDossier_DeboursRow() As Vue_lstDossier_DeboursRow
            Return CType(Me.NewRow,Vue_lstDossier_DeboursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vue_lstDossier_DeboursRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vue_lstDossier_DeboursRow)
        End Function
        
    End Class
    
End Class

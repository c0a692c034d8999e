Option Strict Off
Option Explicit On

Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class docker_BordereauDataTable
        Inherits Global.System.Data.TypedTableBase(Of docker_BordereauRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.docker_BordereauRowDeletingEvent) Is Nothing) Then
                RaiseEvent docker_BordereauRowDeleting(Me, New docker_BordereauRowChangeEvent(CType(e.Row,docker_BordereauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedocker_BordereauRow(ByVal row As docker_BordereauRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DockerDataSet = New DockerDataSet()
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
            attribute2.FixedValue = "docker_BordereauDataTable"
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
    Partial Public Class vue_docker_bordereauDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_docker_bordereauRow)
        
        Private columnidBordereau As Global.System.Data.DataColumn
        
        Private columnidEntreprise As Global.System.Data.DataColumn
        
        Private columnlibEntreprise As Global.System.Data.DataColumn
        
        Private columndteBordereau As Global.System.Data.DataColumn
        
        Private columnLibNav As Global.System.Data.DataColumn
        
        Private columnidCategorie As Global.System.Data.DataColumn
        
        Private columnlibCategorie As Global.System.Data.DataColumn
        
        Private columnindFerie As Global.System.Data.DataColumn
        
        Private columnindMatin As Global.System.Data.DataColumn
        
        Private columnindSoir As Global.System.Data.DataColumn
        
        Private columnnomP As Global.System.Data.DataColumn
        
        Private columnPrimeSalissure As Global.System.Data.DataColumn
        
        Private columnPrimePoidsLourds As Global.System.Data.DataColumn
        
        Private columnHeureDebut As Global.System.Data.DataColumn
        
        Private columnHeureFin As Global.System.Data.DataColumn
        
        Private columnindLundi As Global.System.Data.DataColumn
        
        Private columnindMardi As Global.System.Data.DataColumn
        
        Private columnindMercredi As Global.System.Data.DataColumn
        
        Private columnindJeudi As Global.System.Data.DataColumn
        
        Private columnindVendredi As Global.System.Data.DataColumn
        
        Private columnindSamedi As Global.System.Data.DataColumn
        
        Private columnindDimanche As Global.System.Data.DataColumn
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnnbMatricule As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vue_docker_bordereau"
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
        Public ReadOnly Property idBordereauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidBordereau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idEntrepriseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidEntreprise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libEntrepriseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibEntreprise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dteBordereauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteBordereau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LibNavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibNav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idCategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libCategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibCategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indFerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindFerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indMatinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindMatin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indSoirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindSoir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nomPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrimeSalissureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimeSalissure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrimePoidsLourdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimePoidsLourds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeureDebutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeureDebut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeureFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeureFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indLundiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindLundi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indMardiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindMardi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indMercrediColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindMercredi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indJeudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindJeudi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indVendrediColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindVendredi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indSamediColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindSamedi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indDimancheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindDimanche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoDossierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDossier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nbMatriculeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbMatricule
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vue_docker_bordereauRow
            Get
                Return CType(Me.Rows(index),vue_docker_bordereauRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_bordereauRowChanging As vue_docker_bordereauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_bordereauRowChanged As vue_docker_bordereauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_bordereauRowDeleting As vue_docker_bordereauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_bordereauRowDeleted As vue_docker_bordereauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvue_docker_bordereauRow(ByVal row As vue_docker_bordereauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvue_docker_bordereauRow(ByVal idBordereau As Integer, ByVal idEntreprise As Integer, ByVal libEntreprise As String, ByVal dteBordereau As Date, ByVal LibNav As String, ByVal idCategorie As Integer, ByVal libCategorie As String, ByVal indFerie As Boolean, ByVal indMatin As Boolean, ByVal indSoir As Boolean, ByVal nomP As String, ByVal PrimeSalissure As Decimal, ByVal PrimePoidsLourds As Decimal, ByVal HeureDebut As String, ByVal HeureFin As String, ByVal indLundi As Boolean, ByVal indMardi As Boolean, ByVal indMercredi As Boolean, ByVal indJeudi As Boolean, ByVal indVendredi As Boolean, ByVal indSamedi As Boolean, ByVal indDimanche As Boolean, ByVal NoDossier As String, ByVal nbMatricule As Integer) As vue_docker_bordereauRow
            Dim rowvue_docker_bordereauRow As vue_docker_bordereauRow = CType(Me.NewRow,vue_docker_bordereauRow)
            Dim columnValuesArray() As Object = New Object() {idBordereau, idEntreprise, libEntreprise, dteBordereau, LibNav, idCategorie, libCategorie, indFerie, indMatin, indSoir, nomP, PrimeSalissure, PrimePoidsLourds, HeureDebut, HeureFin, indLundi, indMardi, indMercredi, indJeudi, indVendredi, indSamedi, indDimanche, NoDossier, nbMatricule}
            rowvue_docker_bordereauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvue_docker_bordereauRow)
            Return rowvue_docker_bordereauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidBordereau(ByVal idBordereau As Integer) As vue_docker_bordereauRow
            Return CType(Me.Rows.Find(New Object() {idBordereau}),vue_docker_bordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vue_docker_bordereauDataTable = CType(MyBase.Clone,vue_docker_bordereauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vue_docker_bordereauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidBordereau = MyBase.Columns("idBordereau")
            Me.columnidEntreprise = MyBase.Columns("idEntreprise")
            Me.columnlibEntreprise = MyBase.Columns("libEntreprise")
            Me.columndteBordereau = MyBase.Columns("dteBordereau")
            Me.columnLibNav = MyBase.Columns("LibNav")
            Me.columnidCategorie = MyBase.Columns("idCategorie")
            Me.columnlibCategorie = MyBase.Columns("libCategorie")
            Me.columnindFerie = MyBase.Columns("indFerie")
            Me.columnindMatin = MyBase.Columns("indMatin")
            Me.columnindSoir = MyBase.Columns("indSoir")
            Me.columnnomP = MyBase.Columns("nomP")
            Me.columnPrimeSalissure = MyBase.Columns("PrimeSalissure")
            Me.columnPrimePoidsLourds = MyBase.Columns("PrimePoidsLourds")
            Me.columnHeureDebut = MyBase.Columns("HeureDebut")
            Me.columnHeureFin = MyBase.Columns("HeureFin")
            Me.columnindLundi = MyBase.Columns("indLundi")
            Me.columnindMardi = MyBase.Columns("indMardi")
            Me.columnindMercredi = MyBase.Columns("indMercredi")
            Me.columnindJeudi = MyBase.Columns("indJeudi")
            Me.columnindVendredi = MyBase.Columns("indVendredi")
            Me.columnindSamedi = MyBase.Columns("indSamedi")
            Me.columnindDimanche = MyBase.Columns("indDimanche")
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnnbMatricule = MyBase.Columns("nbMatricule")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidBordereau = New Global.System.Data.DataColumn("idBordereau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidBordereau)
            Me.columnidEntreprise = New Global.System.Data.DataColumn("idEntreprise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEntreprise)
            Me.columnlibEntreprise = New Global.System.Data.DataColumn("libEntreprise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibEntreprise)
            Me.columndteBordereau = New Global.System.Data.DataColumn("dteBordereau", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteBordereau)
            Me.columnLibNav = New Global.System.Data.DataColumn("LibNav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibNav)
            Me.columnidCategorie = New Global.System.Data.DataColumn("idCategorie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCategorie)
            Me.columnlibCategorie = New Global.System.Data.DataColumn("libCategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibCategorie)
            Me.columnindFerie = New Global.System.Data.DataColumn("indFerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindFerie)
            Me.columnindMatin = New Global.System.Data.DataColumn("indMatin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindMatin)
            Me.columnindSoir = New Global.System.Data.DataColumn("indSoir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindSoir)
            Me.columnnomP = New Global.System.Data.DataColumn("nomP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomP)
            Me.columnPrimeSalissure = New Global.System.Data.DataColumn("PrimeSalissure", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimeSalissure)
            Me.columnPrimePoidsLourds = New Global.System.Data.DataColumn("PrimePoidsLourds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimePoidsLourds)
            Me.columnHeureDebut = New Global.System.Data.DataColumn("HeureDebut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeureDebut)
            Me.columnHeureFin = New Global.System.Data.DataColumn("HeureFin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeureFin)
            Me.columnindLundi = New Global.System.Data.DataColumn("indLundi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindLundi)
            Me.columnindMardi = New Global.System.Data.DataColumn("indMardi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindMardi)
            Me.columnindMercredi = New Global.System.Data.DataColumn("indMercredi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindMercredi)
            Me.columnindJeudi = New Global.System.Data.DataColumn("indJeudi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindJeudi)
            Me.columnindVendredi = New Global.System.Data.DataColumn("indVendredi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindVendredi)
            Me.columnindSamedi = New Global.System.Data.DataColumn("indSamedi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindSamedi)
            Me.columnindDimanche = New Global.System.Data.DataColumn("indDimanche", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindDimanche)
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me.columnnbMatricule = New Global.System.Data.DataColumn("nbMatricule", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbMatricule)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidBordereau}, true))
            Me.columnidBordereau.AllowDBNull = false
            Me.columnidBordereau.Unique = true
            Me.columnidEntreprise.AllowDBNull = false
            Me.columnlibEntreprise.AllowDBNull = false
            Me.columnlibEntreprise.MaxLength = 50
            Me.columndteBordereau.AllowDBNull = false
            Me.columnLibNav.MaxLength = 50
            Me.columnidCategorie.AllowDBNull = false
            Me.columnlibCategorie.AllowDBNull = false
            Me.columnlibCategorie.MaxLength = 50
            Me.columnnomP.MaxLength = 50
            Me.columnHeureDebut.MaxLength = 5
            Me.columnHeureFin.MaxLength = 5
            Me.columnNoDossier.MaxLength = 50
            Me.columnnbMatricule.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvue_docker_bordereauRow() As vue_docker_bordereauRow
            Return CType(Me.NewRow,vue_docker_bordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vue_docker_bordereauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vue_docker_bordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vue_docker_bordereauRowChangedEvent) Is Nothing) Then
                RaiseEvent vue_docker_bordereauRowChanged(Me, New vue_docker_bordereauRowChangeEvent(CType(e.Row,vue_docker_bordereauRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

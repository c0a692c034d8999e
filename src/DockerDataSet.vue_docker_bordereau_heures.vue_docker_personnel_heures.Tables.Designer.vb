Option Strict Off
Option Explicit On

Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vue_docker_bordereau_heuresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_docker_bordereau_heuresRow)
        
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
        
        Private columnidBordereau1 As Global.System.Data.DataColumn
        
        Private columnHN As Global.System.Data.DataColumn
        
        Private columnH30 As Global.System.Data.DataColumn
        
        Private columnH60 As Global.System.Data.DataColumn
        
        Private columnH100 As Global.System.Data.DataColumn
        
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
            Me.columnidBordereau1 = New Global.System.Data.DataColumn("idBordereau1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidBordereau1)
            Me.columnHN = New Global.System.Data.DataColumn("HN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHN)
            Me.columnH30 = New Global.System.Data.DataColumn("H30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH30)
            Me.columnH60 = New Global.System.Data.DataColumn("H60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH60)
            Me.columnH100 = New Global.System.Data.DataColumn("H100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH100)
            Me.columnidBordereau.AllowDBNull = false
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvue_docker_bordereau_heuresRow() As vue_docker_bordereau_heuresRow
            Return CType(Me.NewRow,vue_docker_bordereau_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vue_docker_bordereau_heuresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vue_docker_bordereau_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vue_docker_bordereau_heuresRowChangedEvent) Is Nothing) Then
                RaiseEvent vue_docker_bordereau_heuresRowChanged(Me, New vue_docker_bordereau_heuresRowChangeEvent(CType(e.Row,vue_docker_bordereau_heuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vue_docker_bordereau_heuresRowChangingEvent) Is Nothing) Then
                RaiseEvent vue_docker_bordereau_heuresRowChanging(Me, New vue_docker_bordereau_heuresRowChangeEvent(CType(e.Row,vue_docker_bordereau_heuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vue_docker_bordereau_heuresRowDeletedEvent) Is Nothing) Then
                RaiseEvent vue_docker_bordereau_heuresRowDeleted(Me, New vue_docker_bordereau_heuresRowChangeEvent(CType(e.Row,vue_docker_bordereau_heuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vue_docker_bordereau_heuresRowDeletingEvent) Is Nothing) Then
                RaiseEvent vue_docker_bordereau_heuresRowDeleting(Me, New vue_docker_bordereau_heuresRowChangeEvent(CType(e.Row,vue_docker_bordereau_heuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removevue_docker_bordereau_heuresRow(ByVal row As vue_docker_bordereau_heuresRow)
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
            attribute2.FixedValue = "vue_docker_bordereau_heuresDataTable"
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
    Partial Public Class vue_docker_personnel_heuresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_docker_personnel_heuresRow)
        
        Private columnidBordereau As Global.System.Data.DataColumn
        
        Private columndteBordereau As Global.System.Data.DataColumn
        
        Private columnLibNav As Global.System.Data.DataColumn
        
        Private columnidCategorie As Global.System.Data.DataColumn
        
        Private columnlibCategorie As Global.System.Data.DataColumn
        
        Private columnMatricule As Global.System.Data.DataColumn
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnPrenoms As Global.System.Data.DataColumn
        
        Private columnHN As Global.System.Data.DataColumn
        
        Private columnH30 As Global.System.Data.DataColumn
        
        Private columnH60 As Global.System.Data.DataColumn
        
        Private columnH100 As Global.System.Data.DataColumn
        
        Private columnPermanent As Global.System.Data.DataColumn
        
        Private columnidNav As Global.System.Data.DataColumn
        
        Private columnH60plus20 As Global.System.Data.DataColumn
        
        Private columnH100plus20 As Global.System.Data.DataColumn
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private _columnPERMANENT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vue_docker_personnel_heures"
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
        Public ReadOnly Property MatriculeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrenomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrenoms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermanentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermanent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idNavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H60plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH60plus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H100plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH100plus20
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
        Public ReadOnly Property _PERMANENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPERMANENT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vue_docker_personnel_heuresRow
            Get
                Return CType(Me.Rows(index),vue_docker_personnel_heuresRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_personnel_heuresRowChanging As vue_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_personnel_heuresRowChanged As vue_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_personnel_heuresRowDeleting As vue_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_docker_personnel_heuresRowDeleted As vue_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvue_docker_personnel_heuresRow(ByVal row As vue_docker_personnel_heuresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvue_docker_personnel_heuresRow( _
                    ByVal idBordereau As Integer,  _
                    ByVal dteBordereau As Date,  _
                    ByVal LibNav As String,  _
                    ByVal idCategorie As Integer,  _
                    ByVal libCategorie As String,  _
                    ByVal Matricule As String,  _
                    ByVal Nom As String,  _
                    ByVal Prenoms As String,  _
                    ByVal HN As Double,  _
                    ByVal H30 As Double,  _
                    ByVal H60 As Double,  _
                    ByVal H100 As Double,  _
                    ByVal Permanent As Object,  _
                    ByVal idNav As Integer,  _
                    ByVal H60plus20 As Double,  _
                    ByVal H100plus20 As Double,  _
                    ByVal NoDossier As String,  _
                    ByVal _PERMANENT As String) As vue_docker_personnel_heuresRow
            Dim vue_docker_personnel_heuresRowObject As vue_docker_personnel_heuresRow = CType(Me.NewRow,vue_docker_personnel_heuresRow)
            Dim columnValuesArray() As Object = New Object() {idBordereau, dteBordereau, LibNav, idCategorie, libCategorie, Matricule, Nom, Prenoms, HN, H30, H60, H100, Permanent, idNav, H60plus20, H100plus20, NoDossier, _PERMANENT}
            vue_docker_personnel_heuresRowObject.ItemArray = columnValuesArray
            Me.Rows.Add(vue_docker_personnel_heuresRowObject)
            Return vue_docker_personnel_heuresRowObject
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidBordereaudteBordereauLibNavidCategorieMatriculeNoDossier(ByVal idBordereau As Integer, ByVal dteBordereau As Date, ByVal LibNav As String, ByVal idCategorie As Integer, ByVal Matricule As String, ByVal NoDossier As String) As vue_docker_personnel_heuresRow
            Return CType(Me.Rows.Find(New Object() {idBordereau, dteBordereau, LibNav, idCategorie, Matricule, NoDossier}),vue_docker_personnel_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vue_docker_personnel_heuresDataTable = CType(MyBase.Clone,vue_docker_personnel_heuresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vue_docker_personnel_heuresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidBordereau = MyBase.Columns("idBordereau")
            Me.columndteBordereau = MyBase.Columns("dteBordereau")
            Me.columnLibNav = MyBase.Columns("LibNav")
            Me.columnidCategorie = MyBase.Columns("idCategorie")
            Me.columnlibCategorie = MyBase.Columns("libCategorie")
            Me.columnMatricule = MyBase.Columns("Matricule")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnPrenoms = MyBase.Columns("Prenoms")
            Me.columnHN = MyBase.Columns("HN")
            Me.columnH30 = MyBase.Columns("H30")
            Me.columnH60 = MyBase.Columns("H60")
            Me.columnH100 = MyBase.Columns("H100")
            Me.columnPermanent = MyBase.Columns("Permanent")
            Me.columnidNav = MyBase.Columns("idNav")
            Me.columnH60plus20 = MyBase.Columns("H60plus20")
            Me.columnH100plus20 = MyBase.Columns("H100plus20")
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me._columnPERMANENT = MyBase.Columns("PERMANENT")
        End Sub
        
    End Class
    
End Class

Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vue_docker_personnel_heuresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_docker_personnel_heuresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidBordereau = New Global.System.Data.DataColumn("idBordereau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidBordereau)
            Me.columndteBordereau = New Global.System.Data.DataColumn("dteBordereau", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteBordereau)
            Me.columnLibNav = New Global.System.Data.DataColumn("LibNav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibNav)
            Me.columnidCategorie = New Global.System.Data.DataColumn("idCategorie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCategorie)
            Me.columnlibCategorie = New Global.System.Data.DataColumn("libCategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibCategorie)
            Me.columnMatricule = New Global.System.Data.DataColumn("Matricule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricule)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnPrenoms = New Global.System.Data.DataColumn("Prenoms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrenoms)
            Me.columnHN = New Global.System.Data.DataColumn("HN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHN)
            Me.columnH30 = New Global.System.Data.DataColumn("H30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH30)
            Me.columnH60 = New Global.System.Data.DataColumn("H60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH60)
            Me.columnH100 = New Global.System.Data.DataColumn("H100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH100)
            Me.columnPermanent = New Global.System.Data.DataColumn("Permanent", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermanent)
            Me.columnidNav = New Global.System.Data.DataColumn("idNav", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNav)
            Me.columnH60plus20 = New Global.System.Data.DataColumn("H60plus20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH60plus20)
            Me.columnH100plus20 = New Global.System.Data.DataColumn("H100plus20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH100plus20)
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me._columnPERMANENT = New Global.System.Data.DataColumn("PERMANENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPERMANENT.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PERMANENT")
            Me._columnPERMANENT.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PERMANENTColumn")
            Me._columnPERMANENT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPERMANENT")
            Me._columnPERMANENT.ExtendedProperties.Add("Generator_UserColumnName", "PERMANENT")
            MyBase.Columns.Add(Me._columnPERMANENT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidBordereau, Me.columndteBordereau, Me.columnLibNav, Me.columnidCategorie, Me.columnMatricule, Me.columnNoDossier}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("vue_docker_personnel_heuresKey1", New Global.System.Data.DataColumn() {Me.columnidBordereau, Me.columnMatricule, Me.columnNoDossier}, false))
            Me.columnidBordereau.AllowDBNull = false
            Me.columndteBordereau.AllowDBNull = false
            Me.columnLibNav.AllowDBNull = false
            Me.columnLibNav.MaxLength = 50
            Me.columnidCategorie.AllowDBNull = false
            Me.columnlibCategorie.MaxLength = 50
            Me.columnMatricule.AllowDBNull = false
            Me.columnMatricule.MaxLength = 50
            Me.columnNom.MaxLength = 50
            Me.columnPrenoms.MaxLength = 50
            Me.columnPermanent.ReadOnly = true
            Me.columnNoDossier.AllowDBNull = false
            Me.columnNoDossier.MaxLength = 50
            Me._columnPERMANENT.ReadOnly = true
            Me._columnPERMANENT.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvue_docker_personnel_heuresRow() As vue_docker_personnel_heuresRow
            Return CType(Me.NewRow,vue_docker_personnel_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vue_docker_personnel_heuresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vue_docker_personnel_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vue_docker_personnel_heuresRowChanged(Me, New vue_docker_personnel_heuresRowChangeEvent(CType(e.Row,vue_docker_personnel_heuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vue_docker_personnel_heuresRowChanging(Me, New vue_docker_personnel_heuresRowChangeEvent(CType(e.Row,vue_docker_personnel_heuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vue_docker_personnel_heuresRowDeleted(Me, New vue_docker_personnel_heuresRowChangeEvent(CType(e.Row,vue_docker_personnel_heuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vue_docker_personnel_heuresRowDeleting(Me, New vue_docker_personnel_heuresRowChangeEvent(CType(e.Row,vue_docker_personnel_heuresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removevue_docker_personnel_heuresRow(ByVal row As vue_docker_personnel_heuresRow)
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
            attribute2.FixedValue = "vue_docker_personnel_heuresDataTable"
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
    Partial Public Class vue_rpt_docker_personnel_heuresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_rpt_docker_personnel_heuresRow)
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnPrenoms As Global.System.Data.DataColumn
        
        Private columnHresN As Global.System.Data.DataColumn
        
        Private columnHreS30 As Global.System.Data.DataColumn
        
        Private columnHreS60 As Global.System.Data.DataColumn
        
        Private columnHreS100 As Global.System.Data.DataColumn
        
        Private columnPermanent As Global.System.Data.DataColumn
        
        Private columnmntHS30 As Global.System.Data.DataColumn
        
        Private columnmntHS60 As Global.System.Data.DataColumn
        
        Private columnmntHS100 As Global.System.Data.DataColumn
        
        Private columnmntHN As Global.System.Data.DataColumn
        
        Private columnTotalDocker As Global.System.Data.DataColumn
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnidBordereau As Global.System.Data.DataColumn
        
        Private columnMatricule As Global.System.Data.DataColumn
        
        Private columnHreS60plus20 As Global.System.Data.DataColumn
        
        Private columnHreS100plus20 As Global.System.Data.DataColumn
        
        Private columnmntHS60plus20 As Global.System.Data.DataColumn
        
        Private columnmntHS100plus20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vue_rpt_docker_personnel_heures"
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
        Public ReadOnly Property HresNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHresN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HreS30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHreS30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HreS60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHreS60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HreS100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHreS100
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
        Public ReadOnly Property mntHS30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHS30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntHS60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHS60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntHS100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHS100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntHNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalDockerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDocker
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
        Public ReadOnly Property idBordereauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidBordereau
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
        Public ReadOnly Property HreS60plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHreS60plus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HreS100plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHreS100plus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntHS60plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHS60plus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mntHS100plus20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntHS100plus20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vue_rpt_docker_personnel_heuresRow
            Get
                Return CType(Me.Rows(index),vue_rpt_docker_personnel_heuresRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_rpt_docker_personnel_heuresRowChanging As vue_rpt_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_rpt_docker_personnel_heuresRowChanged As vue_rpt_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_rpt_docker_personnel_heuresRowDeleting As vue_rpt_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_rpt_docker_personnel_heuresRowDeleted As vue_rpt_docker_personnel_heuresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvue_rpt_docker_personnel_heuresRow(ByVal row As vue_rpt_docker_personnel_heuresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvue_rpt_docker_personnel_heuresRow( _
                    ByVal Nom As String,  _
                    ByVal Prenoms As String,  _
                    ByVal HresN As Double,  _
                    ByVal HreS30 As Double,  _
                    ByVal HreS60 As Double,  _
                    ByVal HreS100 As Double,  _
                    ByVal Permanent As String,  _
                    ByVal mntHS30 As Decimal,  _
                    ByVal mntHS60 As Decimal,  _
                    ByVal mntHS100 As Decimal,  _
                    ByVal mntHN As Decimal,  _
                    ByVal TotalDocker As Decimal,  _
                    ByVal NoDossier As String,  _
                    ByVal idBordereau As Integer,  _
                    ByVal Matricule As String,  _
                    ByVal HreS60plus20 As Double,  _
                    ByVal HreS100plus20 As Double,  _
                    ByVal mntHS60plus20 As Decimal,  _
                    ByVal mntHS100plus20 As Decimal) As vue_rpt_docker_personnel_heuresRow
            Dim vue_rpt_docker_personnel_heuresRowvue_rpt_docker_personnel_heuresRow As vue_rpt_docker_personnel_heuresRow = CType(Me.NewRow,vue_rpt_docker_personnel_heuresRow)
            Dim columnValuesArray() As Object = New Object() {Nom, Prenoms, HresN, HreS30, HreS60, HreS100, Permanent, mntHS30, mntHS60, mntHS100, mntHN, TotalDocker, NoDossier, idBordereau, Matricule, HreS60plus20, HreS100plus20, mntHS60plus20, mntHS100plus20}
            vue_rpt_docker_personnel_heuresRowvue_rpt_docker_personnel_heuresRow.ItemArray = columnValuesArray
            Me.Rows.Add(vue_rpt_docker_personnel_heuresRowvue_rpt_docker_personnel_heuresRow)
            Return vue_rpt_docker_personnel_heuresRowvue_rpt_docker_personnel_heuresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidBordereauMatricule(ByVal idBordereau As Integer, ByVal Matricule As String) As vue_rpt_docker_personnel_heuresRow
            Return CType(Me.Rows.Find(New Object() {idBordereau, Matricule}),vue_rpt_docker_personnel_heuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vue_rpt_docker_personnel_heuresDataTable = CType(MyBase.Clone,vue_rpt_docker_personnel_heuresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vue_rpt_docker_personnel_heuresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnPrenoms = MyBase.Columns("Prenoms")
            Me.columnHresN = MyBase.Columns("HresN")
            Me.columnHreS30 = MyBase.Columns("HreS30")
            Me.columnHreS60 = MyBase.Columns("HreS60")
            Me.columnHreS100 = MyBase.Columns("HreS100")
            Me.columnPermanent = MyBase.Columns("Permanent")
            Me.columnmntHS30 = MyBase.Columns("mntHS30")
            Me.columnmntHS60 = MyBase.Columns("mntHS60")
            Me.columnmntHS100 = MyBase.Columns("mntHS100")
            Me.columnmntHN = MyBase.Columns("mntHN")
            Me.columnTotalDocker = MyBase.Columns("TotalDocker")
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnidBordereau = MyBase.Columns("idBordereau")
            Me.columnMatricule = MyBase.Columns("Matricule")
            Me.columnHreS60plus20 = MyBase.Columns("HreS60plus20")
            Me.columnHreS100plus20 = MyBase.Columns("HreS100plus20")
            Me.columnmntHS60plus20 = MyBase.Columns("mntHS60plus20")
            Me.columnmntHS100plus20 = MyBase.Columns("mntHS100plus20")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vue_docker_Dossier_ResumeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vue_docker_Dossier_ResumeRow)
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnidNav As Global.System.Data.DataColumn
        
        Private columnLibNav As Global.System.Data.DataColumn
        
        Private columnidCategorie As Global.System.Data.DataColumn
        
        Private columnlibCategorie As Global.System.Data.DataColumn
        
        Private columnHN As Global.System.Data.DataColumn
        
        Private columnH30 As Global.System.Data.DataColumn
        
        Private columnH60 As Global.System.Data.DataColumn
        
        Private columnH60plus20 As Global.System.Data.DataColumn
        
        Private columnH100 As Global.System.Data.DataColumn
        
        Private columnH100plus20 As Global.System.Data.DataColumn
        
        Private columnNbBordereau As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVue_docker_Dossier_ResumeRow(ByVal NoDossier As String, ByVal idNav As Integer, ByVal LibNav As String, ByVal idCategorie As Integer, ByVal libCategorie As String, ByVal HN As Double, ByVal H30 As Double, ByVal H60 As Double, ByVal H60plus20 As Double, ByVal H100 As Double, ByVal H100plus20 As Double, ByVal NbBordereau As Integer) As Vue_docker_Dossier_ResumeRow
            Dim rowVue_docker_Dossier_ResumeRow As Vue_docker_Dossier_ResumeRow = CType(Me.NewRow,Vue_docker_Dossier_ResumeRow)
            Dim columnValuesArray() As Object = New Object() {NoDossier, idNav, LibNav, idCategorie, libCategorie, HN, H30, H60, H60plus20, H100, H100plus20, NbBordereau}
            rowVue_docker_Dossier_ResumeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVue_docker_Dossier_ResumeRow)
            Return rowVue_docker_Dossier_ResumeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoDossieridCategorie(ByVal NoDossier As String, ByVal idCategorie As Integer) As Vue_docker_Dossier_ResumeRow
            Return CType(Me.Rows.Find(New Object() {NoDossier, idCategorie}),Vue_docker_Dossier_ResumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vue_docker_Dossier_ResumeDataTable = CType(MyBase.Clone,Vue_docker_Dossier_ResumeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vue_docker_Dossier_ResumeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnidNav = MyBase.Columns("idNav")
            Me.columnLibNav = MyBase.Columns("LibNav")
            Me.columnidCategorie = MyBase.Columns("idCategorie")
            Me.columnlibCategorie = MyBase.Columns("libCategorie")
            Me.columnHN = MyBase.Columns("HN")
            Me.columnH30 = MyBase.Columns("H30")
            Me.columnH60 = MyBase.Columns("H60")
            Me.columnH60plus20 = MyBase.Columns("H60plus20")
            Me.columnH100 = MyBase.Columns("H100")
            Me.columnH100plus20 = MyBase.Columns("H100plus20")
            Me.columnNbBordereau = MyBase.Columns("NbBordereau")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me.columnidNav = New Global.System.Data.DataColumn("idNav", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNav)
            Me.columnLibNav = New Global.System.Data.DataColumn("LibNav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibNav)
            Me.columnidCategorie = New Global.System.Data.DataColumn("idCategorie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCategorie)
            Me.columnlibCategorie = New Global.System.Data.DataColumn("libCategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibCategorie)
            Me.columnHN = New Global.System.Data.DataColumn("HN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHN)
            Me.columnH30 = New Global.System.Data.DataColumn("H30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH30)
            Me.columnH60 = New Global.System.Data.DataColumn("H60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH60)
            Me.columnH60plus20 = New Global.System.Data.DataColumn("H60plus20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH60plus20)
            Me.columnH100 = New Global.System.Data.DataColumn("H100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH100)
            Me.columnH100plus20 = New Global.System.Data.DataColumn("H100plus20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH100plus20)
            Me.columnNbBordereau = New Global.System.Data.DataColumn("NbBordereau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbBordereau)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoDossier, Me.columnidCategorie}, true))
            Me.columnNoDossier.AllowDBNull = false
            Me.columnNoDossier.MaxLength = 50
            Me.columnLibNav.MaxLength = 50
            Me.columnidCategorie.AllowDBNull = false
            Me.columnlibCategorie.MaxLength = 50
            Me.columnNbBordereau.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVue_docker_Dossier_ResumeRow() As Vue_docker_Dossier_ResumeRow
            Return CType(Me.NewRow,Vue_docker_Dossier_ResumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vue_docker_Dossier_ResumeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vue_docker_Dossier_ResumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vue_docker_Dossier_ResumeRowChangedEvent) Is Nothing) Then
                RaiseEvent Vue_docker_Dossier_ResumeRowChanged(Me, New Vue_docker_Dossier_ResumeRowChangeEvent(CType(e.Row,Vue_docker_Dossier_ResumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vue_docker_Dossier_ResumeRowChangingEvent) Is Nothing) Then
                RaiseEvent Vue_docker_Dossier_ResumeRowChanging(Me, New Vue_docker_Dossier_ResumeRowChangeEvent(CType(e.Row,Vue_docker_Dossier_ResumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vue_docker_Dossier_ResumeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vue_docker_Dossier_ResumeRowDeleted(Me, New Vue_docker_Dossier_ResumeRowChangeEvent(CType(e.Row,Vue_docker_Dossier_ResumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vue_docker_Dossier_ResumeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vue_docker_Dossier_ResumeRowDeleting(Me, New Vue_docker_Dossier_ResumeRowChangeEvent(CType(e.Row,Vue_docker_Dossier_ResumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVue_docker_Dossier_ResumeRow(ByVal row As Vue_docker_Dossier_ResumeRow)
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
            attribute2.FixedValue = "Vue_docker_Dossier_ResumeDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class docker_CategorieBordereauRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_CategorieBordereau As docker_CategorieBordereauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_CategorieBordereau = CType(Me.Table,docker_CategorieBordereauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCategorie() As Integer
            Get
                Return CType(Me(Me.tabledocker_CategorieBordereau.idCategorieColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_CategorieBordereau.idCategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeCategorie() As String
            Get
                Return CType(Me(Me.tabledocker_CategorieBordereau.codeCategorieColumn),String)
            End Get
            Set
                Me(Me.tabledocker_CategorieBordereau.codeCategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libCategorie() As String
            Get
                Return CType(Me(Me.tabledocker_CategorieBordereau.libCategorieColumn),String)
            End Get
            Set
                Me(Me.tabledocker_CategorieBordereau.libCategorieColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class docker_EntrepriseRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_Entreprise As docker_EntrepriseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_Entreprise = CType(Me.Table,docker_EntrepriseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idEntreprise() As Integer
            Get
                Return CType(Me(Me.tabledocker_Entreprise.idEntrepriseColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Entreprise.idEntrepriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeEntreprise() As String
            Get
                Return CType(Me(Me.tabledocker_Entreprise.codeEntrepriseColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Entreprise.codeEntrepriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libEntreprise() As String
            Get
                Return CType(Me(Me.tabledocker_Entreprise.libEntrepriseColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Entreprise.libEntrepriseColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class docker_FonctionRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_Fonction As docker_FonctionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_Fonction = CType(Me.Table,docker_FonctionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idFonction() As Integer
            Get
                Return CType(Me(Me.tabledocker_Fonction.idFonctionColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Fonction.idFonctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeFonction() As String
            Get
                Return CType(Me(Me.tabledocker_Fonction.codeFonctionColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Fonction.codeFonctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libFonction() As String
            Get
                Return CType(Me(Me.tabledocker_Fonction.libFonctionColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Fonction.libFonctionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class docker_EquipeRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_Equipe As docker_EquipeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_Equipe = CType(Me.Table,docker_EquipeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idEquipe() As Integer
            Get
                Return CType(Me(Me.tabledocker_Equipe.idEquipeColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Equipe.idEquipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeEquipe() As String
            Get
                Return CType(Me(Me.tabledocker_Equipe.codeEquipeColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Equipe.codeEquipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libEquipe() As String
            Get
                Return CType(Me(Me.tabledocker_Equipe.libEquipeColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Equipe.libEquipeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class docker_BordereauEquipeRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_BordereauEquipe As docker_BordereauEquipeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_BordereauEquipe = CType(Me.Table,docker_BordereauEquipeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idBordereau() As Integer
            Get
                Return CType(Me(Me.tabledocker_BordereauEquipe.idBordereauColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_BordereauEquipe.idBordereauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idEquipe() As Integer
            Get
                Return CType(Me(Me.tabledocker_BordereauEquipe.idEquipeColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_BordereauEquipe.idEquipeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class naviresRow
        Inherits Global.System.Data.DataRow
        
        Private tablenavires As naviresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenavires = CType(Me.Table,naviresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idNav() As Integer
            Get
                Return CType(Me(Me.tablenavires.idNavColumn),Integer)
            End Get
            Set
                Me(Me.tablenavires.idNavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LibNav() As String
            Get
                Try 
                    Return CType(Me(Me.tablenavires.LibNavColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LibNav' in table 'navires' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenavires.LibNavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLibNavNull() As Boolean
            Return Me.IsNull(Me.tablenavires.LibNavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLibNavNull()
            Me(Me.tablenavires.LibNavColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class docker_PersonnelRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_Personnel As docker_PersonnelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_Personnel = CType(Me.Table,docker_PersonnelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Matricule() As String
            Get
                Return CType(Me(Me.tabledocker_Personnel.MatriculeColumn),String)
            End Get
            Set
                Me(Me.tabledocker_Personnel.MatriculeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idFonction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Personnel.idFonctionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idFonction' in table 'docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Personnel.idFonctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCategorieSalariale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Personnel.idCategorieSalarialeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idCategorieSalariale' in table 'docker_Personnel' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Personnel.idCategorieSalarialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idPrimeAnciennete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Personnel.idPrimeAncienneteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idPrimeAnciennete' in table 'docker_Personnel' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Personnel.idPrimeAncienneteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idPrimeVCT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Personnel.idPrimeVCTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idPrimeVCT' in table 'docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Personnel.idPrimeVCTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

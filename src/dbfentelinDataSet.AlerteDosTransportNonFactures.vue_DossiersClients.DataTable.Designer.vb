Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlerteDosTransportNonFacturesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlerteDosTransportNonFacturesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlerteDosTransportNonFacturesRowChangingEvent) Is Nothing) Then
                RaiseEvent AlerteDosTransportNonFacturesRowChanging(Me, New AlerteDosTransportNonFacturesRowChangeEvent(CType(e.Row,AlerteDosTransportNonFacturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlerteDosTransportNonFacturesRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlerteDosTransportNonFacturesRowDeleted(Me, New AlerteDosTransportNonFacturesRowChangeEvent(CType(e.Row,AlerteDosTransportNonFacturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AlerteDosTransportNonFacturesRowDeletingEvent) Is Nothing) Then
                RaiseEvent AlerteDosTransportNonFacturesRowDeleting(Me, New AlerteDosTransportNonFacturesRowChangeEvent(CType(e.Row,AlerteDosTransportNonFacturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAlerteDosTransportNonFacturesRow(ByVal row As AlerteDosTransportNonFacturesRow)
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
            attribute2.FixedValue = "AlerteDosTransportNonFacturesDataTable"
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
    Partial Public Class vue_DossiersClientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of vue_DossiersClientsRow)
        
        Private columnlibClient As Global.System.Data.DataColumn
        
        Private columnidClient As Global.System.Data.DataColumn
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnnumContrat As Global.System.Data.DataColumn
        
        Private columnlibType As Global.System.Data.DataColumn
        
        Private columnlibStatut As Global.System.Data.DataColumn
        
        Private columnLibNav As Global.System.Data.DataColumn
        
        Private columnNoBL As Global.System.Data.DataColumn
        
        Private columnExpediteur As Global.System.Data.DataColumn
        
        Private columnNoBonCommande As Global.System.Data.DataColumn
        
        Private columnDevis As Global.System.Data.DataColumn
        
        Private columnNoDossierDevis As Global.System.Data.DataColumn
        
        Private columnNoDossierTransit As Global.System.Data.DataColumn
        
        Private columnDateReceptionDoc As Global.System.Data.DataColumn
        
        Private columndteSys As Global.System.Data.DataColumn
        
        Private columnMntArefacturer As Global.System.Data.DataColumn
        
        Private columnMntNonFacturable As Global.System.Data.DataColumn
        
        Private columnMntPrestation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vue_DossiersClients"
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
        Public ReadOnly Property libClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidClient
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
        Public ReadOnly Property numContratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumContrat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibStatut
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
        Public ReadOnly Property NoBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoBL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpediteurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpediteur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoBonCommandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoBonCommande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoDossierDevisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDossierDevis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoDossierTransitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDossierTransit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateReceptionDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReceptionDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dteSysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteSys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MntArefacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMntArefacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MntNonFacturableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMntNonFacturable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MntPrestationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMntPrestation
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vue_DossiersClientsRow
            Get
                Return CType(Me.Rows(index),vue_DossiersClientsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_DossiersClientsRowChanging As vue_DossiersClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_DossiersClientsRowChanged As vue_DossiersClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_DossiersClientsRowDeleting As vue_DossiersClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vue_DossiersClientsRowDeleted As vue_DossiersClientsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvue_DossiersClientsRow(ByVal row As vue_DossiersClientsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvue_DossiersClientsRow( _
                    ByVal libClient As String,  _
                    ByVal idClient As String,  _
                    ByVal NoDossier As String,  _
                    ByVal numContrat As String,  _
                    ByVal libType As String,  _
                    ByVal libStatut As String,  _
                    ByVal LibNav As String,  _
                    ByVal NoBL As String,  _
                    ByVal Expediteur As String,  _
                    ByVal NoBonCommande As String,  _
                    ByVal Devis As String,  _
                    ByVal NoDossierDevis As String,  _
                    ByVal NoDossierTransit As String,  _
                    ByVal DateReceptionDoc As Date,  _
                    ByVal dteSys As Date,  _
                    ByVal MntArefacturer As Decimal,  _
                    ByVal MntNonFacturable As Decimal,  _
                    ByVal MntPrestation As Decimal) As vue_DossiersClientsRow
            Dim rowvue_DossiersClientsRow As vue_DossiersClientsRow = CType(Me.NewRow,vue_DossiersClientsRow)
            Dim columnValuesArray() As Object = New Object() {libClient, idClient, NoDossier, numContrat, libType, libStatut, LibNav, NoBL, Expediteur, NoBonCommande, Devis, NoDossierDevis, NoDossierTransit, DateReceptionDoc, dteSys, MntArefacturer, MntNonFacturable, MntPrestation}
            rowvue_DossiersClientsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvue_DossiersClientsRow)
            Return rowvue_DossiersClientsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vue_DossiersClientsDataTable = CType(MyBase.Clone,vue_DossiersClientsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vue_DossiersClientsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlibClient = MyBase.Columns("libClient")
            Me.columnidClient = MyBase.Columns("idClient")
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnnumContrat = MyBase.Columns("numContrat")
            Me.columnlibType = MyBase.Columns("libType")
            Me.columnlibStatut = MyBase.Columns("libStatut")
            Me.columnLibNav = MyBase.Columns("LibNav")
            Me.columnNoBL = MyBase.Columns("NoBL")
            Me.columnExpediteur = MyBase.Columns("Expediteur")
            Me.columnNoBonCommande = MyBase.Columns("NoBonCommande")
            Me.columnDevis = MyBase.Columns("Devis")
            Me.columnNoDossierDevis = MyBase.Columns("NoDossierDevis")
            Me.columnNoDossierTransit = MyBase.Columns("NoDossierTransit")
            Me.columnDateReceptionDoc = MyBase.Columns("DateReceptionDoc")
            Me.columndteSys = MyBase.Columns("dteSys")
            Me.columnMntArefacturer = MyBase.Columns("MntArefacturer")
            Me.columnMntNonFacturable = MyBase.Columns("MntNonFacturable")
            Me.columnMntPrestation = MyBase.Columns("MntPrestation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlibClient = New Global.System.Data.DataColumn("libClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibClient)
            Me.columnidClient = New Global.System.Data.DataColumn("idClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidClient)
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me.columnnumContrat = New Global.System.Data.DataColumn("numContrat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumContrat)
            Me.columnlibType = New Global.System.Data.DataColumn("libType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibType)
            Me.columnlibStatut = New Global.System.Data.DataColumn("libStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibStatut)
            Me.columnLibNav = New Global.System.Data.DataColumn("LibNav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibNav)
            Me.columnNoBL = New Global.System.Data.DataColumn("NoBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoBL)
            Me.columnExpediteur = New Global.System.Data.DataColumn("Expediteur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpediteur)
            Me.columnNoBonCommande = New Global.System.Data.DataColumn("NoBonCommande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoBonCommande)
            Me.columnDevis = New Global.System.Data.DataColumn("Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevis)
            Me.columnNoDossierDevis = New Global.System.Data.DataColumn("NoDossierDevis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossierDevis)
            Me.columnNoDossierTransit = New Global.System.Data.DataColumn("NoDossierTransit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossierTransit)
            Me.columnDateReceptionDoc = New Global.System.Data.DataColumn("DateReceptionDoc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReceptionDoc)
            Me.columndteSys = New Global.System.Data.DataColumn("dteSys", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteSys)
            Me.columnMntArefacturer = New Global.System.Data.DataColumn("MntArefacturer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMntArefacturer)
            Me.columnMntNonFacturable = New Global.System.Data.DataColumn("MntNonFacturable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMntNonFacturable)
            Me.columnMntPrestation = New Global.System.Data.DataColumn("MntPrestation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMntPrestation)
            Me.columnlibClient.ReadOnly = true
            Me.columnlibClient.MaxLength = 50
            Me.columnidClient.ReadOnly = true
            Me.columnidClient.MaxLength = 10
            Me.columnNoDossier.ReadOnly = true
            Me.columnNoDossier.MaxLength = 50
            Me.columnnumContrat.ReadOnly = true
            Me.columnnumContrat.MaxLength = 50
            Me.columnlibType.ReadOnly = true
            Me.columnlibType.MaxLength = 50
            Me.columnlibStatut.ReadOnly = true
            Me.columnlibStatut.MaxLength = 50
            Me.columnLibNav.ReadOnly = true
            Me.columnLibNav.MaxLength = 50
            Me.columnNoBL.ReadOnly = true
            Me.columnNoBL.MaxLength = 50
            Me.columnExpediteur.ReadOnly = true
            Me.columnExpediteur.MaxLength = 50
            Me.columnNoBonCommande.ReadOnly = true
            Me.columnNoBonCommande.MaxLength = 50
            Me.columnDevis.ReadOnly = true
            Me.columnDevis.MaxLength = 3
            Me.columnNoDossierDevis.ReadOnly = true
            Me.columnNoDossierDevis.MaxLength = 50
            Me.columnNoDossierTransit.ReadOnly = true
            Me.columnNoDossierTransit.MaxLength = 50
            Me.columnDateReceptionDoc.ReadOnly = true
            Me.columndteSys.ReadOnly = true
            Me.columnMntArefacturer.ReadOnly = true
            Me.columnMntNonFacturable.ReadOnly = true
            Me.columnMntPrestation.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvue_DossiersClientsRow() As vue_DossiersClientsRow
            Return CType(Me.NewRow,vue_DossiersClientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vue_DossiersClientsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vue_DossiersClientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vue_DossiersClientsRowChangedEvent) Is Nothing) Then
                RaiseEvent vue_DossiersClientsRowChanged(Me, New vue_DossiersClientsRowChangeEvent(CType(e.Row,vue_DossiersClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vue_DossiersClientsRowChangingEvent) Is Nothing) Then
                RaiseEvent vue_DossiersClientsRowChanging(Me, New vue_DossiersClientsRowChangeEvent(CType(e.Row,vue_DossiersClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vue_DossiersClientsRowDeletedEvent) Is Nothing) Then
                RaiseEvent vue_DossiersClientsRowDeleted(Me, New vue_DossiersClientsRowChangeEvent(CType(e.Row,vue_DossiersClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vue_DossiersClientsRowDeletingEvent) Is Nothing) Then
                RaiseEvent vue_DossiersClientsRowDeleting(Me, New vue_DossiersClientsRowChangeEvent(CType(e.Row,vue_DossiersClientsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

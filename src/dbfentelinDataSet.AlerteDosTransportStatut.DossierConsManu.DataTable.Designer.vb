Option Strict Off
Option Explicit On

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlerteDosTransportStatutDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlerteDosTransportStatutRow)
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnlibType As Global.System.Data.DataColumn
        
        Private columnlibClient As Global.System.Data.DataColumn
        
        Private columnnumContrat As Global.System.Data.DataColumn
        
        Private columnlibStatut As Global.System.Data.DataColumn
        
        Private columnDateReceptionDoc As Global.System.Data.DataColumn
        
        Private columndteSys As Global.System.Data.DataColumn
        
        Private columnDevis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNoDossier = New Global.System.Data.DataColumn("NoDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDossier)
            Me.columnlibType = New Global.System.Data.DataColumn("libType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibType)
            Me.columnlibClient = New Global.System.Data.DataColumn("libClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibClient)
            Me.columnnumContrat = New Global.System.Data.DataColumn("numContrat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumContrat)
            Me.columnlibStatut = New Global.System.Data.DataColumn("libStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibStatut)
            Me.columnDateReceptionDoc = New Global.System.Data.DataColumn("DateReceptionDoc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReceptionDoc)
            Me.columndteSys = New Global.System.Data.DataColumn("dteSys", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteSys)
            Me.columnDevis = New Global.System.Data.DataColumn("Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoDossier}, true))
            Me.columnNoDossier.AllowDBNull = false
            Me.columnNoDossier.Unique = true
            Me.columnNoDossier.MaxLength = 50
            Me.columnlibType.AllowDBNull = false
            Me.columnlibType.MaxLength = 50
            Me.columnlibClient.AllowDBNull = false
            Me.columnlibClient.MaxLength = 50
            Me.columnnumContrat.MaxLength = 50
            Me.columnlibStatut.MaxLength = 50
            Me.columnDevis.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAlerteDosTransportStatutRow() As AlerteDosTransportStatutRow
            Return CType(Me.NewRow,AlerteDosTransportStatutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlerteDosTransportStatutRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlerteDosTransportStatutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlerteDosTransportStatutRowChanged(Me, New AlerteDosTransportStatutRowChangeEvent(CType(e.Row,AlerteDosTransportStatutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlerteDosTransportStatutRowChanging(Me, New AlerteDosTransportStatutRowChangeEvent(CType(e.Row,AlerteDosTransportStatutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlerteDosTransportStatutRowDeleted(Me, New AlerteDosTransportStatutRowChangeEvent(CType(e.Row,AlerteDosTransportStatutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlerteDosTransportStatutRowDeleting(Me, New AlerteDosTransportStatutRowChangeEvent(CType(e.Row,AlerteDosTransportStatutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAlerteDosTransportStatutRow(ByVal row As AlerteDosTransportStatutRow)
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
            attribute2.FixedValue = "AlerteDosTransportStatutDataTable"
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
    Partial Public Class DossierConsManuDataTable
        Inherits Global.System.Data.TypedTableBase(Of DossierConsManuRow)
        
        Private columnNoDossier As Global.System.Data.DataColumn
        
        Private columnIdClient As Global.System.Data.DataColumn
        
        Private columnnumContrat As Global.System.Data.DataColumn
        
        Private columnidType As Global.System.Data.DataColumn
        
        Private columnidStatutDossier As Global.System.Data.DataColumn
        
        Private columnIdNavire As Global.System.Data.DataColumn
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnDateArrivee As Global.System.Data.DataColumn
        
        Private columnDateDepart As Global.System.Data.DataColumn
        
        Private columnNoVoyage As Global.System.Data.DataColumn
        
        Private columnNoBL As Global.System.Data.DataColumn
        
        Private columnidPortDepart As Global.System.Data.DataColumn
        
        Private columnidPortDestination As Global.System.Data.DataColumn
        
        Private columnLTA As Global.System.Data.DataColumn
        
        Private columnInstructionsClient As Global.System.Data.DataColumn
        
        Private columnInstructionsShipping As Global.System.Data.DataColumn
        
        Private columnInstructionsParticulieres As Global.System.Data.DataColumn
        
        Private columnDateSolde As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columnpoids As Global.System.Data.DataColumn
        
        Private columnvolume As Global.System.Data.DataColumn
        
        Private columntransit As Global.System.Data.DataColumn
        
        Private columnDevis As Global.System.Data.DataColumn
        
        Private columnNoDossierDevis As Global.System.Data.DataColumn
        
        Private columnidLigne As Global.System.Data.DataColumn
        
        Private columndateFran As Global.System.Data.DataColumn
        
        Private columndteSys As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DossierConsManu"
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
        Public ReadOnly Property IdClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdClient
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
        Public ReadOnly Property idTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idStatutDossierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidStatutDossier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdNavireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNavire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateArriveeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateArrivee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateDepartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDepart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoVoyageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoVoyage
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
        Public ReadOnly Property idPortDepartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidPortDepart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idPortDestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidPortDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstructionsClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstructionsClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstructionsShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstructionsShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstructionsParticulieresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstructionsParticulieres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSoldeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSolde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property poidsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoids
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property volumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransit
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
        Public ReadOnly Property idLigneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidLigne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateFranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateFran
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DossierConsManuRow
            Get
                Return CType(Me.Rows(index),DossierConsManuRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DossierConsManuRowChanging As DossierConsManuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DossierConsManuRowChanged As DossierConsManuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DossierConsManuRowDeleting As DossierConsManuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DossierConsManuRowDeleted As DossierConsManuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDossierConsManuRow(ByVal row As DossierConsManuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDossierConsManuRow( _
                    ByVal NoDossier As String,  _
                    ByVal IdClient As String,  _
                    ByVal numContrat As String,  _
                    ByVal idType As Integer,  _
                    ByVal idStatutDossier As Integer,  _
                    ByVal IdNavire As Integer,  _
                    ByVal ETA As Date,  _
                    ByVal DateArrivee As Date,  _
                    ByVal DateDepart As Date,  _
                    ByVal NoVoyage As String,  _
                    ByVal NoBL As String,  _
                    ByVal idPortDepart As Integer,  _
                    ByVal idPortDestination As Integer,  _
                    ByVal LTA As String,  _
                    ByVal InstructionsClient As String,  _
                    ByVal InstructionsShipping As String,  _
                    ByVal InstructionsParticulieres As String,  _
                    ByVal DateSolde As Date,  _
                    ByVal nombre As Integer,  _
                    ByVal poids As Single,  _
                    ByVal volume As Single,  _
                    ByVal transit As String,  _
                    ByVal Devis As String,  _
                    ByVal NoDossierDevis As String,  _
                    ByVal idLigne As Integer,  _
                    ByVal dateFran As Date,  _
                    ByVal dteSys As Date) As DossierConsManuRow
            Dim rowDossierConsManuRow As DossierConsManuRow = CType(Me.NewRow,DossierConsManuRow)
            Dim columnValuesArray() As Object = New Object() {NoDossier, IdClient, numContrat, idType, idStatutDossier, IdNavire, ETA, DateArrivee, DateDepart, NoVoyage, NoBL, idPortDepart, idPortDestination, LTA, InstructionsClient, InstructionsShipping, InstructionsParticulieres, DateSolde, nombre, poids, volume, transit, Devis, NoDossierDevis, idLigne, dateFran, dteSys}
            rowDossierConsManuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDossierConsManuRow)
            Return rowDossierConsManuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNoDossier(ByVal NoDossier As String) As DossierConsManuRow
            Return CType(Me.Rows.Find(New Object() {NoDossier}),DossierConsManuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DossierConsManuDataTable = CType(MyBase.Clone,DossierConsManuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DossierConsManuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNoDossier = MyBase.Columns("NoDossier")
            Me.columnIdClient = MyBase.Columns("IdClient")
            Me.columnnumContrat = MyBase.Columns("numContrat")
            Me.columnidType = MyBase.Columns("idType")
            Me.columnidStatutDossier = MyBase.Columns("idStatutDossier")
            Me.columnIdNavire = MyBase.Columns("IdNavire")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnDateArrivee = MyBase.Columns("DateArrivee")
            Me.columnDateDepart = MyBase.Columns("DateDepart")
            Me.columnNoVoyage = MyBase.Columns("NoVoyage")
            Me.columnNoBL = MyBase.Columns("NoBL")
            Me.columnidPortDepart = MyBase.Columns("idPortDepart")
            Me.columnidPortDestination = MyBase.Columns("idPortDestination")
            Me.columnLTA = MyBase.Columns("LTA")
            Me.columnInstructionsClient = MyBase.Columns("InstructionsClient")
            Me.columnInstructionsShipping = MyBase.Columns("InstructionsShipping")
            Me.columnInstructionsParticulieres = MyBase.Columns("InstructionsParticulieres")
            Me.columnDateSolde = MyBase.Columns("DateSolde")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnpoids = MyBase.Columns("poids")
            Me.columnvolume = MyBase.Columns("volume")
            Me.columntransit = MyBase.Columns("transit")
            Me.columnDevis = MyBase.Columns("Devis")
            Me.columnNoDossierDevis = MyBase.Columns("NoDossierDevis")
            Me.columnidLigne = MyBase.Columns("idLigne")
            Me.columndateFran = MyBase.Columns("dateFran")
            Me.columndteSys = MyBase.Columns("dteSys")
        End Sub
        
    End Class
    
End Class

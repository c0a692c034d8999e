'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DockerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledocker_CategorieBordereau As docker_CategorieBordereauDataTable
    
    Private tabledocker_Entreprise As docker_EntrepriseDataTable
    
    Private tabledocker_Fonction As docker_FonctionDataTable
    
    Private tabledocker_Equipe As docker_EquipeDataTable
    
    Private tabledocker_BordereauEquipe As docker_BordereauEquipeDataTable
    
    Private tablenavires As naviresDataTable
    
    Private tabledocker_Personnel As docker_PersonnelDataTable
    
    Private tableadmUtilisateur As admUtilisateurDataTable
    
    Private tabledocker_BordereauDetail As docker_BordereauDetailDataTable
    
    Private tabledocker_Bordereau As docker_BordereauDataTable
    
    Private tablevue_docker_bordereau As vue_docker_bordereauDataTable
    
    Private tablevue_docker_bordereau_heures As vue_docker_bordereau_heuresDataTable
    
    Private tablevue_docker_personnel_heures As vue_docker_personnel_heuresDataTable
    
    Private tablevue_rpt_docker_personnel_heures As vue_rpt_docker_personnel_heuresDataTable
    
    Private tablevue_docker_salaires As vue_docker_salairesDataTable
    
    Private tablevue_docker_Personnel As vue_docker_PersonnelDataTable
    
    Private tablevue_rpt_docker_bordereau As vue_rpt_docker_bordereauDataTable
    
    Private tableVue_docker_Dossier_Resume As Vue_docker_Dossier_ResumeDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("docker_CategorieBordereau")) Is Nothing) Then
                MyBase.Tables.Add(New docker_CategorieBordereauDataTable(ds.Tables("docker_CategorieBordereau")))
            End If
            If (Not (ds.Tables("docker_Entreprise")) Is Nothing) Then
                MyBase.Tables.Add(New docker_EntrepriseDataTable(ds.Tables("docker_Entreprise")))
            End If
            If (Not (ds.Tables("docker_Fonction")) Is Nothing) Then
                MyBase.Tables.Add(New docker_FonctionDataTable(ds.Tables("docker_Fonction")))
            End If
            If (Not (ds.Tables("docker_Equipe")) Is Nothing) Then
                MyBase.Tables.Add(New docker_EquipeDataTable(ds.Tables("docker_Equipe")))
            End If
            If (Not (ds.Tables("docker_BordereauEquipe")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauEquipeDataTable(ds.Tables("docker_BordereauEquipe")))
            End If
            If (Not (ds.Tables("navires")) Is Nothing) Then
                MyBase.Tables.Add(New naviresDataTable(ds.Tables("navires")))
            End If
            If (Not (ds.Tables("docker_Personnel")) Is Nothing) Then
                MyBase.Tables.Add(New docker_PersonnelDataTable(ds.Tables("docker_Personnel")))
            End If
            If (Not (ds.Tables("admUtilisateur")) Is Nothing) Then
                MyBase.Tables.Add(New admUtilisateurDataTable(ds.Tables("admUtilisateur")))
            End If
            If (Not (ds.Tables("docker_BordereauDetail")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauDetailDataTable(ds.Tables("docker_BordereauDetail")))
            End If
            If (Not (ds.Tables("docker_Bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauDataTable(ds.Tables("docker_Bordereau")))
            End If
            If (Not (ds.Tables("vue_docker_bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_bordereauDataTable(ds.Tables("vue_docker_bordereau")))
            End If
            If (Not (ds.Tables("vue_docker_bordereau_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_bordereau_heuresDataTable(ds.Tables("vue_docker_bordereau_heures")))
            End If
            If (Not (ds.Tables("vue_docker_personnel_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_personnel_heuresDataTable(ds.Tables("vue_docker_personnel_heures")))
            End If
            If (Not (ds.Tables("vue_rpt_docker_personnel_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_rpt_docker_personnel_heuresDataTable(ds.Tables("vue_rpt_docker_personnel_heures")))
            End If
            If (Not (ds.Tables("vue_docker_salaires")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_salairesDataTable(ds.Tables("vue_docker_salaires")))
            End If
            If (Not (ds.Tables("vue_docker_Personnel")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_PersonnelDataTable(ds.Tables("vue_docker_Personnel")))
            End If
            If (Not (ds.Tables("vue_rpt_docker_bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New vue_rpt_docker_bordereauDataTable(ds.Tables("vue_rpt_docker_bordereau")))
            End If
            If (Not (ds.Tables("Vue_docker_Dossier_Resume")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_docker_Dossier_ResumeDataTable(ds.Tables("Vue_docker_Dossier_Resume")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_CategorieBordereau() As docker_CategorieBordereauDataTable
        Get
            Return Me.tabledocker_CategorieBordereau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_Entreprise() As docker_EntrepriseDataTable
        Get
            Return Me.tabledocker_Entreprise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_Fonction() As docker_FonctionDataTable
        Get
            Return Me.tabledocker_Fonction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_Equipe() As docker_EquipeDataTable
        Get
            Return Me.tabledocker_Equipe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_BordereauEquipe() As docker_BordereauEquipeDataTable
        Get
            Return Me.tabledocker_BordereauEquipe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property navires() As naviresDataTable
        Get
            Return Me.tablenavires
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_Personnel() As docker_PersonnelDataTable
        Get
            Return Me.tabledocker_Personnel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property admUtilisateur() As admUtilisateurDataTable
        Get
            Return Me.tableadmUtilisateur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_BordereauDetail() As docker_BordereauDetailDataTable
        Get
            Return Me.tabledocker_BordereauDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property docker_Bordereau() As docker_BordereauDataTable
        Get
            Return Me.tabledocker_Bordereau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_docker_bordereau() As vue_docker_bordereauDataTable
        Get
            Return Me.tablevue_docker_bordereau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_docker_bordereau_heures() As vue_docker_bordereau_heuresDataTable
        Get
            Return Me.tablevue_docker_bordereau_heures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_docker_personnel_heures() As vue_docker_personnel_heuresDataTable
        Get
            Return Me.tablevue_docker_personnel_heures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_rpt_docker_personnel_heures() As vue_rpt_docker_personnel_heuresDataTable
        Get
            Return Me.tablevue_rpt_docker_personnel_heures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_docker_salaires() As vue_docker_salairesDataTable
        Get
            Return Me.tablevue_docker_salaires
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_docker_Personnel() As vue_docker_PersonnelDataTable
        Get
            Return Me.tablevue_docker_Personnel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_rpt_docker_bordereau() As vue_rpt_docker_bordereauDataTable
        Get
            Return Me.tablevue_rpt_docker_bordereau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_docker_Dossier_Resume() As Vue_docker_Dossier_ResumeDataTable
        Get
            Return Me.tableVue_docker_Dossier_Resume
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DockerDataSet = CType(MyBase.Clone,DockerDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("docker_CategorieBordereau")) Is Nothing) Then
                MyBase.Tables.Add(New docker_CategorieBordereauDataTable(ds.Tables("docker_CategorieBordereau")))
            End If
            If (Not (ds.Tables("docker_Entreprise")) Is Nothing) Then
                MyBase.Tables.Add(New docker_EntrepriseDataTable(ds.Tables("docker_Entreprise")))
            End If
            If (Not (ds.Tables("docker_Fonction")) Is Nothing) Then
                MyBase.Tables.Add(New docker_FonctionDataTable(ds.Tables("docker_Fonction")))
            End If
            If (Not (ds.Tables("docker_Equipe")) Is Nothing) Then
                MyBase.Tables.Add(New docker_EquipeDataTable(ds.Tables("docker_Equipe")))
            End If
            If (Not (ds.Tables("docker_BordereauEquipe")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauEquipeDataTable(ds.Tables("docker_BordereauEquipe")))
            End If
            If (Not (ds.Tables("navires")) Is Nothing) Then
                MyBase.Tables.Add(New naviresDataTable(ds.Tables("navires")))
            End If
            If (Not (ds.Tables("docker_Personnel")) Is Nothing) Then
                MyBase.Tables.Add(New docker_PersonnelDataTable(ds.Tables("docker_Personnel")))
            End If
            If (Not (ds.Tables("admUtilisateur")) Is Nothing) Then
                MyBase.Tables.Add(New admUtilisateurDataTable(ds.Tables("admUtilisateur")))
            End If
            If (Not (ds.Tables("docker_BordereauDetail")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauDetailDataTable(ds.Tables("docker_BordereauDetail")))
            End If
            If (Not (ds.Tables("docker_Bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New docker_BordereauDataTable(ds.Tables("docker_Bordereau")))
            End If
            If (Not (ds.Tables("vue_docker_bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_bordereauDataTable(ds.Tables("vue_docker_bordereau")))
            End If
            If (Not (ds.Tables("vue_docker_bordereau_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_bordereau_heuresDataTable(ds.Tables("vue_docker_bordereau_heures")))
            End If
            If (Not (ds.Tables("vue_docker_personnel_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_personnel_heuresDataTable(ds.Tables("vue_docker_personnel_heures")))
            End If
            If (Not (ds.Tables("vue_rpt_docker_personnel_heures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_rpt_docker_personnel_heuresDataTable(ds.Tables("vue_rpt_docker_personnel_heures")))
            End If
            If (Not (ds.Tables("vue_docker_salaires")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_salairesDataTable(ds.Tables("vue_docker_salaires")))
            End If
            If (Not (ds.Tables("vue_docker_Personnel")) Is Nothing) Then
                MyBase.Tables.Add(New vue_docker_PersonnelDataTable(ds.Tables("vue_docker_Personnel")))
            End If
            If (Not (ds.Tables("vue_rpt_docker_bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New vue_rpt_docker_bordereauDataTable(ds.Tables("vue_rpt_docker_bordereau")))
            End If
            If (Not (ds.Tables("Vue_docker_Dossier_Resume")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_docker_Dossier_ResumeDataTable(ds.Tables("Vue_docker_Dossier_Resume")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledocker_CategorieBordereau = CType(MyBase.Tables("docker_CategorieBordereau"),docker_CategorieBordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_CategorieBordereau) Is Nothing) Then
                Me.tabledocker_CategorieBordereau.InitVars
            End If
        End If
        Me.tabledocker_Entreprise = CType(MyBase.Tables("docker_Entreprise"),docker_EntrepriseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_Entreprise) Is Nothing) Then
                Me.tabledocker_Entreprise.InitVars
            End If
        End If
        Me.tabledocker_Fonction = CType(MyBase.Tables("docker_Fonction"),docker_FonctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_Fonction) Is Nothing) Then
                Me.tabledocker_Fonction.InitVars
            End If
        End If
        Me.tabledocker_Equipe = CType(MyBase.Tables("docker_Equipe"),docker_EquipeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_Equipe) Is Nothing) Then
                Me.tabledocker_Equipe.InitVars
            End If
        End If
        Me.tabledocker_BordereauEquipe = CType(MyBase.Tables("docker_BordereauEquipe"),docker_BordereauEquipeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_BordereauEquipe) Is Nothing) Then
                Me.tabledocker_BordereauEquipe.InitVars
            End If
        End If
        Me.tablenavires = CType(MyBase.Tables("navires"),naviresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenavires) Is Nothing) Then
                Me.tablenavires.InitVars
            End If
        End If
        Me.tabledocker_Personnel = CType(MyBase.Tables("docker_Personnel"),docker_PersonnelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_Personnel) Is Nothing) Then
                Me.tabledocker_Personnel.InitVars
            End If
        End If
        Me.tableadmUtilisateur = CType(MyBase.Tables("admUtilisateur"),admUtilisateurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadmUtilisateur) Is Nothing) Then
                Me.tableadmUtilisateur.InitVars
            End If
        End If
        Me.tabledocker_BordereauDetail = CType(MyBase.Tables("docker_BordereauDetail"),docker_BordereauDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_BordereauDetail) Is Nothing) Then
                Me.tabledocker_BordereauDetail.InitVars
            End If
        End If
        Me.tabledocker_Bordereau = CType(MyBase.Tables("docker_Bordereau"),docker_BordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocker_Bordereau) Is Nothing) Then
                Me.tabledocker_Bordereau.InitVars
            End If
        End If
        Me.tablevue_docker_bordereau = CType(MyBase.Tables("vue_docker_bordereau"),vue_docker_bordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_docker_bordereau) Is Nothing) Then
                Me.tablevue_docker_bordereau.InitVars
            End If
        End If
        Me.tablevue_docker_bordereau_heures = CType(MyBase.Tables("vue_docker_bordereau_heures"),vue_docker_bordereau_heuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_docker_bordereau_heures) Is Nothing) Then
                Me.tablevue_docker_bordereau_heures.InitVars
            End If
        End If
        Me.tablevue_docker_personnel_heures = CType(MyBase.Tables("vue_docker_personnel_heures"),vue_docker_personnel_heuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_docker_personnel_heures) Is Nothing) Then
                Me.tablevue_docker_personnel_heures.InitVars
            End If
        End If
        Me.tablevue_rpt_docker_personnel_heures = CType(MyBase.Tables("vue_rpt_docker_personnel_heures"),vue_rpt_docker_personnel_heuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_rpt_docker_personnel_heures) Is Nothing) Then
                Me.tablevue_rpt_docker_personnel_heures.InitVars
            End If
        End If
        Me.tablevue_docker_salaires = CType(MyBase.Tables("vue_docker_salaires"),vue_docker_salairesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_docker_salaires) Is Nothing) Then
                Me.tablevue_docker_salaires.InitVars
            End If
        End If
        Me.tablevue_docker_Personnel = CType(MyBase.Tables("vue_docker_Personnel"),vue_docker_PersonnelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_docker_Personnel) Is Nothing) Then
                Me.tablevue_docker_Personnel.InitVars
            End If
        End If
        Me.tablevue_rpt_docker_bordereau = CType(MyBase.Tables("vue_rpt_docker_bordereau"),vue_rpt_docker_bordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_rpt_docker_bordereau) Is Nothing) Then
                Me.tablevue_rpt_docker_bordereau.InitVars
            End If
        End If
        Me.tableVue_docker_Dossier_Resume = CType(MyBase.Tables("Vue_docker_Dossier_Resume"),Vue_docker_Dossier_ResumeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_docker_Dossier_Resume) Is Nothing) Then
                Me.tableVue_docker_Dossier_Resume.InitVars
            End If
        End If
    End Sub
    
End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbfentelinDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablevue_Dossier_Statut As vue_Dossier_StatutDataTable
    
    Private tableTypeDossierTransit As TypeDossierTransitDataTable
    
    Private tablevue_DossierTransit_Annees As vue_DossierTransit_AnneesDataTable
    
    Private tablevue_matrice_dossier_transport As vue_matrice_dossier_transportDataTable
    
    Private tableMatriceDossierTransportParType As MatriceDossierTransportParTypeDataTable
    
    Private tableMatriceDossierTransitParType As MatriceDossierTransitParTypeDataTable
    
    Private tableMatrice_Dossier_Transit As Matrice_Dossier_TransitDataTable
    
    Private tableFactTransportType As FactTransportTypeDataTable
    
    Private tableFactTransitType As FactTransitTypeDataTable
    
    Private tablePiece_Caisse As Piece_CaisseDataTable
    
    Private tableDossier_Debours_Annees As Dossier_Debours_AnneesDataTable
    
    Private tableTypePieceCaisse As TypePieceCaisseDataTable
    
    Private tabletblMois As tblMoisDataTable
    
    Private tableTypeDossierTransport As TypeDossierTransportDataTable
    
    Private tablevueDossierTransit As vueDossierTransitDataTable
    
    Private tableVue_lstDossier_Debours As Vue_lstDossier_DeboursDataTable
    
    Private tableFacture As FactureDataTable
    
    Private tableVue_DossierTransit As Vue_DossierTransitDataTable
    
    Private tableVue_lstDossierTransit_Marchandise As Vue_lstDossierTransit_MarchandiseDataTable
    
    Private tableVue_lstDossierTransit_Prestation As Vue_lstDossierTransit_PrestationDataTable
    
    Private tableVue_lstDossierTransit_Facture As Vue_lstDossierTransit_FactureDataTable
    
    Private tableMatrice_Dossier_Transport As Matrice_Dossier_TransportDataTable
    
    Private tableDossierTransport_Statut As DossierTransport_StatutDataTable
    
    Private tablevue_DossierTransport_Annees As vue_DossierTransport_AnneesDataTable
    
    Private tableStatutDossierTransit As StatutDossierTransitDataTable
    
    Private tableClient As ClientDataTable
    
    Private tableVue_Facture As Vue_FactureDataTable
    
    Private tablevueDossierTransport As vueDossierTransportDataTable
    
    Private tableVue_Facture_Detail As Vue_Facture_DetailDataTable
    
    Private tableAlerteDosTransit As AlerteDosTransitDataTable
    
    Private tableAlerteDosTransport As AlerteDosTransportDataTable
    
    Private tableAlerteDosTransitStatut As AlerteDosTransitStatutDataTable
    
    Private tableAlerteDosTransitNonFactures As AlerteDosTransitNonFacturesDataTable
    
    Private tableParametre_sys As Parametre_sysDataTable
    
    Private tableAlerteDosTransportStatut As AlerteDosTransportStatutDataTable
    
    Private tableDossierConsManu As DossierConsManuDataTable
    
    Private tablevueDossierConsManu As vueDossierConsManuDataTable
    
    Private tableTypeDossierConsManu As TypeDossierConsManuDataTable
    
    Private tableStatutDossierTransport As StatutDossierTransportDataTable
    
    Private tableStatutFacture As StatutFactureDataTable
    
    Private tableTypeFacture As TypeFactureDataTable
    
    Private tableAlerteDosTransportNonFactures As AlerteDosTransportNonFacturesDataTable
    
    Private tablevue_DossiersClients As vue_DossiersClientsDataTable
    
    Private tablevue_Clients As vue_ClientsDataTable
    
    Private tablevue_Activites As vue_ActivitesDataTable
    
    Private tablevue_StatutsDossiers As vue_StatutsDossiersDataTable
    
    Private tablevue_TypesFactures As vue_TypesFacturesDataTable
    
    Private tablevue_StatutsFactures As vue_StatutsFacturesDataTable
    
    Private tablevue_FacturesClients As vue_FacturesClientsDataTable
    
    Private tablevue_MatriceMntFacture As vue_MatriceMntFactureDataTable
    
    Private tablecaVue_CaisseJournalTrans As caVue_CaisseJournalTransDataTable
    
    Private tablecaCaisse As caCaisseDataTable
    
    Private tableDevise As DeviseDataTable
    
    Private relationFK_DossierTransit_TypeDossierTransit As Global.System.Data.DataRelation
    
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
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vue_Dossier_Statut")) Is Nothing) Then
                MyBase.Tables.Add(New vue_Dossier_StatutDataTable(ds.Tables("vue_Dossier_Statut")))
            End If
            If (Not (ds.Tables("TypeDossierTransit")) Is Nothing) Then
                MyBase.Tables.Add(New TypeDossierTransitDataTable(ds.Tables("TypeDossierTransit")))
            End If
            If (Not (ds.Tables("vue_DossierTransit_Annees")) Is Nothing) Then
                MyBase.Tables.Add(New vue_DossierTransit_AnneesDataTable(ds.Tables("vue_DossierTransit_Annees")))
            End If
            If (Not (ds.Tables("vue_matrice_dossier_transport")) Is Nothing) Then
                MyBase.Tables.Add(New vue_matrice_dossier_transportDataTable(ds.Tables("vue_matrice_dossier_transport")))
            End If
            If (Not (ds.Tables("MatriceDossierTransportParType")) Is Nothing) Then
                MyBase.Tables.Add(New MatriceDossierTransportParTypeDataTable(ds.Tables("MatriceDossierTransportParType")))
            End If
            If (Not (ds.Tables("MatriceDossierTransitParType")) Is Nothing) Then
                MyBase.Tables.Add(New MatriceDossierTransitParTypeDataTable(ds.Tables("MatriceDossierTransitParType")))
            End If
            If (Not (ds.Tables("Matrice_Dossier_Transit")) Is Nothing) Then
                MyBase.Tables.Add(New Matrice_Dossier_TransitDataTable(ds.Tables("Matrice_Dossier_Transit")))
            End If
            If (Not (ds.Tables("FactTransportType")) Is Nothing) Then
                MyBase.Tables.Add(New FactTransportTypeDataTable(ds.Tables("FactTransportType")))
            End If
            If (Not (ds.Tables("FactTransitType")) Is Nothing) Then
                MyBase.Tables.Add(New FactTransitTypeDataTable(ds.Tables("FactTransitType")))
            End If
            If (Not (ds.Tables("Piece_Caisse")) Is Nothing) Then
                MyBase.Tables.Add(New Piece_CaisseDataTable(ds.Tables("Piece_Caisse")))
            End If
            If (Not (ds.Tables("Dossier_Debours_Annees")) Is Nothing) Then
                MyBase.Tables.Add(New Dossier_Debours_AnneesDataTable(ds.Tables("Dossier_Debours_Annees")))
            End If
            If (Not (ds.Tables("TypePieceCaisse")) Is Nothing) Then
                MyBase.Tables.Add(New TypePieceCaisseDataTable(ds.Tables("TypePieceCaisse")))
            End If
            If (Not (ds.Tables("tblMois")) Is Nothing) Then
                MyBase.Tables.Add(New tblMoisDataTable(ds.Tables("tblMois")))
            End If
            If (Not (ds.Tables("TypeDossierTransport")) Is Nothing) Then
                MyBase.Tables.Add(New TypeDossierTransportDataTable(ds.Tables("TypeDossierTransport")))
            End If
            If (Not (ds.Tables("vueDossierTransit")) Is Nothing) Then
                MyBase.Tables.Add(New vueDossierTransitDataTable(ds.Tables("vueDossierTransit")))
            End If
            If (Not (ds.Tables("Vue_lstDossier_Debours")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_lstDossier_DeboursDataTable(ds.Tables("Vue_lstDossier_Debours")))
            End If
            If (Not (ds.Tables("Facture")) Is Nothing) Then
                MyBase.Tables.Add(New FactureDataTable(ds.Tables("Facture")))
            End If
            If (Not (ds.Tables("Vue_DossierTransit")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_DossierTransitDataTable(ds.Tables("Vue_DossierTransit")))
            End If
            If (Not (ds.Tables("Vue_lstDossierTransit_Marchandise")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_lstDossierTransit_MarchandiseDataTable(ds.Tables("Vue_lstDossierTransit_Marchandise")))
            End If
            If (Not (ds.Tables("Vue_lstDossierTransit_Prestation")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_lstDossierTransit_PrestationDataTable(ds.Tables("Vue_lstDossierTransit_Prestation")))
            End If
            If (Not (ds.Tables("Vue_lstDossierTransit_Facture")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_lstDossierTransit_FactureDataTable(ds.Tables("Vue_lstDossierTransit_Facture")))
            End If
            If (Not (ds.Tables("Matrice_Dossier_Transport")) Is Nothing) Then
                MyBase.Tables.Add(New Matrice_Dossier_TransportDataTable(ds.Tables("Matrice_Dossier_Transport")))
            End If
            If (Not (ds.Tables("DossierTransport_Statut")) Is Nothing) Then
                MyBase.Tables.Add(New DossierTransport_StatutDataTable(ds.Tables("DossierTransport_Statut")))
            End If
            If (Not (ds.Tables("vue_DossierTransport_Annees")) Is Nothing) Then
                MyBase.Tables.Add(New vue_DossierTransport_AnneesDataTable(ds.Tables("vue_DossierTransport_Annees")))
            End If
            If (Not (ds.Tables("StatutDossierTransit")) Is Nothing) Then
                MyBase.Tables.Add(New StatutDossierTransitDataTable(ds.Tables("StatutDossierTransit")))
            End If
            If (Not (ds.Tables("Client")) Is Nothing) Then
                MyBase.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("Vue_Facture")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_FactureDataTable(ds.Tables("Vue_Facture")))
            End If
            If (Not (ds.Tables("vueDossierTransport")) Is Nothing) Then
                MyBase.Tables.Add(New vueDossierTransportDataTable(ds.Tables("vueDossierTransport")))
            End If
            If (Not (ds.Tables("Vue_Facture_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Vue_Facture_DetailDataTable(ds.Tables("Vue_Facture_Detail")))
            End If
            If (Not (ds.Tables("AlerteDosTransit")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransitDataTable(ds.Tables("AlerteDosTransit")))
            End If
            If (Not (ds.Tables("AlerteDosTransport")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransportDataTable(ds.Tables("AlerteDosTransport")))
            End If
            If (Not (ds.Tables("AlerteDosTransitStatut")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransitStatutDataTable(ds.Tables("AlerteDosTransitStatut")))
            End If
            If (Not (ds.Tables("AlerteDosTransitNonFactures")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransitNonFacturesDataTable(ds.Tables("AlerteDosTransitNonFactures")))
            End If
            If (Not (ds.Tables("Parametre_sys")) Is Nothing) Then
                MyBase.Tables.Add(New Parametre_sysDataTable(ds.Tables("Parametre_sys")))
            End If
            If (Not (ds.Tables("AlerteDosTransportStatut")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransportStatutDataTable(ds.Tables("AlerteDosTransportStatut")))
            End If
            If (Not (ds.Tables("DossierConsManu")) Is Nothing) Then
                MyBase.Tables.Add(New DossierConsManuDataTable(ds.Tables("DossierConsManu")))
            End If
            If (Not (ds.Tables("vueDossierConsManu")) Is Nothing) Then
                MyBase.Tables.Add(New vueDossierConsManuDataTable(ds.Tables("vueDossierConsManu")))
            End If
            If (Not (ds.Tables("TypeDossierConsManu")) Is Nothing) Then
                MyBase.Tables.Add(New TypeDossierConsManuDataTable(ds.Tables("TypeDossierConsManu")))
            End If
            If (Not (ds.Tables("StatutDossierTransport")) Is Nothing) Then
                MyBase.Tables.Add(New StatutDossierTransportDataTable(ds.Tables("StatutDossierTransport")))
            End If
            If (Not (ds.Tables("StatutFacture")) Is Nothing) Then
                MyBase.Tables.Add(New StatutFactureDataTable(ds.Tables("StatutFacture")))
            End If
            If (Not (ds.Tables("TypeFacture")) Is Nothing) Then
                MyBase.Tables.Add(New TypeFactureDataTable(ds.Tables("TypeFacture")))
            End If
            If (Not (ds.Tables("AlerteDosTransportNonFactures")) Is Nothing) Then
                MyBase.Tables.Add(New AlerteDosTransportNonFacturesDataTable(ds.Tables("AlerteDosTransportNonFactures")))
            End If
            If (Not (ds.Tables("vue_DossiersClients")) Is Nothing) Then
                MyBase.Tables.Add(New vue_DossiersClientsDataTable(ds.Tables("vue_DossiersClients")))
            End If
            If (Not (ds.Tables("vue_Clients")) Is Nothing) Then
                MyBase.Tables.Add(New vue_ClientsDataTable(ds.Tables("vue_Clients")))
            End If
            If (Not (ds.Tables("vue_Activites")) Is Nothing) Then
                MyBase.Tables.Add(New vue_ActivitesDataTable(ds.Tables("vue_Activites")))
            End If
            If (Not (ds.Tables("vue_StatutsDossiers")) Is Nothing) Then
                MyBase.Tables.Add(New vue_StatutsDossiersDataTable(ds.Tables("vue_StatutsDossiers")))
            End If
            If (Not (ds.Tables("vue_TypesFactures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_TypesFacturesDataTable(ds.Tables("vue_TypesFactures")))
            End If
            If (Not (ds.Tables("vue_StatutsFactures")) Is Nothing) Then
                MyBase.Tables.Add(New vue_StatutsFacturesDataTable(ds.Tables("vue_StatutsFactures")))
            End If
            If (Not (ds.Tables("vue_FacturesClients")) Is Nothing) Then
                MyBase.Tables.Add(New vue_FacturesClientsDataTable(ds.Tables("vue_FacturesClients")))
            End If
            If (Not (ds.Tables("vue_MatriceMntFacture")) Is Nothing) Then
                MyBase.Tables.Add(New vue_MatriceMntFactureDataTable(ds.Tables("vue_MatriceMntFacture")))
            End If
            If (Not (ds.Tables("caVue_CaisseJournalTrans")) Is Nothing) Then
                MyBase.Tables.Add(New caVue_CaisseJournalTransDataTable(ds.Tables("caVue_CaisseJournalTrans")))
            End If
            If (Not (ds.Tables("caCaisse")) Is Nothing) Then
                MyBase.Tables.Add(New caCaisseDataTable(ds.Tables("caCaisse")))
            End If
            If (Not (ds.Tables("Devise")) Is Nothing) Then
                MyBase.Tables.Add(New DeviseDataTable(ds.Tables("Devise")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
    Public ReadOnly Property vue_Dossier_Statut() As vue_Dossier_StatutDataTable
        Get
            Return Me.tablevue_Dossier_Statut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeDossierTransit() As TypeDossierTransitDataTable
        Get
            Return Me.tableTypeDossierTransit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_DossierTransit_Annees() As vue_DossierTransit_AnneesDataTable
        Get
            Return Me.tablevue_DossierTransit_Annees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_matrice_dossier_transport() As vue_matrice_dossier_transportDataTable
        Get
            Return Me.tablevue_matrice_dossier_transport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MatriceDossierTransportParType() As MatriceDossierTransportParTypeDataTable
        Get
            Return Me.tableMatriceDossierTransportParType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MatriceDossierTransitParType() As MatriceDossierTransitParTypeDataTable
        Get
            Return Me.tableMatriceDossierTransitParType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Matrice_Dossier_Transit() As Matrice_Dossier_TransitDataTable
        Get
            Return Me.tableMatrice_Dossier_Transit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FactTransportType() As FactTransportTypeDataTable
        Get
            Return Me.tableFactTransportType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FactTransitType() As FactTransitTypeDataTable
        Get
            Return Me.tableFactTransitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Piece_Caisse() As Piece_CaisseDataTable
        Get
            Return Me.tablePiece_Caisse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dossier_Debours_Annees() As Dossier_Debours_AnneesDataTable
        Get
            Return Me.tableDossier_Debours_Annees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypePieceCaisse() As TypePieceCaisseDataTable
        Get
            Return Me.tableTypePieceCaisse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMois() As tblMoisDataTable
        Get
            Return Me.tabletblMois
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeDossierTransport() As TypeDossierTransportDataTable
        Get
            Return Me.tableTypeDossierTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueDossierTransit() As vueDossierTransitDataTable
        Get
            Return Me.tablevueDossierTransit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_lstDossier_Debours() As Vue_lstDossier_DeboursDataTable
        Get
            Return Me.tableVue_lstDossier_Debours
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Facture() As FactureDataTable
        Get
            Return Me.tableFacture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_DossierTransit() As Vue_DossierTransitDataTable
        Get
            Return Me.tableVue_DossierTransit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_lstDossierTransit_Marchandise() As Vue_lstDossierTransit_MarchandiseDataTable
        Get
            Return Me.tableVue_lstDossierTransit_Marchandise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_lstDossierTransit_Prestation() As Vue_lstDossierTransit_PrestationDataTable
        Get
            Return Me.tableVue_lstDossierTransit_Prestation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_lstDossierTransit_Facture() As Vue_lstDossierTransit_FactureDataTable
        Get
            Return Me.tableVue_lstDossierTransit_Facture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Matrice_Dossier_Transport() As Matrice_Dossier_TransportDataTable
        Get
            Return Me.tableMatrice_Dossier_Transport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DossierTransport_Statut() As DossierTransport_StatutDataTable
        Get
            Return Me.tableDossierTransport_Statut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_DossierTransport_Annees() As vue_DossierTransport_AnneesDataTable
        Get
            Return Me.tablevue_DossierTransport_Annees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatutDossierTransit() As StatutDossierTransitDataTable
        Get
            Return Me.tableStatutDossierTransit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client() As ClientDataTable
        Get
            Return Me.tableClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_Facture() As Vue_FactureDataTable
        Get
            Return Me.tableVue_Facture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueDossierTransport() As vueDossierTransportDataTable
        Get
            Return Me.tablevueDossierTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vue_Facture_Detail() As Vue_Facture_DetailDataTable
        Get
            Return Me.tableVue_Facture_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransit() As AlerteDosTransitDataTable
        Get
            Return Me.tableAlerteDosTransit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransport() As AlerteDosTransportDataTable
        Get
            Return Me.tableAlerteDosTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransitStatut() As AlerteDosTransitStatutDataTable
        Get
            Return Me.tableAlerteDosTransitStatut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransitNonFactures() As AlerteDosTransitNonFacturesDataTable
        Get
            Return Me.tableAlerteDosTransitNonFactures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parametre_sys() As Parametre_sysDataTable
        Get
            Return Me.tableParametre_sys
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransportStatut() As AlerteDosTransportStatutDataTable
        Get
            Return Me.tableAlerteDosTransportStatut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DossierConsManu() As DossierConsManuDataTable
        Get
            Return Me.tableDossierConsManu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueDossierConsManu() As vueDossierConsManuDataTable
        Get
            Return Me.tablevueDossierConsManu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeDossierConsManu() As TypeDossierConsManuDataTable
        Get
            Return Me.tableTypeDossierConsManu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatutDossierTransport() As StatutDossierTransportDataTable
        Get
            Return Me.tableStatutDossierTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatutFacture() As StatutFactureDataTable
        Get
            Return Me.tableStatutFacture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeFacture() As TypeFactureDataTable
        Get
            Return Me.tableTypeFacture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlerteDosTransportNonFactures() As AlerteDosTransportNonFacturesDataTable
        Get
            Return Me.tableAlerteDosTransportNonFactures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_DossiersClients() As vue_DossiersClientsDataTable
        Get
            Return Me.tablevue_DossiersClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_Clients() As vue_ClientsDataTable
        Get
            Return Me.tablevue_Clients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_Activites() As vue_ActivitesDataTable
        Get
            Return Me.tablevue_Activites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_StatutsDossiers() As vue_StatutsDossiersDataTable
        Get
            Return Me.tablevue_StatutsDossiers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_TypesFactures() As vue_TypesFacturesDataTable
        Get
            Return Me.tablevue_TypesFactures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_StatutsFactures() As vue_StatutsFacturesDataTable
        Get
            Return Me.tablevue_StatutsFactures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_FacturesClients() As vue_FacturesClientsDataTable
        Get
            Return Me.tablevue_FacturesClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vue_MatriceMntFacture() As vue_MatriceMntFactureDataTable
        Get
            Return Me.tablevue_MatriceMntFacture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caVue_CaisseJournalTrans() As caVue_CaisseJournalTransDataTable
        Get
            Return Me.tablecaVue_CaisseJournalTrans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caCaisse() As caCaisseDataTable
        Get
            Return Me.tablecaCaisse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Devise() As DeviseDataTable
        Get
            Return Me.tableDevise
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
        Dim cln As dbfentelinDataSet = CType(MyBase.Clone,dbfentelinDataSet)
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
    
End Class

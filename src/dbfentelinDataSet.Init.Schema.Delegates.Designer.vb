Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablevue_Dossier_Statut = CType(MyBase.Tables("vue_Dossier_Statut"),vue_Dossier_StatutDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_Dossier_Statut) Is Nothing) Then
                Me.tablevue_Dossier_Statut.InitVars
            End If
        End If
        Me.tableTypeDossierTransit = CType(MyBase.Tables("TypeDossierTransit"),TypeDossierTransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeDossierTransit) Is Nothing) Then
                Me.tableTypeDossierTransit.InitVars
            End If
        End If
        Me.tablevue_DossierTransit_Annees = CType(MyBase.Tables("vue_DossierTransit_Annees"),vue_DossierTransit_AnneesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_DossierTransit_Annees) Is Nothing) Then
                Me.tablevue_DossierTransit_Annees.InitVars
            End If
        End If
        Me.tablevue_matrice_dossier_transport = CType(MyBase.Tables("vue_matrice_dossier_transport"),vue_matrice_dossier_transportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_matrice_dossier_transport) Is Nothing) Then
                Me.tablevue_matrice_dossier_transport.InitVars
            End If
        End If
        Me.tableMatriceDossierTransportParType = CType(MyBase.Tables("MatriceDossierTransportParType"),MatriceDossierTransportParTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatriceDossierTransportParType) Is Nothing) Then
                Me.tableMatriceDossierTransportParType.InitVars
            End If
        End If
        Me.tableMatriceDossierTransitParType = CType(MyBase.Tables("MatriceDossierTransitParType"),MatriceDossierTransitParTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatriceDossierTransitParType) Is Nothing) Then
                Me.tableMatriceDossierTransitParType.InitVars
            End If
        End If
        Me.tableMatrice_Dossier_Transit = CType(MyBase.Tables("Matrice_Dossier_Transit"),Matrice_Dossier_TransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatrice_Dossier_Transit) Is Nothing) Then
                Me.tableMatrice_Dossier_Transit.InitVars
            End If
        End If
        Me.tableFactTransportType = CType(MyBase.Tables("FactTransportType"),FactTransportTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactTransportType) Is Nothing) Then
                Me.tableFactTransportType.InitVars
            End If
        End If
        Me.tableFactTransitType = CType(MyBase.Tables("FactTransitType"),FactTransitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactTransitType) Is Nothing) Then
                Me.tableFactTransitType.InitVars
            End If
        End If
        Me.tablePiece_Caisse = CType(MyBase.Tables("Piece_Caisse"),Piece_CaisseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePiece_Caisse) Is Nothing) Then
                Me.tablePiece_Caisse.InitVars
            End If
        End If
        Me.tableDossier_Debours_Annees = CType(MyBase.Tables("Dossier_Debours_Annees"),Dossier_Debours_AnneesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDossier_Debours_Annees) Is Nothing) Then
                Me.tableDossier_Debours_Annees.InitVars
            End If
        End If
        Me.tableTypePieceCaisse = CType(MyBase.Tables("TypePieceCaisse"),TypePieceCaisseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypePieceCaisse) Is Nothing) Then
                Me.tableTypePieceCaisse.InitVars
            End If
        End If
        Me.tabletblMois = CType(MyBase.Tables("tblMois"),tblMoisDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMois) Is Nothing) Then
                Me.tabletblMois.InitVars
            End If
        End If
        Me.tableTypeDossierTransport = CType(MyBase.Tables("TypeDossierTransport"),TypeDossierTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeDossierTransport) Is Nothing) Then
                Me.tableTypeDossierTransport.InitVars
            End If
        End If
        Me.tablevueDossierTransit = CType(MyBase.Tables("vueDossierTransit"),vueDossierTransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueDossierTransit) Is Nothing) Then
                Me.tablevueDossierTransit.InitVars
            End If
        End If
        Me.tableVue_lstDossier_Debours = CType(MyBase.Tables("Vue_lstDossier_Debours"),Vue_lstDossier_DeboursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_lstDossier_Debours) Is Nothing) Then
                Me.tableVue_lstDossier_Debours.InitVars
            End If
        End If
        Me.tableFacture = CType(MyBase.Tables("Facture"),FactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacture) Is Nothing) Then
                Me.tableFacture.InitVars
            End If
        End If
        Me.tableVue_DossierTransit = CType(MyBase.Tables("Vue_DossierTransit"),Vue_DossierTransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_DossierTransit) Is Nothing) Then
                Me.tableVue_DossierTransit.InitVars
            End If
        End If
        Me.tableVue_lstDossierTransit_Marchandise = CType(MyBase.Tables("Vue_lstDossierTransit_Marchandise"),Vue_lstDossierTransit_MarchandiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_lstDossierTransit_Marchandise) Is Nothing) Then
                Me.tableVue_lstDossierTransit_Marchandise.InitVars
            End If
        End If
        Me.tableVue_lstDossierTransit_Prestation = CType(MyBase.Tables("Vue_lstDossierTransit_Prestation"),Vue_lstDossierTransit_PrestationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_lstDossierTransit_Prestation) Is Nothing) Then
                Me.tableVue_lstDossierTransit_Prestation.InitVars
            End If
        End If
        Me.tableVue_lstDossierTransit_Facture = CType(MyBase.Tables("Vue_lstDossierTransit_Facture"),Vue_lstDossierTransit_FactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_lstDossierTransit_Facture) Is Nothing) Then
                Me.tableVue_lstDossierTransit_Facture.InitVars
            End If
        End If
        Me.tableMatrice_Dossier_Transport = CType(MyBase.Tables("Matrice_Dossier_Transport"),Matrice_Dossier_TransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatrice_Dossier_Transport) Is Nothing) Then
                Me.tableMatrice_Dossier_Transport.InitVars
            End If
        End If
        Me.tableDossierTransport_Statut = CType(MyBase.Tables("DossierTransport_Statut"),DossierTransport_StatutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDossierTransport_Statut) Is Nothing) Then
                Me.tableDossierTransport_Statut.InitVars
            End If
        End If
        Me.tablevue_DossierTransport_Annees = CType(MyBase.Tables("vue_DossierTransport_Annees"),vue_DossierTransport_AnneesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_DossierTransport_Annees) Is Nothing) Then
                Me.tablevue_DossierTransport_Annees.InitVars
            End If
        End If
        Me.tableStatutDossierTransit = CType(MyBase.Tables("StatutDossierTransit"),StatutDossierTransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatutDossierTransit) Is Nothing) Then
                Me.tableStatutDossierTransit.InitVars
            End If
        End If
        Me.tableClient = CType(MyBase.Tables("Client"),ClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient) Is Nothing) Then
                Me.tableClient.InitVars
            End If
        End If
        Me.tableVue_Facture = CType(MyBase.Tables("Vue_Facture"),Vue_FactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_Facture) Is Nothing) Then
                Me.tableVue_Facture.InitVars
            End If
        End If
        Me.tablevueDossierTransport = CType(MyBase.Tables("vueDossierTransport"),vueDossierTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueDossierTransport) Is Nothing) Then
                Me.tablevueDossierTransport.InitVars
            End If
        End If
        Me.tableVue_Facture_Detail = CType(MyBase.Tables("Vue_Facture_Detail"),Vue_Facture_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVue_Facture_Detail) Is Nothing) Then
                Me.tableVue_Facture_Detail.InitVars
            End If
        End If
        Me.tableAlerteDosTransit = CType(MyBase.Tables("AlerteDosTransit"),AlerteDosTransitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransit) Is Nothing) Then
                Me.tableAlerteDosTransit.InitVars
            End If
        End If
        Me.tableAlerteDosTransport = CType(MyBase.Tables("AlerteDosTransport"),AlerteDosTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransport) Is Nothing) Then
                Me.tableAlerteDosTransport.InitVars
            End If
        End If
        Me.tableAlerteDosTransitStatut = CType(MyBase.Tables("AlerteDosTransitStatut"),AlerteDosTransitStatutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransitStatut) Is Nothing) Then
                Me.tableAlerteDosTransitStatut.InitVars
            End If
        End If
        Me.tableAlerteDosTransitNonFactures = CType(MyBase.Tables("AlerteDosTransitNonFactures"),AlerteDosTransitNonFacturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransitNonFactures) Is Nothing) Then
                Me.tableAlerteDosTransitNonFactures.InitVars
            End If
        End If
        Me.tableParametre_sys = CType(MyBase.Tables("Parametre_sys"),Parametre_sysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametre_sys) Is Nothing) Then
                Me.tableParametre_sys.InitVars
            End If
        End If
        Me.tableAlerteDosTransportStatut = CType(MyBase.Tables("AlerteDosTransportStatut"),AlerteDosTransportStatutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransportStatut) Is Nothing) Then
                Me.tableAlerteDosTransportStatut.InitVars
            End If
        End If
        Me.tableDossierConsManu = CType(MyBase.Tables("DossierConsManu"),DossierConsManuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDossierConsManu) Is Nothing) Then
                Me.tableDossierConsManu.InitVars
            End If
        End If
        Me.tablevueDossierConsManu = CType(MyBase.Tables("vueDossierConsManu"),vueDossierConsManuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueDossierConsManu) Is Nothing) Then
                Me.tablevueDossierConsManu.InitVars
            End If
        End If
        Me.tableTypeDossierConsManu = CType(MyBase.Tables("TypeDossierConsManu"),TypeDossierConsManuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeDossierConsManu) Is Nothing) Then
                Me.tableTypeDossierConsManu.InitVars
            End If
        End If
        Me.tableStatutDossierTransport = CType(MyBase.Tables("StatutDossierTransport"),StatutDossierTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatutDossierTransport) Is Nothing) Then
                Me.tableStatutDossierTransport.InitVars
            End If
        End If
        Me.tableStatutFacture = CType(MyBase.Tables("StatutFacture"),StatutFactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatutFacture) Is Nothing) Then
                Me.tableStatutFacture.InitVars
            End If
        End If
        Me.tableTypeFacture = CType(MyBase.Tables("TypeFacture"),TypeFactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeFacture) Is Nothing) Then
                Me.tableTypeFacture.InitVars
            End If
        End If
        Me.tableAlerteDosTransportNonFactures = CType(MyBase.Tables("AlerteDosTransportNonFactures"),AlerteDosTransportNonFacturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerteDosTransportNonFactures) Is Nothing) Then
                Me.tableAlerteDosTransportNonFactures.InitVars
            End If
        End If
        Me.tablevue_DossiersClients = CType(MyBase.Tables("vue_DossiersClients"),vue_DossiersClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_DossiersClients) Is Nothing) Then
                Me.tablevue_DossiersClients.InitVars
            End If
        End If
        Me.tablevue_Clients = CType(MyBase.Tables("vue_Clients"),vue_ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_Clients) Is Nothing) Then
                Me.tablevue_Clients.InitVars
            End If
        End If
        Me.tablevue_Activites = CType(MyBase.Tables("vue_Activites"),vue_ActivitesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_Activites) Is Nothing) Then
                Me.tablevue_Activites.InitVars
            End If
        End If
        Me.tablevue_StatutsDossiers = CType(MyBase.Tables("vue_StatutsDossiers"),vue_StatutsDossiersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_StatutsDossiers) Is Nothing) Then
                Me.tablevue_StatutsDossiers.InitVars
            End If
        End If
        Me.tablevue_TypesFactures = CType(MyBase.Tables("vue_TypesFactures"),vue_TypesFacturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_TypesFactures) Is Nothing) Then
                Me.tablevue_TypesFactures.InitVars
            End If
        End If
        Me.tablevue_StatutsFactures = CType(MyBase.Tables("vue_StatutsFactures"),vue_StatutsFacturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_StatutsFactures) Is Nothing) Then
                Me.tablevue_StatutsFactures.InitVars
            End If
        End If
        Me.tablevue_FacturesClients = CType(MyBase.Tables("vue_FacturesClients"),vue_FacturesClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_FacturesClients) Is Nothing) Then
                Me.tablevue_FacturesClients.InitVars
            End If
        End If
        Me.tablevue_MatriceMntFacture = CType(MyBase.Tables("vue_MatriceMntFacture"),vue_MatriceMntFactureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevue_MatriceMntFacture) Is Nothing) Then
                Me.tablevue_MatriceMntFacture.InitVars
            End If
        End If
        Me.tablecaVue_CaisseJournalTrans = CType(MyBase.Tables("caVue_CaisseJournalTrans"),caVue_CaisseJournalTransDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaVue_CaisseJournalTrans) Is Nothing) Then
                Me.tablecaVue_CaisseJournalTrans.InitVars
            End If
        End If
        Me.tablecaCaisse = CType(MyBase.Tables("caCaisse"),caCaisseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaCaisse) Is Nothing) Then
                Me.tablecaCaisse.InitVars
            End If
        End If
        Me.tableDevise = CType(MyBase.Tables("Devise"),DeviseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevise) Is Nothing) Then
                Me.tableDevise.InitVars
            End If
        End If
        Me.relationFK_DossierTransit_TypeDossierTransit = Me.Relations("FK_DossierTransit_TypeDossierTransit")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbfentelinDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbfentelinDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevue_Dossier_Statut = New vue_Dossier_StatutDataTable()
        MyBase.Tables.Add(Me.tablevue_Dossier_Statut)
        Me.tableTypeDossierTransit = New TypeDossierTransitDataTable()
        MyBase.Tables.Add(Me.tableTypeDossierTransit)
        Me.tablevue_DossierTransit_Annees = New vue_DossierTransit_AnneesDataTable()
        MyBase.Tables.Add(Me.tablevue_DossierTransit_Annees)
        Me.tablevue_matrice_dossier_transport = New vue_matrice_dossier_transportDataTable()
        MyBase.Tables.Add(Me.tablevue_matrice_dossier_transport)
        Me.tableMatriceDossierTransportParType = New MatriceDossierTransportParTypeDataTable()
        MyBase.Tables.Add(Me.tableMatriceDossierTransportParType)
        Me.tableMatriceDossierTransitParType = New MatriceDossierTransitParTypeDataTable()
        MyBase.Tables.Add(Me.tableMatriceDossierTransitParType)
        Me.tableMatrice_Dossier_Transit = New Matrice_Dossier_TransitDataTable()
        MyBase.Tables.Add(Me.tableMatrice_Dossier_Transit)
        Me.tableFactTransportType = New FactTransportTypeDataTable()
        MyBase.Tables.Add(Me.tableFactTransportType)
        Me.tableFactTransitType = New FactTransitTypeDataTable()
        MyBase.Tables.Add(Me.tableFactTransitType)
        Me.tablePiece_Caisse = New Piece_CaisseDataTable()
        MyBase.Tables.Add(Me.tablePiece_Caisse)
        Me.tableDossier_Debours_Annees = New Dossier_Debours_AnneesDataTable()
        MyBase.Tables.Add(Me.tableDossier_Debours_Annees)
        Me.tableTypePieceCaisse = New TypePieceCaisseDataTable()
        MyBase.Tables.Add(Me.tableTypePieceCaisse)
        Me.tabletblMois = New tblMoisDataTable()
        MyBase.Tables.Add(Me.tabletblMois)
        Me.tableTypeDossierTransport = New TypeDossierTransportDataTable()
        MyBase.Tables.Add(Me.tableTypeDossierTransport)
        Me.tablevueDossierTransit = New vueDossierTransitDataTable()
        MyBase.Tables.Add(Me.tablevueDossierTransit)
        Me.tableVue_lstDossier_Debours = New Vue_lstDossier_DeboursDataTable()
        MyBase.Tables.Add(Me.tableVue_lstDossier_Debours)
        Me.tableFacture = New FactureDataTable()
        MyBase.Tables.Add(Me.tableFacture)
        Me.tableVue_DossierTransit = New Vue_DossierTransitDataTable()
        MyBase.Tables.Add(Me.tableVue_DossierTransit)
        Me.tableVue_lstDossierTransit_Marchandise = New Vue_lstDossierTransit_MarchandiseDataTable()
        MyBase.Tables.Add(Me.tableVue_lstDossierTransit_Marchandise)
        Me.tableVue_lstDossierTransit_Prestation = New Vue_lstDossierTransit_PrestationDataTable()
        MyBase.Tables.Add(Me.tableVue_lstDossierTransit_Prestation)
        Me.tableVue_lstDossierTransit_Facture = New Vue_lstDossierTransit_FactureDataTable()
        MyBase.Tables.Add(Me.tableVue_lstDossierTransit_Facture)
        Me.tableMatrice_Dossier_Transport = New Matrice_Dossier_TransportDataTable()
        MyBase.Tables.Add(Me.tableMatrice_Dossier_Transport)
        Me.tableDossierTransport_Statut = New DossierTransport_StatutDataTable()
        MyBase.Tables.Add(Me.tableDossierTransport_Statut)
        Me.tablevue_DossierTransport_Annees = New vue_DossierTransport_AnneesDataTable()
        MyBase.Tables.Add(Me.tablevue_DossierTransport_Annees)
        Me.tableStatutDossierTransit = New StatutDossierTransitDataTable()
        MyBase.Tables.Add(Me.tableStatutDossierTransit)
        Me.tableClient = New ClientDataTable()
        MyBase.Tables.Add(Me.tableClient)
        Me.tableVue_Facture = New Vue_FactureDataTable()
        MyBase.Tables.Add(Me.tableVue_Facture)
        Me.tablevueDossierTransport = New vueDossierTransportDataTable()
        MyBase.Tables.Add(Me.tablevueDossierTransport)
        Me.tableVue_Facture_Detail = New Vue_Facture_DetailDataTable()
        MyBase.Tables.Add(Me.tableVue_Facture_Detail)
        Me.tableAlerteDosTransit = New AlerteDosTransitDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransit)
        Me.tableAlerteDosTransport = New AlerteDosTransportDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransport)
        Me.tableAlerteDosTransitStatut = New AlerteDosTransitStatutDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransitStatut)
        Me.tableAlerteDosTransitNonFactures = New AlerteDosTransitNonFacturesDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransitNonFactures)
        Me.tableParametre_sys = New Parametre_sysDataTable()
        MyBase.Tables.Add(Me.tableParametre_sys)
        Me.tableAlerteDosTransportStatut = New AlerteDosTransportStatutDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransportStatut)
        Me.tableDossierConsManu = New DossierConsManuDataTable()
        MyBase.Tables.Add(Me.tableDossierConsManu)
        Me.tablevueDossierConsManu = New vueDossierConsManuDataTable()
        MyBase.Tables.Add(Me.tablevueDossierConsManu)
        Me.tableTypeDossierConsManu = New TypeDossierConsManuDataTable()
        MyBase.Tables.Add(Me.tableTypeDossierConsManu)
        Me.tableStatutDossierTransport = New StatutDossierTransportDataTable()
        MyBase.Tables.Add(Me.tableStatutDossierTransport)
        Me.tableStatutFacture = New StatutFactureDataTable()
        MyBase.Tables.Add(Me.tableStatutFacture)
        Me.tableTypeFacture = New TypeFactureDataTable()
        MyBase.Tables.Add(Me.tableTypeFacture)
        Me.tableAlerteDosTransportNonFactures = New AlerteDosTransportNonFacturesDataTable()
        MyBase.Tables.Add(Me.tableAlerteDosTransportNonFactures)
        Me.tablevue_DossiersClients = New vue_DossiersClientsDataTable()
        MyBase.Tables.Add(Me.tablevue_DossiersClients)
        Me.tablevue_Clients = New vue_ClientsDataTable()
        MyBase.Tables.Add(Me.tablevue_Clients)
        Me.tablevue_Activites = New vue_ActivitesDataTable()
        MyBase.Tables.Add(Me.tablevue_Activites)
        Me.tablevue_StatutsDossiers = New vue_StatutsDossiersDataTable()
        MyBase.Tables.Add(Me.tablevue_StatutsDossiers)
        Me.tablevue_TypesFactures = New vue_TypesFacturesDataTable()
        MyBase.Tables.Add(Me.tablevue_TypesFactures)
        Me.tablevue_StatutsFactures = New vue_StatutsFacturesDataTable()
        MyBase.Tables.Add(Me.tablevue_StatutsFactures)
        Me.tablevue_FacturesClients = New vue_FacturesClientsDataTable()
        MyBase.Tables.Add(Me.tablevue_FacturesClients)
        Me.tablevue_MatriceMntFacture = New vue_MatriceMntFactureDataTable()
        MyBase.Tables.Add(Me.tablevue_MatriceMntFacture)
        Me.tablecaVue_CaisseJournalTrans = New caVue_CaisseJournalTransDataTable()
        MyBase.Tables.Add(Me.tablecaVue_CaisseJournalTrans)
        Me.tablecaCaisse = New caCaisseDataTable()
        MyBase.Tables.Add(Me.tablecaCaisse)
        Me.tableDevise = New DeviseDataTable()
        MyBase.Tables.Add(Me.tableDevise)
        Me.relationFK_DossierTransit_TypeDossierTransit = New Global.System.Data.DataRelation("FK_DossierTransit_TypeDossierTransit", New Global.System.Data.DataColumn() {Me.tableTypeDossierTransit.idTypeColumn}, New Global.System.Data.DataColumn() {Me.tableMatrice_Dossier_Transit.idTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_DossierTransit_TypeDossierTransit)
    End Sub
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_Dossier_Statut() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypeDossierTransit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_DossierTransit_Annees() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_matrice_dossier_transport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMatriceDossierTransportParType() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMatriceDossierTransitParType() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMatrice_Dossier_Transit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFactTransportType() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFactTransitType() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePiece_Caisse() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDossier_Debours_Annees() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypePieceCaisse() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMois() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypeDossierTransport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueDossierTransit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_lstDossier_Debours() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFacture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_DossierTransit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_lstDossierTransit_Marchandise() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_lstDossierTransit_Prestation() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_lstDossierTransit_Facture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMatrice_Dossier_Transport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDossierTransport_Statut() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_DossierTransport_Annees() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStatutDossierTransit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClient() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_Facture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueDossierTransport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVue_Facture_Detail() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransit() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransitStatut() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransitNonFactures() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeParametre_sys() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransportStatut() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDossierConsManu() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueDossierConsManu() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypeDossierConsManu() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStatutDossierTransport() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStatutFacture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTypeFacture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerteDosTransportNonFactures() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_DossiersClients() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_Clients() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_Activites() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_StatutsDossiers() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_TypesFactures() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_StatutsFactures() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_FacturesClients() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevue_MatriceMntFacture() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecaVue_CaisseJournalTrans() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecaCaisse() As Boolean
        Return false
    End Function
    
    '''<summary>
    '''Gets a value indicating whether the Tables property should be persisted.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDevise() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dbfentelinDataSet = New dbfentelinDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_Dossier_StatutRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_Dossier_StatutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TypeDossierTransitRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeDossierTransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_DossierTransit_AnneesRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_DossierTransit_AnneesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_matrice_dossier_transportRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_matrice_dossier_transportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MatriceDossierTransportParTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As MatriceDossierTransportParTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MatriceDossierTransitParTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As MatriceDossierTransitParTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Matrice_Dossier_TransitRowChangeEventHandler(ByVal sender As Object, ByVal e As Matrice_Dossier_TransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactTransportTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As FactTransportTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactTransitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As FactTransitTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Piece_CaisseRowChangeEventHandler(ByVal sender As Object, ByVal e As Piece_CaisseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Dossier_Debours_AnneesRowChangeEventHandler(ByVal sender As Object, ByVal e As Dossier_Debours_AnneesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TypePieceCaisseRowChangeEventHandler(ByVal sender As Object, ByVal e As TypePieceCaisseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblMoisRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMoisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TypeDossierTransportRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeDossierTransportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueDossierTransitRowChangeEventHandler(ByVal sender As Object, ByVal e As vueDossierTransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_lstDossier_DeboursRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_lstDossier_DeboursRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactureRowChangeEventHandler(ByVal sender As Object, ByVal e As FactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_DossierTransitRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_DossierTransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_lstDossierTransit_MarchandiseRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_lstDossierTransit_MarchandiseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_lstDossierTransit_PrestationRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_lstDossierTransit_PrestationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_lstDossierTransit_FactureRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_lstDossierTransit_FactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Matrice_Dossier_TransportRowChangeEventHandler(ByVal sender As Object, ByVal e As Matrice_Dossier_TransportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DossierTransport_StatutRowChangeEventHandler(ByVal sender As Object, ByVal e As DossierTransport_StatutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_DossierTransport_AnneesRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_DossierTransport_AnneesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StatutDossierTransitRowChangeEventHandler(ByVal sender As Object, ByVal e As StatutDossierTransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ClientRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_FactureRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_FactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueDossierTransportRowChangeEventHandler(ByVal sender As Object, ByVal e As vueDossierTransportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Vue_Facture_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As Vue_Facture_DetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransitRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransportRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransitStatutRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransitStatutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransitNonFacturesRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransitNonFacturesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Parametre_sysRowChangeEventHandler(ByVal sender As Object, ByVal e As Parametre_sysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransportStatutRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransportStatutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DossierConsManuRowChangeEventHandler(ByVal sender As Object, ByVal e As DossierConsManuRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueDossierConsManuRowChangeEventHandler(ByVal sender As Object, ByVal e As vueDossierConsManuRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TypeDossierConsManuRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeDossierConsManuRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StatutDossierTransportRowChangeEventHandler(ByVal sender As Object, ByVal e As StatutDossierTransportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StatutFactureRowChangeEventHandler(ByVal sender As Object, ByVal e As StatutFactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TypeFactureRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeFactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlerteDosTransportNonFacturesRowChangeEventHandler(ByVal sender As Object, ByVal e As AlerteDosTransportNonFacturesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_DossiersClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_DossiersClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_ClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_ClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_ActivitesRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_ActivitesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_StatutsDossiersRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_StatutsDossiersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_TypesFacturesRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_TypesFacturesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_StatutsFacturesRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_StatutsFacturesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_FacturesClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_FacturesClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vue_MatriceMntFactureRowChangeEventHandler(ByVal sender As Object, ByVal e As vue_MatriceMntFactureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub caVue_CaisseJournalTransRowChangeEventHandler(ByVal sender As Object, ByVal e As caVue_CaisseJournalTransRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub caCaisseRowChangeEventHandler(ByVal sender As Object, ByVal e As caCaisseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DeviseRowChangeEventHandler(ByVal sender As Object, ByVal e As DeviseRowChangeEvent)
    
End Class

Namespace dbfentelinDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vue_DossiersClientsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vue_DossiersClients"
            tableMapping.ColumnMappings.Add("libClient", "libClient")
            tableMapping.ColumnMappings.Add("idClient", "idClient")
            tableMapping.ColumnMappings.Add("NoDossier", "NoDossier")
            tableMapping.ColumnMappings.Add("numContrat", "numContrat")
            tableMapping.ColumnMappings.Add("libType", "libType")
            tableMapping.ColumnMappings.Add("libStatut", "libStatut")
            tableMapping.ColumnMappings.Add("LibNav", "LibNav")
            tableMapping.ColumnMappings.Add("NoBL", "NoBL")
            tableMapping.ColumnMappings.Add("Expediteur", "Expediteur")
            tableMapping.ColumnMappings.Add("NoBonCommande", "NoBonCommande")
            tableMapping.ColumnMappings.Add("Devis", "Devis")
            tableMapping.ColumnMappings.Add("NoDossierDevis", "NoDossierDevis")
            tableMapping.ColumnMappings.Add("NoDossierTransit", "NoDossierTransit")
            tableMapping.ColumnMappings.Add("DateReceptionDoc", "DateReceptionDoc")
            tableMapping.ColumnMappings.Add("dteSys", "dteSys")
            tableMapping.ColumnMappings.Add("MntArefacturer", "MntArefacturer")
            tableMapping.ColumnMappings.Add("MntNonFacturable", "MntNonFacturable")
            tableMapping.ColumnMappings.Add("MntPrestation", "MntPrestation")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CytaTra.My.MySettings.Default.dbfentelinConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(10) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.libStatut , nv."& _ 
                "LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevi"& _ 
                "s, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier ("& _ 
                "TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non"& _ 
                "') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS MntPrestation "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.Lib"& _ 
                "Nav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDe"& _ 
                "vis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntD"& _ 
                "eboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.N"& _ 
                "oDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS Mn"& _ 
                "tPrestation "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non' A"& _ 
                "nd TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.NoDossier=@NoDossie"& _ 
                "r"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.libStatut , nv."& _ 
                "LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevi"& _ 
                "s, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier ("& _ 
                "TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non"& _ 
                "') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS MntPrestation "& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='Non"& _ 
                "' And TrP.DateReceptionDoc Between @dteDebut And @dteFin  And TrP.NoDossier=@NoDo"& _ 
                "ssier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.Lib"& _ 
                "Nav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDe"& _ 
                "vis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntD"& _ 
                "eboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.N"& _ 
                "oDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS Mn"& _ 
                "tPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER "& _ 
                "JOIN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin And CM.NoDossier=@NoDossier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _ 
                "ER BY dteSys DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  LEFT J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.NoDossier=@"& _ 
                "NoDossier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.libStatut , nv.L"& _ 
                "ibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevis"& _ 
                ", TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier ("& _ 
                "TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non"& _ 
                "') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS MntPrestation "& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.NoDossier"& _ 
                "=@NoDossier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, c"& _ 
                "l.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.LibNav"& _ 
                ", CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDevis"& _ 
                ", NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntDebo"& _ 
                "ursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.NoDo"& _ 
                "ssier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS MntPr"& _ 
                "estation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  LEFT JO"& _ 
                "IN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.NoDossier=@No"& _ 
                "Dossier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.idClient, TrP.NoDossier, TrP.numContrat, td"& _ 
                "tp.libType, sdtp.libStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonComman"& _ 
                "de, TrP.Devis, TrP.NoDossierDevis, TrP.NoDossierTransit, TrP.DateReceptionDoc, Tr"& _ 
                "P.dteSys , dbo.mntDeboursDossier (TrP.NoDossier,'Oui') AS MntArefacturer , dbo.mn"& _ 
                "tDeboursDossier (TrP.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossi"& _ 
                "er(TrP.NoDossier) AS MntPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='Non"& _ 
                "' And TrP.DateReceptionDoc Between @dteDebut And @dteFin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Sele"& _ 
                "ct cl.libClient, cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.lib"& _ 
                "Statut , nv.LibNav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis,"& _ 
                " CM.NoDossierDevis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.d"& _ 
                "teSys, dbo.mntDeboursDossier (CM.NoDossier,'Oui') AS MntArefacturer , dbo.mntDebo"& _ 
                "ursDossier (CM.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM."& _ 
                "NoDossier) AS MntPrestation  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER"& _ 
                " JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER"& _ 
                " JOIN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non"& _ 
                "' And CM.dteSys Between @dteDebut And @dteFin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY d"& _ 
                "teSys DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And tdts.libType =@Activ"& _ 
                "ite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.idCli"& _ 
                "ent, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.libStatut , nv.LibNav, Tr"& _ 
                "P.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevis, TrP.NoD"& _ 
                "ossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier (TrP.NoDos"& _ 
                "sier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non') AS Mnt"& _ 
                "NonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From D"& _ 
                "ossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN Client cl ON TrP.IdCli"& _ 
                "ent = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypeDossierTranspor"& _ 
                "t tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN St"& _ 
                "atutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.De"& _ 
                "vis='Non' And TrP.DateReceptionDoc Between @dteDebut And @dteFin And tdtp.libType"& _ 
                " =@Activite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.i"& _ 
                "dClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.LibNav, "& _ 
                "CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDevis, "& _ 
                "NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntDebour"& _ 
                "sDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.NoDoss"& _ 
                "ier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS MntPres"& _ 
                "tation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JO"& _ 
                "IN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non'"& _ 
                " And CM.dteSys Between @dteDebut And @dteFin And tdcm.libType =@Activite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"O"& _ 
                "RDER BY dteSys DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activite", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "libType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.idClient =@Clien"& _ 
                "t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.idCli"& _ 
                "ent, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.libStatut , nv.LibNav, Tr"& _ 
                "P.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevis, TrP.NoD"& _ 
                "ossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier (TrP.NoDos"& _ 
                "sier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non') AS Mnt"& _ 
                "NonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From "& _ 
                "DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN Client cl ON TrP.IdCl"& _ 
                "ient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypeDossierTransp"& _ 
                "ort tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN S"& _ 
                "tatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis="& _ 
                "'Non' And TrP.DateReceptionDoc Between @dteDebut And @dteFin And TrP.idClient =@C"& _ 
                "lient"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.i"& _ 
                "dClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.LibNav, "& _ 
                "CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDevis, "& _ 
                "NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntDebour"& _ 
                "sDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.NoDoss"& _ 
                "ier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS MntPres"& _ 
                "tation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JO"& _ 
                "IN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JO"& _ 
                "IN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin And CM.idClient =@Client"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"O"& _ 
                "RDER BY dteSys DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.idClient =@Clien"& _ 
                "t And tdts.libType =@Activite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Selec"& _ 
                "t cl.libClient, cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.li"& _ 
                "bStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP."& _ 
                "NoDossierDevis, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDe"& _ 
                "boursDossier (TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP."& _ 
                "NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS "& _ 
                "MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='N"& _ 
                "on' And TrP.DateReceptionDoc Between @dteDebut And @dteFin And TrP.idClient =@Cli"& _ 
                "ent And tdtp.libType =@Activite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select"& _ 
                " cl.libClient, cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libSt"& _ 
                "atut , nv.LibNav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, C"& _ 
                "M.NoDossierDevis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dte"& _ 
                "Sys, dbo.mntDeboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (CM.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDo"& _ 
                "ssier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JOI"& _ 
                "N navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin And CM.idClient =@Client And tdcm.lib"& _ 
                "Type =@Activite "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activite", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "libType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.idClient =@Clien"& _ 
                "t And tdts.libType =@Activite  And TrT.idStatutDossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UN"& _ 
                "ION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient, cl.idClient, TrP.NoDossier, Tr"& _ 
                "P.numContrat, tdtp.libType, sdtp.libStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur,"& _ 
                " TrP.NoBonCommande, TrP.Devis, TrP.NoDossierDevis, TrP.NoDossierTransit, TrP.Date"& _ 
                "ReceptionDoc, TrP.dteSys, dbo.mntDeboursDossier (TrP.NoDossier,'Oui') AS MntAref"& _ 
                "acturer, dbo.mntDeboursDossier (TrP.NoDossier,'Non') AS MntNonFacturable, dbo.mnt"& _ 
                "PrestationDossier(TrP.NoDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport"& _ 
                " TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN Client cl ON TrP.IdClient = cl.idClient "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = "& _ 
                "tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN StatutDossierTransport sdtp ON trp.i"& _ 
                "dStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT JOIN navires nv ON nv."& _ 
                "idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='Non' And TrP.DateRece"& _ 
                "ptionDoc Between @dteDebut And @dteFin And TrP.idClient =@Client And tdtp.libType =@Activite  And TrP.idStatut"& _ 
                "Dossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select cl.libClient"& _ 
                ", cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libStatut , nv.Lib"& _ 
                "Nav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, CM.NoDossierDe"& _ 
                "vis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dteSys, dbo.mntD"& _ 
                "eboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (CM.N"& _ 
                "oDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDossier) AS Mn"& _ 
                "tPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER "& _ 
                "JOIN navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='No"& _ 
                "n' And CM.dteSys Between @dteDebut And @dteFin And CM.idClient =@Client And tdcm.libType =@Activite  And CM.id"& _ 
                "StatutDossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activite", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "libType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatutDossier", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.idClient =@Clien"& _ 
                "t And TrT.idStatutDossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "elect cl.libClient, cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdt"& _ 
                "p.libStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, "& _ 
                "TrP.NoDossierDevis, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.m"& _ 
                "ntDeboursDossier (TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier ("& _ 
                "TrP.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier)"& _ 
                " AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='N"& _ 
                "on' And TrP.DateReceptionDoc Between @dteDebut And @dteFin And TrP.idClient =@Cli"& _ 
                "ent And TrP.idStatutDossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select"& _ 
                " cl.libClient, cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libSt"& _ 
                "atut , nv.LibNav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, C"& _ 
                "M.NoDossierDevis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dte"& _ 
                "Sys, dbo.mntDeboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (CM.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDo"& _ 
                "ssier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JOI"& _ 
                "N navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin And CM.idClient =@Client And CM.idSta"& _ 
                "tutDossier = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatutDossier", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin And TrT.idStatutDossier ="& _ 
                " @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Sele"& _ 
                "ct cl.libClient, cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.li"& _ 
                "bStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP."& _ 
                "NoDossierDevis, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDe"& _ 
                "boursDossier (TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP."& _ 
                "NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS "& _ 
                "MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='N"& _ 
                "on' And TrP.DateReceptionDoc Between @dteDebut And @dteFin And TrP.idStatutDossie"& _ 
                "r = @StatutDossier "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select"& _ 
                " cl.libClient, cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libSt"& _ 
                "atut , nv.LibNav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, C"& _ 
                "M.NoDossierDevis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dte"& _ 
                "Sys, dbo.mntDeboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (CM.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDo"& _ 
                "ssier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JOI"& _ 
                "N navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin And CM.idStatutDossier = @StatutDossie"& _ 
                "r "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatutDossier", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "Select cl.libClient, cl.idClient, TrT.NoDossier, TrT.numContrat, tdts.libType, s"& _ 
                "dt.libStatut, nv.LibNav , TrT.NoBL, TrT.Expediteur , TrT.NoBonCommande, TrT.Devi"& _ 
                "s, TrT.NoDossierDevis,  NULL AS NoDossierTransit, TrT.DateReceptionDoc, TrT.dteSy"& _ 
                "s, dbo.mntDeboursDossier (TrT.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (TrT.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrT.N"& _ 
                "oDossier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransit TrT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN Client cl ON TrT.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER J"& _ 
                "OIN navires nv ON nv.idNav = TrT.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrT.Devis='Non"& _ 
                "' And TrT.DateReceptionDoc Between @dteDebut And @dteFin  And TrT.idStatutDossier "& _ 
                "= @StatutDossier  And tdts.libType =@Activite"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Sele"& _ 
                "ct cl.libClient, cl.idClient, TrP.NoDossier, TrP.numContrat, tdtp.libType, sdtp.li"& _ 
                "bStatut , nv.LibNav, TrP.NoBL, TrP.Expediteur, TrP.NoBonCommande, TrP.Devis, TrP."& _ 
                "NoDossierDevis, TrP.NoDossierTransit, TrP.DateReceptionDoc, TrP.dteSys, dbo.mntDe"& _ 
                "boursDossier (TrP.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursDossier (TrP."& _ 
                "NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(TrP.NoDossier) AS "& _ 
                "MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierTransport TrP "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN Client cl ON TrP.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER "& _ 
                "JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    LEFT "& _ 
                "JOIN navires nv ON nv.idNav = TrP.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where TrP.Devis='N"& _ 
                "on' And TrP.DateReceptionDoc Between @dteDebut And @dteFin  And TrP.idStatutDoss"& _ 
                "ier = @StatutDossier  And tdtp.libType =@Activite"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Select"& _ 
                " cl.libClient, cl.idClient, CM.NoDossier, CM.numContrat, tdcm.libType, sdcm.libSt"& _ 
                "atut , nv.LibNav, CM.NoBL, NULL AS Expediteur, NULL AS NoBonCommande, CM.Devis, C"& _ 
                "M.NoDossierDevis, NULL AS NoDossierTransit, CM.dteSys as DateReceptionDoc, CM.dte"& _ 
                "Sys, dbo.mntDeboursDossier (CM.NoDossier,'Oui') AS MntArefacturer, dbo.mntDeboursD"& _ 
                "ossier (CM.NoDossier,'Non') AS MntNonFacturable, dbo.mntPrestationDossier(CM.NoDo"& _ 
                "ssier) AS MntPrestation   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"From DossierConsManu CM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N Client cl ON CM.IdClient = cl.idClient "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOI"& _ 
                "N StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    INNER JOI"& _ 
                "N navires nv ON nv.idNav = CM.IdNavire "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where CM.Devis='Non' "& _ 
                "And CM.dteSys Between @dteDebut And @dteFin  And CM.idStatutDossier = @StatutDoss"& _ 
                "ier  And tdcm.libType =@Activite"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dteSys DESC"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateReceptionDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatutDossier", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activite", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "libType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDossierPeriode(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal NoDossier As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NoDossier,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDossierPeriode(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal NoDossier As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NoDossier,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNoDossier(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal NoDossier As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByNoDossier(ByVal NoDossier As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriode(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriode(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeActivite(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Activite As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Activite,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeActivite(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Activite As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Activite,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeClient(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeClient(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeClientActivite(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal Activite As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeClientActivite(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal Activite As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeClientActiviteStatut(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal Activite As String, ByVal StatutDossier As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeClientActiviteStatut(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal Activite As String, ByVal StatutDossier As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeClientStatut(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal StatutDossier As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeClientStatut(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Client As String, ByVal StatutDossier As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeStatut(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal StatutDossier As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeStatut(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal StatutDossier As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPeriodeStatutActivite(ByVal dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal StatutDossier As Global.System.Nullable(Of Integer), ByVal Activite As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPeriodeStatutActivite(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal StatutDossier As Global.System.Nullable(Of Integer), ByVal Activite As String) As dbfentelinDataSet.vue_DossiersClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (StatutDossier.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StatutDossier.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Activite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Activite,String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_DossiersClientsDataTable = New dbfentelinDataSet.vue_DossiersClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

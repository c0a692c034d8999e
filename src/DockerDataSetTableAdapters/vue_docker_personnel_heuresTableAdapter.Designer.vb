Namespace DockerDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vue_docker_personnel_heuresTableAdapter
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
            tableMapping.DataSetTable = "vue_docker_personnel_heures"
            tableMapping.ColumnMappings.Add("idBordereau", "idBordereau")
            tableMapping.ColumnMappings.Add("dteBordereau", "dteBordereau")
            tableMapping.ColumnMappings.Add("LibNav", "LibNav")
            tableMapping.ColumnMappings.Add("idCategorie", "idCategorie")
            tableMapping.ColumnMappings.Add("libCategorie", "libCategorie")
            tableMapping.ColumnMappings.Add("Matricule", "Matricule")
            tableMapping.ColumnMappings.Add("Nom", "Nom")
            tableMapping.ColumnMappings.Add("Prenoms", "Prenoms")
            tableMapping.ColumnMappings.Add("HN", "HN")
            tableMapping.ColumnMappings.Add("H30", "H30")
            tableMapping.ColumnMappings.Add("H60", "H60")
            tableMapping.ColumnMappings.Add("H100", "H100")
            tableMapping.ColumnMappings.Add("idNav", "idNav")
            tableMapping.ColumnMappings.Add("H60plus20", "H60plus20")
            tableMapping.ColumnMappings.Add("H100plus20", "H100plus20")
            tableMapping.ColumnMappings.Add("NoDossier", "NoDossier")
            tableMapping.ColumnMappings.Add("PERMANENT", "PERMANENT")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.dbfentelinConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(13) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        NoDossier, idBordereau, dteBordereau, idNav, LibNav, idCategori"& _ 
                "e, libCategorie, Matricule, Nom, Prenoms, HN, H30, H60, H60plus20, H100, H100plu"& _ 
                "s20, PERMANENT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            vue_docker_personn"& _ 
                "el_heures"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (idBordereau = @NoBordereau)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoBordereau", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (idBordereau = @NoBordereau) AND (PERMAN"& _ 
                "ENT = 'Non')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoBordereau", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (idBordereau = @NoBordereau) AND (PERMAN"& _ 
                "ENT = 'Oui')"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoBordereau", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (Matricule = @Matricule)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Matricule", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Matricule", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (idNav = @Navire)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (idNav = @Navire) AND (Matricule = @Matricule)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Matricule", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Matricule", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (idNav = @Navire) AND (PERMANENT = 'Non')"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (idNav = @Navire) AND (PERMANENT = 'Oui')"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (PERMANENT = 'Non')"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (dteBordereau BETWEEN @dteDebut AND @dte"& _ 
                "Fin) AND (PERMANENT = 'Oui')"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (Matricule = @NoMatricule)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoMatricule", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Matricule", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT H100, H100plus20, H30, H60, H60plus20, HN, LibNav, Matricule, NoDossier, No"& _ 
                "m, PERMANENT, Prenoms, dteBordereau, idBordereau, idCategorie, idNav, libCategori"& _ 
                "e FROM vue_docker_personnel_heures WHERE (idNav = @Navire)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBordereau(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal NoBordereau As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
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
        Public Overloads Overridable Function GetDataByBordereau(ByVal NoBordereau As Integer) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBordereauOccasionnel(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal NoBordereau As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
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
        Public Overloads Overridable Function GetDataByBordereauOccasionnel(ByVal NoBordereau As Integer) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBordereauPermanent(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal NoBordereau As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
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
        Public Overloads Overridable Function GetDataByBordereauPermanent(ByVal NoBordereau As Integer) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoBordereau,Integer)
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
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
        Public Overloads Overridable Function GetDataByDate(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateMatricule(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Matricule As String) As Integer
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
            If (Matricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Matricule")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Matricule,String)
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
        Public Overloads Overridable Function GetDataByDateMatricule(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Matricule As String) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            If (Matricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Matricule")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Matricule,String)
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateNavire(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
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
        Public Overloads Overridable Function GetDataByDateNavire(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateNavireMatricule(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer), ByVal Matricule As String) As Integer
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Matricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Matricule")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Matricule,String)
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
        Public Overloads Overridable Function GetDataByDateNavireMatricule(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer), ByVal Matricule As String) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Matricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Matricule")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Matricule,String)
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateNavireOccasionnel(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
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
        Public Overloads Overridable Function GetDataByDateNavireOccasionnel(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateNavirePermanent(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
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
        Public Overloads Overridable Function GetDataByDateNavirePermanent(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateOccasionnel(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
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
        Public Overloads Overridable Function GetDataByDateOccasionnel(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDatePermanent(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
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
        Public Overloads Overridable Function GetDataByDatePermanent(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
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
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMatricule(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal NoMatricule As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (NoMatricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoMatricule")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoMatricule,String)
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
        Public Overloads Overridable Function GetDataByMatricule(ByVal NoMatricule As String) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (NoMatricule Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoMatricule")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoMatricule,String)
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNavire(ByVal dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable, ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByNavire(ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (Navire.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Navire.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_docker_personnel_heuresDataTable = New DockerDataSet.vue_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

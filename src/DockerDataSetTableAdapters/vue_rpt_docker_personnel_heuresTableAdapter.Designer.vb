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
    Public Class vue_rpt_docker_personnel_heuresTableAdapter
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
            tableMapping.DataSetTable = "vue_rpt_docker_personnel_heures"
            tableMapping.ColumnMappings.Add("Nom", "Nom")
            tableMapping.ColumnMappings.Add("Prenoms", "Prenoms")
            tableMapping.ColumnMappings.Add("HresN", "HresN")
            tableMapping.ColumnMappings.Add("HreS30", "HreS30")
            tableMapping.ColumnMappings.Add("HreS60", "HreS60")
            tableMapping.ColumnMappings.Add("HreS100", "HreS100")
            tableMapping.ColumnMappings.Add("Permanent", "Permanent")
            tableMapping.ColumnMappings.Add("mntHS30", "mntHS30")
            tableMapping.ColumnMappings.Add("mntHS60", "mntHS60")
            tableMapping.ColumnMappings.Add("mntHS100", "mntHS100")
            tableMapping.ColumnMappings.Add("mntHN", "mntHN")
            tableMapping.ColumnMappings.Add("TotalDocker", "TotalDocker")
            tableMapping.ColumnMappings.Add("NoDossier", "NoDossier")
            tableMapping.ColumnMappings.Add("idBordereau", "idBordereau")
            tableMapping.ColumnMappings.Add("Matricule", "Matricule")
            tableMapping.ColumnMappings.Add("HreS60plus20", "HreS60plus20")
            tableMapping.ColumnMappings.Add("HreS100plus20", "HreS100plus20")
            tableMapping.ColumnMappings.Add("mntHS60plus20", "mntHS60plus20")
            tableMapping.ColumnMappings.Add("mntHS100plus20", "mntHS100plus20")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT NoDossier, idBordereau, Matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30)"& _ 
                " AS HreS30, SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS"& _ 
                "100, SUM(H100plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS"& _ 
                "30) AS mntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM"& _ 
                "(mntHS100) AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM("& _ 
                "mntHS30) + SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20"& _ 
                ") AS TotalDocker FROM vue_docker_personnel_heures "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE dteBordereau BETWEEN @dteDebut and  @dteFin "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY  NoDossier, idBordereau, Matricule,Nom, Prenoms, Per"& _ 
                "manent"& Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY  NoDossier, idBordereau, Matricule "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT NoDossier, idBordereau, Matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30)"& _ 
                " AS HreS30, SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS"& _ 
                "100, SUM(H100plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS"& _ 
                "30) AS mntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM"& _ 
                "(mntHS100) AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM("& _ 
                "mntHS30) + SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20"& _ 
                ") AS TotalDocker    FROM vue_docker_personnel_heures "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE dteBordereau BETWEEN @dteDebut and  @dteFin AND Permanen"& _ 
                "t = 'Non'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY  NoDossier, idBordereau, Matricule,Nom, Pre"& _ 
                "noms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY  NoDossier, idBordereau, Matricule "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT NoDossier, idBordereau, Matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30)"& _ 
                " AS HreS30, SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS"& _ 
                "100, SUM(H100plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS"& _ 
                "30) AS mntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM"& _ 
                "(mntHS100) AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM("& _ 
                "mntHS30) + SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20"& _ 
                ") AS TotalDocker    FROM vue_docker_personnel_heures "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE dteBordereau BETWEEN @dteDebut and  @dteFin AND Permanen"& _ 
                "t = 'Oui'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY  NoDossier, idBordereau, Matricule,Nom, P"& _ 
                "renoms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY  NoDossier, idBordereau, Matricule "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT NoDossier, Matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, "& _ 
                "SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS100, SUM(H1"& _ 
                "00plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS mntH"& _ 
                "S30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM(mntHS100)"& _ 
                " AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM(mntHS30) +"& _ 
                " SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20) AS TotalD"& _ 
                "ocker  FROM vue_docker_personnel_heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE NoDossier =@NoDos"& _ 
                "sier And dteBordereau BETWEEN @dteDebut and  @dteFin "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY"& _ 
                " NoDossier, Matricule,Nom, Prenoms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY NoDossie"& _ 
                "r, Matricule "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT NoDossier, Matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, "& _ 
                "SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS100, SUM(H1"& _ 
                "00plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS mntH"& _ 
                "S30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM(mntHS100)"& _ 
                " AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM(mntHS30) +"& _ 
                " SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20) AS TotalD"& _ 
                "ocker  FROM vue_docker_personnel_heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE NoDossier=@Dossie"& _ 
                "r And dteBordereau BETWEEN @dteDebut and  @dteFin AND Permanent = 'Non'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GRO"& _ 
                "UP BY NoDossier, Matricule,Nom, Prenoms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY NoDo"& _ 
                "ssier, Matricule "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT NoDossier, matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, "& _ 
                "SUM(H60) AS HreS60, SUM(H60plus20) AS HreS60plus20, SUM(H100) AS HreS100, SUM(H1"& _ 
                "00plus20) AS HreS100plus20, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS mntH"& _ 
                "S30, SUM(mntHS60) AS mntHS60, SUM(mntHS60plus20) AS mntHS60plus20, SUM(mntHS100)"& _ 
                " AS mntHS100, SUM(mntHS100plus20) AS mntHS100plus20, SUM(mntHN) + SUM(mntHS30) +"& _ 
                " SUM(mntHS60) + SUM(mntHS100)+ SUM(mntHS60plus20) + SUM(mntHS100plus20) AS TotalD"& _ 
                "ocker   FROM vue_docker"& _ 
                "_personnel_heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE NoDossier=@Dossier And dteBordereau "& _ 
                "BETWEEN @dteDebut and  @dteFin AND Permanent = 'Oui'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY"& _ 
                " NoDossier, Matricule,Nom, Prenoms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY NoDossie"& _ 
                "r, Matricule "
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, SUM(H60) AS"& _ 
                " HreS60, SUM(H100) AS HreS100, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS m"& _ 
                "ntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS100) AS mntHS100, SUM(mntHN) + SUM(mnt"& _ 
                "HS30) + SUM(mntHS60) + SUM(mntHS100) AS TotalDocker   FROM vue_docker_personnel_"& _ 
                "heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dteBordereau BETWEEN @dteDebut and  @dteFin AN"& _ 
                "D idNav=@Navire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Matricule,Nom, Prenoms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDE"& _ 
                "R BY Matricule "
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, SUM(H60) AS"& _ 
                " HreS60, SUM(H100) AS HreS100, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS m"& _ 
                "ntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS100) AS mntHS100, SUM(mntHN) + SUM(mnt"& _ 
                "HS30) + SUM(mntHS60) + SUM(mntHS100) AS TotalDocker   FROM vue_docker_personnel_"& _ 
                "heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dteBordereau BETWEEN @dteDebut and  @dteFin AN"& _ 
                "D Permanent = 'Non' AND idNav=@Navire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Matricule,Nom, Prenoms, "& _ 
                "Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Matricule "
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT matricule, Nom, Prenoms, SUM(HN) AS HresN, SUM(H30) AS HreS30, SUM(H60) AS"& _ 
                " HreS60, SUM(H100) AS HreS100, Permanent, SUM(mntHN) AS mntHN, SUM(mntHS30) AS m"& _ 
                "ntHS30, SUM(mntHS60) AS mntHS60, SUM(mntHS100) AS mntHS100, SUM(mntHN) + SUM(mnt"& _ 
                "HS30) + SUM(mntHS60) + SUM(mntHS100) AS TotalDocker   FROM vue_docker_personnel_"& _ 
                "heures "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dteBordereau BETWEEN @dteDebut and  @dteFin AN"& _ 
                "D Permanent = 'Oui' AND idNav=@Navire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Matricule,Nom, Pre"& _ 
                "noms, Permanent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Matricule "
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "dteBordereau", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Navire", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNav", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByDate(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateOccasionnel(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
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
        Public Overloads Overridable Function GetDataByDateOccasionnel(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDatePermanent(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataByDatePermanent(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDossierDate(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal NoDossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (NoDossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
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
        Public Overloads Overridable Function GetDataByDossierDate(ByVal NoDossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (NoDossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDossierDateOccasionnel(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal Dossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Dossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Dossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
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
        Public Overloads Overridable Function GetDataByDossierDateOccasionnel(ByVal Dossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Dossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Dossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDossierDatePermanent(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal Dossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Dossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Dossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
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
        Public Overloads Overridable Function GetDataByDossierDatePermanent(ByVal Dossier As String, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Dossier Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Dossier,String)
            End If
            If (dteDebut.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteDebut.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dteFin.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dteFin.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNavireDate(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function GetDataByNavireDate(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNavireDateOccasionnel(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function GetDataByNavireDateOccasionnel(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNavireDatePermanent(ByVal dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable, ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function GetDataByNavireDatePermanent(ByVal dteDebut As Global.System.Nullable(Of Date), ByVal dteFin As Global.System.Nullable(Of Date), ByVal Navire As Global.System.Nullable(Of Integer)) As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable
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
            Dim dataTable As DockerDataSet.vue_rpt_docker_personnel_heuresDataTable = New DockerDataSet.vue_rpt_docker_personnel_heuresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

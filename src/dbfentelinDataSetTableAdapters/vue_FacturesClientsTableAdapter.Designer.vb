Namespace dbfentelinDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class vue_FacturesClientsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As Global.System.Data.SqlClient.SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vue_FacturesClients"
            tableMapping.ColumnMappings.Add("idFacture", "idFacture")
            tableMapping.ColumnMappings.Add("NoDossier", "NoDossier")
            tableMapping.ColumnMappings.Add("idTypeFacture", "idTypeFacture")
            tableMapping.ColumnMappings.Add("libTypeFacture", "libTypeFacture")
            tableMapping.ColumnMappings.Add("DateFacture", "DateFacture")
            tableMapping.ColumnMappings.Add("IDClient", "IDClient")
            tableMapping.ColumnMappings.Add("libClient", "libClient")
            tableMapping.ColumnMappings.Add("libDevise", "libDevise")
            tableMapping.ColumnMappings.Add("mntTotalHT", "mntTotalHT")
            tableMapping.ColumnMappings.Add("MntTVA", "MntTVA")
            tableMapping.ColumnMappings.Add("mntTotalTTC", "mntTotalTTC")
            tableMapping.ColumnMappings.Add("IDStatut", "IDStatut")
            tableMapping.ColumnMappings.Add("Libelle", "Libelle")
            tableMapping.ColumnMappings.Add("codeDevise", "codeDevise")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.dbfentelinConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(9) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.NoDossier=@NoDossier"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDossier", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDossier", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.idfacture=@NoFacture"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoFacture", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IDFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin AND f.idClient =@Client"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IDClient", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin AND f.idClient =@Client And f.idStatut =@Statut"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IDClient", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Statut", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStatut", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin AND f.idClient =@Client And f.idTypeFacture=@Type"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IDClient", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idTypeFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin AND f.idClient =@Client And f.idTypeFacture=@Type And f.idStat" & _
                "ut =@Statut"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Client", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IDClient", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idTypeFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Statut", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStatut", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin  And f.idStatut =@Statut"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Statut", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStatut", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin And f.idTypeFacture=@Type"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idTypeFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT f.idFacture, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.DateFactur" & _
                "e, f.IDClient, cl.libClient, dev.libDevise, dev.codeDevise, f.mntTotalHT, f.MntTV" & _
                "A, f.mntTotalTTC, f.IDStatut, sf.Libelle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Facture f" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Ty" & _
                "peFacture tf ON f.idTypeFacture = tf.idTypeFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Client cl ON f.IDClie" & _
                "nt = cl.idClient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN Devise dev ON f.IDDevise = dev.IDDevise " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  INNER JOIN S" & _
                "tatutFacture sf ON f.IDStatut = sf.IDStatFacture " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE f.DateFacture BETWEEN @dteD" & _
                "ebut AND @dteFin  And f.idTypeFacture=@Type And f.idStatut =@Statut"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDebut", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idTypeFacture", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Statut", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDStatut", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData(ByVal dteDebut As Date, ByVal dteFin As Date) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByDossier(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal NoDossier As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByDossier(ByVal NoDossier As String) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NoDossier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoDossier")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoDossier, String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByNoFacture(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal NoFacture As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NoFacture Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoFacture")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoFacture, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByNoFacture(ByVal NoFacture As String) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NoFacture Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NoFacture")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NoFacture, String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeClient(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeClient(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeClientStatut(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Statut As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeClientStatut(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Statut As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeClientType(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Type As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Type, Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeClientType(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Type As Integer) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Type, Integer)
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeClientTypeStatut(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Type As Integer, ByVal Statut As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Type, Integer)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeClientTypeStatut(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, ByVal Type As Integer, ByVal Statut As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Client Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Client")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Client, String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Type, Integer)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeStatut(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Statut As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeStatut(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Statut As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeType(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Type As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Type, Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeType(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Type As Integer) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Type, Integer)
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByPeriodeTypeStatut(ByVal dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable, ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Type As Integer, ByVal Statut As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Type, Integer)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByPeriodeTypeStatut(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Type As Integer, ByVal Statut As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.vue_FacturesClientsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dteDebut, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dteFin, Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Type, Integer)
            If (Statut.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Statut.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.vue_FacturesClientsDataTable = New dbfentelinDataSet.vue_FacturesClientsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

End Namespace

Namespace dbfentelinDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Piece_CaisseTableAdapter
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
            tableMapping.DataSetTable = "Piece_Caisse"
            tableMapping.ColumnMappings.Add("idTypePiece", "idTypePiece")
            tableMapping.ColumnMappings.Add("TypePiece", "TypePiece")
            tableMapping.ColumnMappings.Add("Annee", "Annee")
            tableMapping.ColumnMappings.Add("Mois", "Mois")
            tableMapping.ColumnMappings.Add("Montant", "Montant")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.l"& _ 
                "ibTypePiece, YEAR(dd.dteCreation), MONTH(dd.dteCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONT"& _ 
                "H(dd.dteCreation) "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND YEAR(dd.dte"& _ 
                "Creation) =@Annee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece, YEAR(dd.dteCreation), MONTH(dd.dteCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDE"& _ 
                "R BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param.ParameterName = "@Annee"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.Direction = Global.System.Data.ParameterDirection.Input
            param.Precision = CType(0,Byte)
            param.Scale = CType(0,Byte)
            param.Size = 0
            param.SourceColumn = ""
            param.SourceColumnNullMapping = false
            param.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND YEAR(dd.dte"& _ 
                "Creation) =@Annee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND MONTH(dd.dteCreation) = @Mois"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece,"& _ 
                " YEAR(dd.dteCreation), MONTH(dd.dteCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param1 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param1.ParameterName = "@Annee"
            param1.DbType = Global.System.Data.DbType.[Decimal]
            param1.Direction = Global.System.Data.ParameterDirection.Input
            param1.Precision = CType(0,Byte)
            param1.Scale = CType(0,Byte)
            param1.Size = 0
            param1.SourceColumn = ""
            param1.SourceColumnNullMapping = false
            param1.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(2).Parameters.Add(param1)
            Dim param2 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param2.ParameterName = "@Mois"
            param2.DbType = Global.System.Data.DbType.[Decimal]
            param2.Direction = Global.System.Data.ParameterDirection.Input
            param2.Precision = CType(0,Byte)
            param2.Scale = CType(0,Byte)
            param2.Size = 0
            param2.SourceColumn = ""
            param2.SourceColumnNullMapping = false
            param2.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(2).Parameters.Add(param2)
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND MONTH(dd.dteCre"& _ 
                "ation) = @Mois"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece, YEAR(dd.dteCreation), MONTH(dd.dte"& _ 
                "Creation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Dim param3 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param3.ParameterName = "@Mois"
            param3.DbType = Global.System.Data.DbType.[Decimal]
            param3.Direction = Global.System.Data.ParameterDirection.Input
            param3.Precision = CType(0,Byte)
            param3.Scale = CType(0,Byte)
            param3.Size = 0
            param3.SourceColumn = ""
            param3.SourceColumnNullMapping = false
            param3.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(3).Parameters.Add(param3)
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND YEAR(dd.dte"& _ 
                "Creation) =@Annee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND dd.idTypePiece =@TypePiece"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece,"& _ 
                " YEAR(dd.dteCreation), MONTH(dd.dteCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Dim param4 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param4.ParameterName = "@Annee"
            param4.DbType = Global.System.Data.DbType.[Decimal]
            param4.Direction = Global.System.Data.ParameterDirection.Input
            param4.Precision = CType(0,Byte)
            param4.Scale = CType(0,Byte)
            param4.Size = 0
            param4.SourceColumn = ""
            param4.SourceColumnNullMapping = false
            param4.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(4).Parameters.Add(param4)
            Dim param5 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param5.ParameterName = "@TypePiece"
            param5.DbType = Global.System.Data.DbType.Int32
            param5.Direction = Global.System.Data.ParameterDirection.Input
            param5.Precision = CType(0,Byte)
            param5.Scale = CType(0,Byte)
            param5.Size = 4
            param5.SourceColumn = "idTypePiece"
            param5.SourceColumnNullMapping = false
            param5.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(4).Parameters.Add(param5)
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND YEAR(dd.dte"& _ 
                "Creation) =@Annee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND MONTH(dd.dteCreation) =@Mois"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND dd.idTypePiece =@TypePie"& _ 
                "ce"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece, YEAR(dd.dteCreation), MONTH(dd.dteCr"& _ 
                "eation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Dim param6 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param6.ParameterName = "@Annee"
            param6.DbType = Global.System.Data.DbType.[Decimal]
            param6.Direction = Global.System.Data.ParameterDirection.Input
            param6.Precision = CType(0,Byte)
            param6.Scale = CType(0,Byte)
            param6.Size = 0
            param6.SourceColumn = ""
            param6.SourceColumnNullMapping = false
            param6.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(5).Parameters.Add(param6)
            Dim param7 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param7.ParameterName = "@Mois"
            param7.DbType = Global.System.Data.DbType.[Decimal]
            param7.Direction = Global.System.Data.ParameterDirection.Input
            param7.Precision = CType(0,Byte)
            param7.Scale = CType(0,Byte)
            param7.Size = 0
            param7.SourceColumn = ""
            param7.SourceColumnNullMapping = false
            param7.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(5).Parameters.Add(param7)
            Dim param8 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param8.ParameterName = "@TypePiece"
            param8.DbType = Global.System.Data.DbType.Int32
            param8.Direction = Global.System.Data.ParameterDirection.Input
            param8.Precision = CType(0,Byte)
            param8.Scale = CType(0,Byte)
            param8.Size = 4
            param8.SourceColumn = "idTypePiece"
            param8.SourceColumnNullMapping = false
            param8.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(5).Parameters.Add(param8)
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND dd.idTypePiec"& _ 
                "e =@TypePiece"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND MONTH(dd.dteCreation) =@Mois"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libT"& _ 
                "ypePiece, YEAR(dd.dteCreation), MONTH(dd.dteCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCre"& _ 
                "ation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Dim param9 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param9.ParameterName = "@TypePiece"
            param9.DbType = Global.System.Data.DbType.Int32
            param9.Direction = Global.System.Data.ParameterDirection.Input
            param9.Precision = CType(0,Byte)
            param9.Scale = CType(0,Byte)
            param9.Size = 4
            param9.SourceColumn = "idTypePiece"
            param9.SourceColumnNullMapping = false
            param9.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(6).Parameters.Add(param9)
            Dim param10 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param10.ParameterName = "@Mois"
            param10.DbType = Global.System.Data.DbType.[Decimal]
            param10.Direction = Global.System.Data.ParameterDirection.Input
            param10.Precision = CType(0,Byte)
            param10.Scale = CType(0,Byte)
            param10.Size = 0
            param10.SourceColumn = ""
            param10.SourceColumnNullMapping = false
            param10.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(6).Parameters.Add(param10)
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT dd.idTypePiece ,tpc.libTypePiece AS TypePiece,YEAR(dd.dteCreation) AS Anne"& _ 
                "e, MONTH(dd.dteCreation) AS Mois, SUM(dd.mntDebours) AS Montant  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Dossier_Debours dd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  INNER JOIN TypePieceCaisse tpc"& _ 
                " ON dd.idTypePiece = tpc.idTypePiece "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE dd.dtePaiement is not null"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND dd.idTypePiec"& _ 
                "e =@TypePiece"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY dd.idTypePiece ,tpc.libTypePiece, YEAR(dd.dteCreation), MONTH(dd.dt"& _ 
                "eCreation)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dd.idTypePiece ,YEAR(dd.dteCreation) DESC, MONTH(dd.dteCreation) "
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Dim param11 As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter()
            param11.ParameterName = "@TypePiece"
            param11.DbType = Global.System.Data.DbType.Int32
            param11.Direction = Global.System.Data.ParameterDirection.Input
            param11.Precision = CType(0,Byte)
            param11.Scale = CType(0,Byte)
            param11.Size = 4
            param11.SourceColumn = "idTypePiece"
            param11.SourceColumnNullMapping = false
            param11.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(7).Parameters.Add(param11)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAnnee(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal Annee As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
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
        Public Overloads Overridable Function GetDataByAnnee(ByVal Annee As Decimal) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal Annee As Decimal, ByVal Mois As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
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
        Public Overloads Overridable Function GetDataByDate(ByVal Annee As Decimal, ByVal Mois As Decimal) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMois(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal Mois As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mois,Decimal)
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
        Public Overloads Overridable Function GetDataByMois(ByVal Mois As Decimal) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mois,Decimal)
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeAnnee(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal Annee As Decimal, ByVal TypePiece As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TypePiece.Value,Integer)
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
        Public Overloads Overridable Function GetDataByTypeAnnee(ByVal Annee As Decimal, ByVal TypePiece As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TypePiece.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeDate(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal Annee As Decimal, ByVal Mois As Decimal, ByVal TypePiece As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(TypePiece.Value,Integer)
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
        Public Overloads Overridable Function GetDataByTypeDate(ByVal Annee As Decimal, ByVal Mois As Decimal, ByVal TypePiece As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Annee,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(TypePiece.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMois(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal TypePiece As Global.System.Nullable(Of Integer), ByVal Mois As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypePiece.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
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
        Public Overloads Overridable Function GetDataByTypeMois(ByVal TypePiece As Global.System.Nullable(Of Integer), ByVal Mois As Decimal) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypePiece.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Mois,Decimal)
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypePiece(ByVal dataTable As dbfentelinDataSet.Piece_CaisseDataTable, ByVal TypePiece As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypePiece.Value,Integer)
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
        Public Overloads Overridable Function GetDataByTypePiece(ByVal TypePiece As Global.System.Nullable(Of Integer)) As dbfentelinDataSet.Piece_CaisseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (TypePiece.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypePiece.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dbfentelinDataSet.Piece_CaisseDataTable = New dbfentelinDataSet.Piece_CaisseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

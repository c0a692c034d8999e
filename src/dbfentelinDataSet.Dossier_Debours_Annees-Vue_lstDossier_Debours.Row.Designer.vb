Option Strict Off
Option Explicit On

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dossier_Debours_AnneesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDossier_Debours_Annees As Dossier_Debours_AnneesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossier_Debours_Annees.AnneeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Annee' in table 'Dossier_Debours_Annees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossier_Debours_Annees.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnneeNull() As Boolean
            Return Me.IsNull(Me.tableDossier_Debours_Annees.AnneeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnneeNull()
            Me(Me.tableDossier_Debours_Annees.AnneeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TypePieceCaisseRow
        Inherits Global.System.Data.DataRow
        
        Private tableTypePieceCaisse As TypePieceCaisseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTypePieceCaisse = CType(Me.Table,TypePieceCaisseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idTypePiece() As Integer
            Get
                Return CType(Me(Me.tableTypePieceCaisse.idTypePieceColumn),Integer)
            End Get
            Set
                Me(Me.tableTypePieceCaisse.idTypePieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeTypePiece() As String
            Get
                Return CType(Me(Me.tableTypePieceCaisse.codeTypePieceColumn),String)
            End Get
            Set
                Me(Me.tableTypePieceCaisse.codeTypePieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libTypePiece() As String
            Get
                Return CType(Me(Me.tableTypePieceCaisse.libTypePieceColumn),String)
            End Get
            Set
                Me(Me.tableTypePieceCaisse.libTypePieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoCodeTypePiece() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypePieceCaisse.NoCodeTypePieceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoCodeTypePiece' in table 'TypePieceCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypePieceCaisse.NoCodeTypePieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoCodeTypePieceNull() As Boolean
            Return Me.IsNull(Me.tableTypePieceCaisse.NoCodeTypePieceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoCodeTypePieceNull()
            Me(Me.tableTypePieceCaisse.NoCodeTypePieceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMoisRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMois As tblMoisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMois = CType(Me.Table,tblMoisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idMois() As Integer
            Get
                Return CType(Me(Me.tabletblMois.idMoisColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMois.idMoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeMois() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMois.codeMoisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codeMois' in table 'tblMois' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMois.codeMoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libMois() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMois.libMoisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libMois' in table 'tblMois' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMois.libMoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodeMoisNull() As Boolean
            Return Me.IsNull(Me.tabletblMois.codeMoisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodeMoisNull()
            Me(Me.tabletblMois.codeMoisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibMoisNull() As Boolean
            Return Me.IsNull(Me.tabletblMois.libMoisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibMoisNull()
            Me(Me.tabletblMois.libMoisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TypeDossierTransportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTypeDossierTransport As TypeDossierTransportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTypeDossierTransport = CType(Me.Table,TypeDossierTransportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idType() As Integer
            Get
                Return CType(Me(Me.tableTypeDossierTransport.idTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableTypeDossierTransport.idTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeType() As String
            Get
                Return CType(Me(Me.tableTypeDossierTransport.codeTypeColumn),String)
            End Get
            Set
                Me(Me.tableTypeDossierTransport.codeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Return CType(Me(Me.tableTypeDossierTransport.libTypeColumn),String)
            End Get
            Set
                Me(Me.tableTypeDossierTransport.libTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueDossierTransitRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueDossierTransit As vueDossierTransitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueDossierTransit = CType(Me.Table,vueDossierTransitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Return CType(Me(Me.tablevueDossierTransit.NoDossierColumn),String)
            End Get
            Set
                Me(Me.tablevueDossierTransit.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libClient() As String
            Get
                Return CType(Me(Me.tablevueDossierTransit.libClientColumn),String)
            End Get
            Set
                Me(Me.tablevueDossierTransit.libClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numContrat() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.numContratColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numContrat' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.numContratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.libStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libStatut' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.libStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateReceptionDoc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.DateReceptionDocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReceptionDoc' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.DateReceptionDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteSys() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.dteSysColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteSys' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.dteSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devis' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueDossierTransit.libTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libType' in table 'vueDossierTransit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueDossierTransit.libTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumContratNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.numContratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumContratNull()
            Me(Me.tablevueDossierTransit.numContratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibStatutNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.libStatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibStatutNull()
            Me(Me.tablevueDossierTransit.libStatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateReceptionDocNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.DateReceptionDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateReceptionDocNull()
            Me(Me.tablevueDossierTransit.DateReceptionDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdteSysNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.dteSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdteSysNull()
            Me(Me.tablevueDossierTransit.dteSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDevisNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDevisNull()
            Me(Me.tablevueDossierTransit.DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueDossierTransit.libTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibTypeNull()
            Me(Me.tablevueDossierTransit.libTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vue_lstDossier_DeboursRow
        Inherits Global.System.Data.DataRow
        
        Private tableVue_lstDossier_Debours As Vue_lstDossier_DeboursDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVue_lstDossier_Debours = CType(Me.Table,Vue_lstDossier_DeboursDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.NoDossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoDossier' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoSeq() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.NoSeqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoSeq' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.NoSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Libelle' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mntDebours() As Decimal
            Get
                Return CType(Me(Me.tableVue_lstDossier_Debours.mntDeboursColumn),Decimal)
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.mntDeboursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.TVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoPiece() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.NoPieceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoPiece' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.NoPieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.QteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qte' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.QteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Identifiant() As Integer
            Get
                Return CType(Me(Me.tableVue_lstDossier_Debours.IdentifiantColumn),Integer)
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.IdentifiantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idfacture() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossier_Debours.idfactureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfacture' in table 'Vue_lstDossier_Debours' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossier_Debours.idfactureColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlerteDosTransitNonFacturesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlerteDosTransitNonFactures As AlerteDosTransitNonFacturesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlerteDosTransitNonFactures = CType(Me.Table,AlerteDosTransitNonFacturesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Return CType(Me(Me.tableAlerteDosTransitNonFactures.NoDossierColumn),String)
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.libTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libType' in table 'AlerteDosTransitNonFactures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.libTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libClient() As String
            Get
                Return CType(Me(Me.tableAlerteDosTransitNonFactures.libClientColumn),String)
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.libClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numContrat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.numContratColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numContrat' in table 'AlerteDosTransitNonFactures' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.numContratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.libStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libStatut' in table 'AlerteDosTransitNonFactures' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.libStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateReceptionDoc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.DateReceptionDocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReceptionDoc' in table 'AlerteDosTransitNonFactures' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.DateReceptionDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteSys() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.dteSysColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteSys' in table 'AlerteDosTransitNonFactures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.dteSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransitNonFactures.DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devis' in table 'AlerteDosTransitNonFactures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransitNonFactures.DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibTypeNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.libTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibTypeNull()
            Me(Me.tableAlerteDosTransitNonFactures.libTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumContratNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.numContratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumContratNull()
            Me(Me.tableAlerteDosTransitNonFactures.numContratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibStatutNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.libStatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibStatutNull()
            Me(Me.tableAlerteDosTransitNonFactures.libStatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateReceptionDocNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.DateReceptionDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateReceptionDocNull()
            Me(Me.tableAlerteDosTransitNonFactures.DateReceptionDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdteSysNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.dteSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdteSysNull()
            Me(Me.tableAlerteDosTransitNonFactures.dteSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDevisNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransitNonFactures.DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDevisNull()
            Me(Me.tableAlerteDosTransitNonFactures.DevisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Parametre_sysRow
        Inherits Global.System.Data.DataRow
        
        Private tableParametre_sys As Parametre_sysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametre_sys = CType(Me.Table,Parametre_sysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDParametreSys() As Integer
            Get
                Return CType(Me(Me.tableParametre_sys.IDParametreSysColumn),Integer)
            End Get
            Set
                Me(Me.tableParametre_sys.IDParametreSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodeParam() As String
            Get
                Return CType(Me(Me.tableParametre_sys.CodeParamColumn),String)
            End Get
            Set
                Me(Me.tableParametre_sys.CodeParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescParam() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametre_sys.DescParamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescParam' in table 'Parametre_sys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametre_sys.DescParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValeurParam() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametre_sys.ValeurParamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValeurParam' in table 'Parametre_sys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametre_sys.ValeurParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idTypeParam() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParametre_sys.idTypeParamColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idTypeParam' in table 'Parametre_sys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametre_sys.idTypeParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescParamNull() As Boolean
            Return Me.IsNull(Me.tableParametre_sys.DescParamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescParamNull()
            Me(Me.tableParametre_sys.DescParamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValeurParamNull() As Boolean
            Return Me.IsNull(Me.tableParametre_sys.ValeurParamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValeurParamNull()
            Me(Me.tableParametre_sys.ValeurParamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidTypeParamNull() As Boolean
            Return Me.IsNull(Me.tableParametre_sys.idTypeParamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidTypeParamNull()
            Me(Me.tableParametre_sys.idTypeParamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AlerteDosTransportStatutRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlerteDosTransportStatut As AlerteDosTransportStatutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlerteDosTransportStatut = CType(Me.Table,AlerteDosTransportStatutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Return CType(Me(Me.tableAlerteDosTransportStatut.NoDossierColumn),String)
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Return CType(Me(Me.tableAlerteDosTransportStatut.libTypeColumn),String)
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.libTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libClient() As String
            Get
                Return CType(Me(Me.tableAlerteDosTransportStatut.libClientColumn),String)
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.libClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numContrat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransportStatut.numContratColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numContrat' in table 'AlerteDosTransportStatut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.numContratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransportStatut.libStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libStatut' in table 'AlerteDosTransportStatut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.libStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateReceptionDoc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransportStatut.DateReceptionDocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReceptionDoc' in table 'AlerteDosTransportStatut' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.DateReceptionDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteSys() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransportStatut.dteSysColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteSys' in table 'AlerteDosTransportStatut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.dteSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlerteDosTransportStatut.DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devis' in table 'AlerteDosTransportStatut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlerteDosTransportStatut.DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumContratNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransportStatut.numContratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumContratNull()
            Me(Me.tableAlerteDosTransportStatut.numContratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibStatutNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransportStatut.libStatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibStatutNull()
            Me(Me.tableAlerteDosTransportStatut.libStatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateReceptionDocNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransportStatut.DateReceptionDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateReceptionDocNull()
            Me(Me.tableAlerteDosTransportStatut.DateReceptionDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdteSysNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransportStatut.dteSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdteSysNull()
            Me(Me.tableAlerteDosTransportStatut.dteSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDevisNull() As Boolean
            Return Me.IsNull(Me.tableAlerteDosTransportStatut.DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDevisNull()
            Me(Me.tableAlerteDosTransportStatut.DevisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DossierConsManuRow
        Inherits Global.System.Data.DataRow
        
        Private tableDossierConsManu As DossierConsManuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDossierConsManu = CType(Me.Table,DossierConsManuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Return CType(Me(Me.tableDossierConsManu.NoDossierColumn),String)
            End Get
            Set
                Me(Me.tableDossierConsManu.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableDossierConsManu.IdClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdClient' in table 'DossierConsManu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierConsManu.IdClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numContrat() As String
            Get
                Try 
                    Return CType(Me(Me.tableDossierConsManu.numContratColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numContrat' in table 'DossierConsManu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierConsManu.numContratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossierConsManu.idTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idType' in table 'DossierConsManu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierConsManu.idTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idStatutDossier() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossierConsManu.idStatutDossierColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idStatutDossier' in table 'DossierConsManu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierConsManu.idStatutDossierColumn) = value
            End Set
        End Property
    End Class
    
End Class

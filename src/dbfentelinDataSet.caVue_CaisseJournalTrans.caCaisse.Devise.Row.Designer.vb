Option Strict Off
Option Explicit On

Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class caVue_CaisseJournalTransRow
        Inherits Global.System.Data.DataRow
        
        Private tablecaVue_CaisseJournalTrans As caVue_CaisseJournalTransDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecaVue_CaisseJournalTrans = CType(Me.Table,caVue_CaisseJournalTransDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCaisse() As Integer
            Get
                Return CType(Me(Me.tablecaVue_CaisseJournalTrans.idCaisseColumn),Integer)
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.idCaisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteJournal() As Date
            Get
                Return CType(Me(Me.tablecaVue_CaisseJournalTrans.dteJournalColumn),Date)
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.dteJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idTransaction() As Integer
            Get
                Return CType(Me(Me.tablecaVue_CaisseJournalTrans.idTransactionColumn),Integer)
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.idTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeTransaction() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.TypeTransactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeTransaction' in table 'caVue_CaisseJournalTrans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.TypeTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property op_Identifiant() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.op_IdentifiantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'op_Identifiant' in table 'caVue_CaisseJournalTrans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.op_IdentifiantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property op_Beneficiaire() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.op_BeneficiaireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'op_Beneficiaire' in table 'caVue_CaisseJournalTrans' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.op_BeneficiaireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property op_NoDossier() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.op_NoDossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'op_NoDossier' in table 'caVue_CaisseJournalTrans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.op_NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property op_Motif() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.op_MotifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'op_Motif' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.op_MotifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property op_Libelles() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.op_LibellesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'op_Libelles' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.op_LibellesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Recette() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.RecetteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recette' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.RecetteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.DepenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depense' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.DepenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeDevise() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.codeDeviseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codeDevise' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.codeDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContrConf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.ContrConfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContrConf' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.ContrConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContrFin() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaVue_CaisseJournalTrans.ContrFinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContrFin' in table 'caVue_CaisseJournalTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaVue_CaisseJournalTrans.ContrFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeTransactionNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.TypeTransactionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeTransactionNull()
            Me(Me.tablecaVue_CaisseJournalTrans.TypeTransactionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isop_IdentifiantNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.op_IdentifiantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setop_IdentifiantNull()
            Me(Me.tablecaVue_CaisseJournalTrans.op_IdentifiantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isop_BeneficiaireNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.op_BeneficiaireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setop_BeneficiaireNull()
            Me(Me.tablecaVue_CaisseJournalTrans.op_BeneficiaireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isop_NoDossierNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.op_NoDossierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setop_NoDossierNull()
            Me(Me.tablecaVue_CaisseJournalTrans.op_NoDossierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isop_MotifNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.op_MotifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setop_MotifNull()
            Me(Me.tablecaVue_CaisseJournalTrans.op_MotifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isop_LibellesNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.op_LibellesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setop_LibellesNull()
            Me(Me.tablecaVue_CaisseJournalTrans.op_LibellesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRecetteNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.RecetteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRecetteNull()
            Me(Me.tablecaVue_CaisseJournalTrans.RecetteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepenseNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.DepenseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepenseNull()
            Me(Me.tablecaVue_CaisseJournalTrans.DepenseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodeDeviseNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.codeDeviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodeDeviseNull()
            Me(Me.tablecaVue_CaisseJournalTrans.codeDeviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContrConfNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.ContrConfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContrConfNull()
            Me(Me.tablecaVue_CaisseJournalTrans.ContrConfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContrFinNull() As Boolean
            Return Me.IsNull(Me.tablecaVue_CaisseJournalTrans.ContrFinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContrFinNull()
            Me(Me.tablecaVue_CaisseJournalTrans.ContrFinColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class caCaisseRow
        Inherits Global.System.Data.DataRow
        
        Private tablecaCaisse As caCaisseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecaCaisse = CType(Me.Table,caCaisseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCaisse() As Integer
            Get
                Return CType(Me(Me.tablecaCaisse.idCaisseColumn),Integer)
            End Get
            Set
                Me(Me.tablecaCaisse.idCaisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LibCaisse() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.LibCaisseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LibCaisse' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.LibCaisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idDevise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.idDeviseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idDevise' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.idDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoldeCaisse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.SoldeCaisseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoldeCaisse' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.SoldeCaisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Remarque() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.RemarqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarque' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.RemarqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idStatut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.idStatutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idStatut' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.idStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoldeUSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.SoldeUSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoldeUSD' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.SoldeUSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoldeEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecaCaisse.SoldeEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoldeEUR' in table 'caCaisse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaCaisse.SoldeEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLibCaisseNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.LibCaisseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLibCaisseNull()
            Me(Me.tablecaCaisse.LibCaisseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidDeviseNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.idDeviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidDeviseNull()
            Me(Me.tablecaCaisse.idDeviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoldeCaisseNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.SoldeCaisseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoldeCaisseNull()
            Me(Me.tablecaCaisse.SoldeCaisseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRemarqueNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.RemarqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRemarqueNull()
            Me(Me.tablecaCaisse.RemarqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidStatutNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.idStatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidStatutNull()
            Me(Me.tablecaCaisse.idStatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoldeUSDNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.SoldeUSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoldeUSDNull()
            Me(Me.tablecaCaisse.SoldeUSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoldeEURNull() As Boolean
            Return Me.IsNull(Me.tablecaCaisse.SoldeEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoldeEURNull()
            Me(Me.tablecaCaisse.SoldeEURColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeviseRow
        Inherits Global.System.Data.DataRow
        
        Private tableDevise As DeviseDataTable
        
    End Class
    
End Class

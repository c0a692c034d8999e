Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class docker_BordereauDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Obs_Debut() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_BordereauDetail.Obs_DebutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs_Debut' in table 'docker_BordereauDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_BordereauDetail.Obs_DebutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Obs_Fin() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_BordereauDetail.Obs_FinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs_Fin' in table 'docker_BordereauDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_BordereauDetail.Obs_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoMatricule() As String
            Get
                Return CType(Me(Me.tabledocker_BordereauDetail.NoMatriculeColumn),String)
            End Get
            Set
                Me(Me.tabledocker_BordereauDetail.NoMatriculeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nbHeures60plus20() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocker_BordereauDetail.nbHeures60plus20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbHeures60plus20' in table 'docker_BordereauDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_BordereauDetail.nbHeures60plus20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nbHeures100plus20() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocker_BordereauDetail.nbHeures100plus20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbHeures100plus20' in table 'docker_BordereauDetail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_BordereauDetail.nbHeures100plus20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsindPermanentNull() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.indPermanentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetindPermanentNull()
            Me(Me.tabledocker_BordereauDetail.indPermanentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeuresNormalesNull() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeuresNormalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeuresNormalesNull()
            Me(Me.tabledocker_BordereauDetail.nbHeuresNormalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeures30Null() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeures30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeures30Null()
            Me(Me.tabledocker_BordereauDetail.nbHeures30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeures60Null() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeures60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeures60Null()
            Me(Me.tabledocker_BordereauDetail.nbHeures60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeures100Null() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeures100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeures100Null()
            Me(Me.tabledocker_BordereauDetail.nbHeures100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObs_DebutNull() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.Obs_DebutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObs_DebutNull()
            Me(Me.tabledocker_BordereauDetail.Obs_DebutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObs_FinNull() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.Obs_FinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObs_FinNull()
            Me(Me.tabledocker_BordereauDetail.Obs_FinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeures60plus20Null() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeures60plus20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeures60plus20Null()
            Me(Me.tabledocker_BordereauDetail.nbHeures60plus20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnbHeures100plus20Null() As Boolean
            Return Me.IsNull(Me.tabledocker_BordereauDetail.nbHeures100plus20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnbHeures100plus20Null()
            Me(Me.tabledocker_BordereauDetail.nbHeures100plus20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class docker_BordereauRow
        Inherits Global.System.Data.DataRow
        
        Private tabledocker_Bordereau As docker_BordereauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledocker_Bordereau = CType(Me.Table,docker_BordereauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idBordereau() As Integer
            Get
                Return CType(Me(Me.tabledocker_Bordereau.idBordereauColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Bordereau.idBordereauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idEntreprise() As Integer
            Get
                Return CType(Me(Me.tabledocker_Bordereau.idEntrepriseColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Bordereau.idEntrepriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCategorie() As Integer
            Get
                Return CType(Me(Me.tabledocker_Bordereau.idCategorieColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Bordereau.idCategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteBordereau() As Date
            Get
                Return CType(Me(Me.tabledocker_Bordereau.dteBordereauColumn),Date)
            End Get
            Set
                Me(Me.tabledocker_Bordereau.dteBordereauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idNavire() As Integer
            Get
                Return CType(Me(Me.tabledocker_Bordereau.idNavireColumn),Integer)
            End Get
            Set
                Me(Me.tabledocker_Bordereau.idNavireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indSemaine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indSemaineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indSemaine' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indSemaineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indDimanche() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indDimancheColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indDimanche' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indDimancheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indFerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indFerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indFerie' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indFerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indMatin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indMatinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indMatin' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indMatinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indSoir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indSoirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indSoir' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indSoirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idSignataire() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.idSignataireColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idSignataire' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.idSignataireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrimeSalissure() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.PrimeSalissureColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimeSalissure' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.PrimeSalissureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrimePoidsLourds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.PrimePoidsLourdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimePoidsLourds' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.PrimePoidsLourdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteSys() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.dteSysColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteSys' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.dteSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeureDebut() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.HeureDebutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeureDebut' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.HeureDebutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeureFin() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.HeureFinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeureFin' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.HeureFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indLundi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indLundiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indLundi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indLundiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indMardi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indMardiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indMardi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indMardiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indMercredi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indMercrediColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indMercredi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indMercrediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indJeudi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indJeudiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indJeudi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indJeudiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indVendredi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indVendrediColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indVendredi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indVendrediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indSamedi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.indSamediColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indSamedi' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.indSamediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ferie() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.FerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ferie' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.FerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Matin() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.MatinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Matin' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.MatinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocker_Bordereau.NoDossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoDossier' in table 'docker_Bordereau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocker_Bordereau.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsindSemaineNull() As Boolean
            Return Me.IsNull(Me.tabledocker_Bordereau.indSemaineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetindSemaineNull()
            Me(Me.tabledocker_Bordereau.indSemaineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsindDimancheNull() As Boolean
            Return Me.IsNull(Me.tabledocker_Bordereau.indDimancheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetindDimancheNull()
            Me(Me.tabledocker_Bordereau.indDimancheColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

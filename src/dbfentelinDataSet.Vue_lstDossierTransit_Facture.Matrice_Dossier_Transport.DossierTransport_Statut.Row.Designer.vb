Partial Public Class dbfentelinDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vue_lstDossierTransit_FactureRow
        Inherits Global.System.Data.DataRow
        
        Private tableVue_lstDossierTransit_Facture As Vue_lstDossierTransit_FactureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateFacture() As Date
            Get
                Return CType(Me(Me.tableVue_lstDossierTransit_Facture.DateFactureColumn),Date)
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.DateFactureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Objet() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.ObjetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Objet' in table 'Vue_lstDossierTransit_Facture' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.ObjetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoDossier() As String
            Get
                Return CType(Me(Me.tableVue_lstDossierTransit_Facture.NoDossierColumn),String)
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.NoDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mntTotalHT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.mntTotalHTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mntTotalHT' in table 'Vue_lstDossierTransit_Facture' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.mntTotalHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MntTVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.MntTVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MntTVA' in table 'Vue_lstDossierTransit_Facture' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.MntTVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mntTotalTTC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.mntTotalTTCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mntTotalTTC' in table 'Vue_lstDossierTransit_Facture' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.mntTotalTTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDDevise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.IDDeviseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDDevise' in table 'Vue_lstDossierTransit_Facture' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.IDDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codeDevise() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.codeDeviseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codeDevise' in table 'Vue_lstDossierTransit_Facture' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.codeDeviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.TVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA' in table 'Vue_lstDossierTransit_Facture' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TauxTVA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.TauxTVAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TauxTVA' in table 'Vue_lstDossierTransit_Facture' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.TauxTVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDStatut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.IDStatutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStatut' in table 'Vue_lstDossierTransit_Facture' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.IDStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statut' in table 'Vue_lstDossierTransit_Facture' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mntNonTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.mntNonTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mntNonTaxable' in table 'Vue_lstDossierTransit_Facture' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.mntNonTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idcategFact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVue_lstDossierTransit_Facture.idcategFactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcategFact' in table 'Vue_lstDossierTransit_Facture' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVue_lstDossierTransit_Facture.idcategFactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslibTypeFactureNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.libTypeFactureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlibTypeFactureNull()
            Me(Me.tableVue_lstDossierTransit_Facture.libTypeFactureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObjetNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.ObjetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObjetNull()
            Me(Me.tableVue_lstDossierTransit_Facture.ObjetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmntTotalHTNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.mntTotalHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmntTotalHTNull()
            Me(Me.tableVue_lstDossierTransit_Facture.mntTotalHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMntTVANull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.MntTVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMntTVANull()
            Me(Me.tableVue_lstDossierTransit_Facture.MntTVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmntTotalTTCNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.mntTotalTTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmntTotalTTCNull()
            Me(Me.tableVue_lstDossierTransit_Facture.mntTotalTTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDDeviseNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.IDDeviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDDeviseNull()
            Me(Me.tableVue_lstDossierTransit_Facture.IDDeviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodeDeviseNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.codeDeviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodeDeviseNull()
            Me(Me.tableVue_lstDossierTransit_Facture.codeDeviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTVANull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTVANull()
            Me(Me.tableVue_lstDossierTransit_Facture.TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTauxTVANull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.TauxTVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTauxTVANull()
            Me(Me.tableVue_lstDossierTransit_Facture.TauxTVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDStatutNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.IDStatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDStatutNull()
            Me(Me.tableVue_lstDossierTransit_Facture.IDStatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatutNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.StatutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatutNull()
            Me(Me.tableVue_lstDossierTransit_Facture.StatutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmntNonTaxableNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.mntNonTaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmntNonTaxableNull()
            Me(Me.tableVue_lstDossierTransit_Facture.mntNonTaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidcategFactNull() As Boolean
            Return Me.IsNull(Me.tableVue_lstDossierTransit_Facture.idcategFactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidcategFactNull()
            Me(Me.tableVue_lstDossierTransit_Facture.idcategFactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Matrice_Dossier_TransportRow
        Inherits Global.System.Data.DataRow
        
        Private tableMatrice_Dossier_Transport As Matrice_Dossier_TransportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMatrice_Dossier_Transport = CType(Me.Table,Matrice_Dossier_TransportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idType() As Integer
            Get
                Return CType(Me(Me.tableMatrice_Dossier_Transport.idTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableMatrice_Dossier_Transport.idTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Return CType(Me(Me.tableMatrice_Dossier_Transport.libTypeColumn),String)
            End Get
            Set
                Me(Me.tableMatrice_Dossier_Transport.libTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idStatutDossier() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMatrice_Dossier_Transport.idStatutDossierColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idStatutDossier' in table 'Matrice_Dossier_Transport' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMatrice_Dossier_Transport.idStatutDossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libStatut() As String
            Get
                Return CType(Me(Me.tableMatrice_Dossier_Transport.libStatutColumn),String)
            End Get
            Set
                Me(Me.tableMatrice_Dossier_Transport.libStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMatrice_Dossier_Transport.NombreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Matrice_Dossier_Transport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMatrice_Dossier_Transport.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidStatutDossierNull() As Boolean
            Return Me.IsNull(Me.tableMatrice_Dossier_Transport.idStatutDossierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidStatutDossierNull()
            Me(Me.tableMatrice_Dossier_Transport.idStatutDossierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableMatrice_Dossier_Transport.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombreNull()
            Me(Me.tableMatrice_Dossier_Transport.NombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DossierTransport_StatutRow
        Inherits Global.System.Data.DataRow
        
        Private tableDossierTransport_Statut As DossierTransport_StatutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDossierTransport_Statut = CType(Me.Table,DossierTransport_StatutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libType() As String
            Get
                Return CType(Me(Me.tableDossierTransport_Statut.libTypeColumn),String)
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.libTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Statut() As String
            Get
                Return CType(Me(Me.tableDossierTransport_Statut.StatutColumn),String)
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossierTransport_Statut.AnneeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Annee' in table 'DossierTransport_Statut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mois() As String
            Get
                Try 
                    Return CType(Me(Me.tableDossierTransport_Statut.MoisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mois' in table 'DossierTransport_Statut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.MoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossierTransport_Statut.NombreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DossierTransport_Statut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idTypeDossier() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDossierTransport_Statut.idTypeDossierColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idTypeDossier' in table 'DossierTransport_Statut' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDossierTransport_Statut.idTypeDossierColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

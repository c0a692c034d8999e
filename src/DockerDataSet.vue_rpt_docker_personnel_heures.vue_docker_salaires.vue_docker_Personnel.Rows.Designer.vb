Option Strict Off
Option Explicit On

Partial Public Class DockerDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class vue_rpt_docker_personnel_heuresRow
        Inherits Global.System.Data.DataRow

        Private tablevue_rpt_docker_personnel_heures As vue_rpt_docker_personnel_heuresDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHS30Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHS30Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsmntHS60Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.mntHS60Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHS60Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHS60Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsmntHS100Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.mntHS100Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHS100Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHS100Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsmntHNNull() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.mntHNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHNNull()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTotalDockerNull() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.TotalDockerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTotalDockerNull()
            Me(Me.tablevue_rpt_docker_personnel_heures.TotalDockerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNoDossierNull() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.NoDossierColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNoDossierNull()
            Me(Me.tablevue_rpt_docker_personnel_heures.NoDossierColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHreS60plus20Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.HreS60plus20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHreS60plus20Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.HreS60plus20Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHreS100plus20Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.HreS100plus20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHreS100plus20Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.HreS100plus20Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsmntHS60plus20Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.mntHS60plus20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHS60plus20Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHS60plus20Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsmntHS100plus20Null() As Boolean
            Return Me.IsNull(Me.tablevue_rpt_docker_personnel_heures.mntHS100plus20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetmntHS100plus20Null()
            Me(Me.tablevue_rpt_docker_personnel_heures.mntHS100plus20Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vue_docker_salairesRow
        Inherits Global.System.Data.DataRow

        Private tablevue_docker_salaires As vue_docker_salairesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevue_docker_salaires = CType(Me.Table, vue_docker_salairesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Matricule() As String
            Get
                Return CType(Me(Me.tablevue_docker_salaires.MatriculeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.MatriculeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Nom() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.NomColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.NomColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Prenoms() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.PrenomsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prenoms' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.PrenomsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PRO() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.PROColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRO' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.PROColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TAUX() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.TAUXColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAUX' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.TAUXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TAUANC() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.TAUANCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAUANC' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.TAUANCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TAUXHOR() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.TAUXHORColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAUXHOR' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_salaires.TAUXHORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property HS30() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.HS30Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HS30' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablevue_docker_salaires.HS30Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property HS60() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.HS60Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HS60' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablevue_docker_salaires.HS60Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property HS100() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_salaires.HS100Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HS100' in table 'vue_docker_salaires' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablevue_docker_salaires.HS100Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.NomColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNomNull()
            Me(Me.tablevue_docker_salaires.NomColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPrenomsNull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.PrenomsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPrenomsNull()
            Me(Me.tablevue_docker_salaires.PrenomsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPRONull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.PROColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPRONull()
            Me(Me.tablevue_docker_salaires.PROColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTAUXNull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.TAUXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTAUXNull()
            Me(Me.tablevue_docker_salaires.TAUXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTAUANCNull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.TAUANCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTAUANCNull()
            Me(Me.tablevue_docker_salaires.TAUANCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTAUXHORNull() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.TAUXHORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTAUXHORNull()
            Me(Me.tablevue_docker_salaires.TAUXHORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHS30Null() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.HS30Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHS30Null()
            Me(Me.tablevue_docker_salaires.HS30Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHS60Null() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.HS60Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHS60Null()
            Me(Me.tablevue_docker_salaires.HS60Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHS100Null() As Boolean
            Return Me.IsNull(Me.tablevue_docker_salaires.HS100Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHS100Null()
            Me(Me.tablevue_docker_salaires.HS100Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vue_docker_PersonnelRow
        Inherits Global.System.Data.DataRow

        Private tablevue_docker_Personnel As vue_docker_PersonnelDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevue_docker_Personnel = CType(Me.Table, vue_docker_PersonnelDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Matricule() As String
            Get
                Return CType(Me(Me.tablevue_docker_Personnel.MatriculeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.MatriculeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Nom() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.NomColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.NomColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Prenoms() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.PrenomsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prenoms' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.PrenomsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property dteNaissance() As Date
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.dteNaissanceColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteNaissance' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablevue_docker_Personnel.dteNaissanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Sexe() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.SexeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sexe' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.SexeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property idFonction() As Integer
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.idFonctionColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idFonction' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablevue_docker_Personnel.idFonctionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property libFonction() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.libFonctionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libFonction' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.libFonctionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EmpPermanent() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.EmpPermanentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpPermanent' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.EmpPermanentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property dteEmb() As Date
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.dteEmbColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteEmb' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablevue_docker_Personnel.dteEmbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Remarques() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.RemarquesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarques' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.RemarquesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TAUX() As String
            Get
                Try
                    Return CType(Me(Me.tablevue_docker_Personnel.TAUXColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAUX' in table 'vue_docker_Personnel' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablevue_docker_Personnel.TAUXColumn) = value
            End Set
        End Property
    End Class

End Class

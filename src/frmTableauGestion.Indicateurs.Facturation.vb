' Fills the dashboard's indicator boxes from scalar SQL functions for a year and month, saves and
' edits the system parameters shown in dgvIndParametres, rebuilds the whole form on demand or when
' a minute countdown runs out, and reloads the invoice grid according to which filter boxes are
' checked. AfficherIndicateurs runs all its queries on the connection Cn, opened by
' OuvrirConnexion before the first and closed by FermerConnexion after the last. myTimer and
' Timer1_Tick share the minute counter timeLeft and call ActualiserEcran when it runs out. The
' field pvIntTemp holds the chosen parameter's first cell before the parameter dialog opens, and
' also the tab index kept across a rebuild.
Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each indicator box gets the scalar result of one dbo function for Annee and Mois; of the
    ''' optional arguments, only Statut reaches a query, as the status of the invoice count.
    ''' </summary>
    Private Sub AfficherIndicateurs(Annee As Integer, Mois As Integer, Optional Type As Integer = Nothing, Optional Statut As Integer = Nothing)

        Dim NewDosT, EntraitT As Integer
        Dim DosTAnnul, EntraiTAnnul As Integer
        Dim NbDev, DevTrans, NewCli, NbFact As Integer
        Dim DosTransAnnul, EntraiTransAnnul As Integer
        Dim NewDosTrans, EntraiTraitTrans As Integer
        Dim FactPayed As Integer
        Dim typTmp, staTmp As Integer
        Dim cmd As New SqlClient.SqlCommand

        ' gestion des paramètres non spécifié => par défaut sont tous
        If IsNothing(Type) Then
            typTmp = 0
        Else
            typTmp = Type
        End If

        ' An omitted Integer argument arrives as 0, because Nothing converts to 0 for Integer, so
        ' staTmp is 0 both when Statut is left out and when 0 is passed.
        If IsNothing(Statut) Then
            staTmp = 0
        Else
            staTmp = Statut
        End If


        ' récupération des informations GD + GT
        Call OuvrirConnexion()

        ' Every query below runs through this one command on Cn; ExecuteScalar throws on a
        ' connection that is not open, so OuvrirConnexion has to come first.
        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        Dim strSql As String
        ' Annee and Mois are Integers, so they concatenate as plain digits: Mois 3 makes the
        ' second argument 3. The fourth argument picks the count: 0 feeds the new-file box, 6 the
        ' cancelled box and 1 the in-progress box, the same codes as for DossiersTransport below.
        strSql = "SELECT dbo.DossiersTransit(" & Annee & "," & Mois & ",0,0)"

        cmd.CommandText = strSql

        ' ExecuteScalar runs the query again on each call. DBNull stands for a SQL NULL result and
        ' Nothing for an empty result set, and both show as 0; otherwise the value from the third
        ' call is converted implicitly to text.
        If IsDBNull(cmd.ExecuteScalar) Then
            txtNewDosTransit.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtNewDosTransit.Text = 0
            Else
                txtNewDosTransit.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.DossiersTransit(" & Annee & "," & Mois & ",0,6)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtDosTransitAnnules.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtDosTransitAnnules.Text = 0
            Else
                txtDosTransitAnnules.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.DossiersTransit(" & Annee & "," & Mois & ",0,1)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtEnTraitementTransit.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtEnTraitementTransit.Text = 0
            Else
                txtEnTraitementTransit.Text = cmd.ExecuteScalar
            End If
        End If

        ' NouveauxClients takes a third argument, fixed at 0 here, while NombreDevis and
        ' DevisTransformes take only the year and month.
        strSql = "SELECT dbo.NouveauxClients(" & Annee & "," & Mois & ", 0)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtNouveauxClients.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtNouveauxClients.Text = 0
            Else
                txtNouveauxClients.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.NombreDevis(" & Annee & "," & Mois & ")"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtNbDevis.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtNbDevis.Text = 0
            Else
                txtNbDevis.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.DevisTransformes(" & Annee & "," & Mois & ")"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtDevisTransformes.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtDevisTransformes.Text = 0
            Else
                txtDevisTransformes.Text = cmd.ExecuteScalar
            End If
        End If


        strSql = "SELECT dbo.DossiersTransport(" & Annee & "," & Mois & ",0,0)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtNewDosTransport.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtNewDosTransport.Text = 0
            Else
                txtNewDosTransport.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.DossiersTransport(" & Annee & "," & Mois & ",0,6)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtDosTransportAnnules.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtDosTransportAnnules.Text = 0
            Else
                txtDosTransportAnnules.Text = cmd.ExecuteScalar
            End If
        End If

        strSql = "SELECT dbo.DossiersTransport(" & Annee & "," & Mois & ",0,1)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtEnTraitementTransport.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtEnTraitementTransport.Text = 0
            Else
                txtEnTraitementTransport.Text = cmd.ExecuteScalar
            End If
        End If

        ' récupération des factures
        strSql = "SELECT dbo.Factures(" & Annee & "," & Mois & ",2," & staTmp & ")"

        ' The invoice count passes 2 as third argument and staTmp as fourth, so with Statut
        ' omitted it asks for status 0.
        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtNbFactures.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtNbFactures.Text = 0
            Else
                txtNbFactures.Text = cmd.ExecuteScalar

            End If
        End If


        ' Status 6 is fixed here, so this box does not follow the caller's Statut.
        strSql = "SELECT dbo.Factures(" & Annee & "," & Mois & ",2 ,6)"

        cmd.CommandText = strSql

        If IsDBNull(cmd.ExecuteScalar) Then
            txtFacturesPayees.Text = 0
        Else
            If IsNothing(cmd.ExecuteScalar) Then
                txtFacturesPayees.Text = 0
            Else

                txtFacturesPayees.Text = cmd.ExecuteScalar
            End If
        End If

        ' The connection is closed only after the last query, as every ExecuteScalar above needs
        ' it open.
        Call FermerConnexion()

    End Sub

    ''' <summary>
    ''' A double-click anywhere in the parameter grid saves it. Validate commits the focused
    ''' editor's value, EndEdit pushes the pending row edit into Parametre_sys, and only then does
    ''' Update write the changed rows to the database; in another order, a value still being typed
    ''' would be missed.
    ''' </summary>
    Private Sub dgvIndParametres_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIndParametres.CellDoubleClick
        Me.Validate()
        Me.ParametresysBindingSource.EndEdit()
        Me.Parametre_sysTableAdapter.Update(Me.DbfentelinDataSet.Parametre_sys)
        MsgBox("Enregistrement fait avec succès", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub ModifierLesParamètresToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModifierLesParamètresToolStripMenuItem.Click
        ' A current cell must exist. Its row's first cell goes to pvIntTemp, which ActualiserEcran
        ' later overwrites with the tab index.
        pvIntTemp = dgvIndParametres.Rows(dgvIndParametres.CurrentCell.RowIndex).Cells(0).Value
        ' The three boxes are locked on the default instance of frmParametreSys before ShowDialog,
        ' which blocks until that dialog closes.
        frmParametreSys.txtCode.Enabled = False
        frmParametreSys.txtnum.Enabled = False
        frmParametreSys.txtDescriptinon.Enabled = False
        frmParametreSys.ShowDialog()
        ' Once the dialog is closed, the grid is refilled with the type 2 rows only, so changes
        ' made in the dialog appear here.
        Me.Parametre_sysTableAdapter.FillByType(Me.DbfentelinDataSet.Parametre_sys, 2)

    End Sub

    Private Sub ActualiserToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActualiserToolStripMenuItem.Click
        ActualiserEcran()
    End Sub

    Private Sub myTimer()
        'recupération de la valeur du temps
        timeLeft = CInt(ValParam("DACTE"))
        Timer1.Interval = 60000 'une minute 
        Timer1.Start()
        timeLeft -= 1
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each tick counts one minute down. Once timeLeft is 0 or less, the tick rebuilds the
        ' screen and restarts the countdown.
        If timeLeft > 0 Then
            timeLeft -= 1 'on actualise les écran jusqu'à ce qu'il y'ait une manipulation dans le programme
        Else
            ActualiserEcran()
            ' After ActualiserEcran, Timer1 names the timer created by InitializeComponent,
            ' because the old one was disposed. Stop and myTimer therefore act on the new
            ' instance.
            Timer1.Stop()
            myTimer()

        End If
    End Sub

    Private Sub ActualiserEcran()
        ' enregistrement de la position avant rechargement
        pvIntTemp = tcTBG.SelectedIndex

        'Permettra de vider les champs
        Cursor.Current = Cursors.WaitCursor
        ' All controls are removed and rebuilt from the designer layout, then Load runs again.
        ' This empties every box, but it also resets the invoice filter checkboxes and combos to
        ' their initial state. The old controls and components (the timer among them) are
        ' disposed, so that each refresh does not leave their window handles behind.
        For Each ancien As Control In Me.Controls.Cast(Of Control)().ToArray()
            ' The loop runs over an array copy because disposing a child control removes it from
            ' Me.Controls, which would change the collection during the loop.
            ancien.Dispose()
        Next
        components.Dispose()
        Me.Controls.Clear()
        ' A new binding context, so that the rebuilt lists and grids bind to their new sources.
        Me.BindingContext = Nothing
        ' InitializeComponent adds the rebuilt controls to the form once their BindingSources are
        ' initialized: on a shown form, Mono binds a grid's columns when the grid is added.
        InitializeComponent()
        ' Load runs with Nothing as sender and e, so its code must not depend on them.
        frmTableauGestion_Load(Nothing, Nothing)

        ' on repositionne le tableau de bort dans son état d'origine
        tcTBG.SelectedIndex = pvIntTemp
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Each change of type reloads the invoice view, even when FiltreFactType is unchecked and the
    ''' type is not used.
    ''' </summary>
    Private Sub cbFactType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbFactType.SelectedIndexChanged
        Call AppliquerFiltreFacture()
    End Sub

    Private Sub AppliquerFiltreFacture()

        Cursor.Current = Cursors.WaitCursor

        ' The four checkboxes give sixteen combinations. The branches cover the fifteen with at
        ' least one box checked; each calls the fill method whose name lists the checked filters
        ' and passes only those combos' SelectedValue. The final Else is therefore reached only
        ' when no box is checked, and it loads every invoice. For example, Type and Annee checked
        ' alone selects FillByTypeAnnee.
        If FiltreFactType.Checked = True And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactStatut.SelectedValue, cbFactAnnee.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByType(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactAnnee.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactAnnee.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByStatut(Me.DbfentelinDataSet.Vue_Facture, cbFactStatut.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByStatutDate(Me.DbfentelinDataSet.Vue_Facture, cbFactStatut.SelectedValue, cbFactAnnee.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByStatutAnnee(Me.DbfentelinDataSet.Vue_Facture, cbFactStatut.SelectedValue, cbFactAnnee.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByStatutMois(Me.DbfentelinDataSet.Vue_Facture, cbFactStatut.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByTypeStatut(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactStatut.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByTypeStatutAnnee(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactStatut.SelectedValue, cbFactAnnee.SelectedValue)
        ElseIf FiltreFactType.Checked = True And FiltreFactStatut.Checked = True And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByTypeStatutMois(Me.DbfentelinDataSet.Vue_Facture, cbFactType.SelectedValue, cbFactStatut.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByDate(Me.DbfentelinDataSet.Vue_Facture, cbFactAnnee.SelectedValue, cbFactMois.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = True And FiltreFactMois.Checked = False Then
            Me.Vue_FactureTableAdapter.FillByAnnee(Me.DbfentelinDataSet.Vue_Facture, cbFactAnnee.SelectedValue)
        ElseIf FiltreFactType.Checked = False And FiltreFactStatut.Checked = False And FiltreFactAnnee.Checked = False And FiltreFactMois.Checked = True Then
            Me.Vue_FactureTableAdapter.FillByMois(Me.DbfentelinDataSet.Vue_Facture, cbFactMois.SelectedValue)
        Else
            Me.Vue_FactureTableAdapter.Fill(Me.DbfentelinDataSet.Vue_Facture)
        End If

        Cursor.Current = Cursors.Default

    End Sub

End Class

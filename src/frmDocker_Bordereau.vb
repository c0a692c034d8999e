' Partial Windows Forms form whose controls are declared WithEvents, so that methods can attach to
' their events with Handles clauses. It also holds private fields for the values of one bordereau
' record. The constructor builds the controls through InitializeComponent before any other code
' can touch them. Dispose releases the shared components container and then hands over to the base
' Form. Control fields are Friend, so other code in the same assembly can reach them directly. The
' Dim fields are private to this class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocker_Bordereau
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents wraps each field in a property that moves Handles subscriptions whenever the
    ''' field is reassigned. Reassigning a control here therefore keeps its handlers attached to the
    ''' new instance rather than leaving them on the old one.
    ''' </summary>
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnPersonnelEnreg As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnPersonnelModif As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnPersonnelActu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_Personnel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AjouterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNavire As System.Windows.Forms.Button
    Friend WithEvents IdBordereauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdEquipeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingNavigator raises its move, add and delete actions against whatever BindingSource it
    ''' is given. The buttons, labels and text boxes it hosts only work once that source is set.
    ''' </summary>
    Friend WithEvents bnEquipe As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Check boxes and combo boxes expose their state through Checked and SelectedItem or Text. The
    ''' bordereau fields further down are kept separately, so any copy between the two has to be
    ''' done explicitly.
    ''' </summary>
    Friend WithEvents indMardi As System.Windows.Forms.CheckBox
    Friend WithEvents indMercredi As System.Windows.Forms.CheckBox
    Friend WithEvents indLundi As System.Windows.Forms.CheckBox
    Friend WithEvents LstBordereau As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstPersonnel As System.Windows.Forms.ToolStripButton
    Friend WithEvents cbFerie As System.Windows.Forms.ComboBox
    Friend WithEvents cbMatin As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents indSoir As System.Windows.Forms.CheckBox
    Friend WithEvents indMatin As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each DataGridViewTextBoxColumn maps one grid column to one data field through its
    ''' DataPropertyName. Adding, renaming or removing a column changes which values the grid shows
    ''' and edits.
    ''' </summary>
    Friend WithEvents IdBordereauDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSequenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoMatriculeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdFonctionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndPermanentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NbHeuresNormalesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NbHeures30DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NbHeures60DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nbHeures60plus20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NbHeures100DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nbHeures100plus20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObsDebutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObsFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtNoDossier As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label

#Region "Declaration des variables"
    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic. The types are not uniform: indSoir_ is Boolean
    ''' while indFerie_ and indMatin_ are String. Times and premiums are also held as String. Code
    ''' that reads these fields must convert them itself, and a String field starts as Nothing
    ''' rather than an empty string.
    ''' </summary>
    Dim NoBordereau_ As Integer
    Dim NoDossier_ As String
    Dim dteBordereau_ As Date
    Dim idEntreprise_ As Integer
    Dim idCategorie_ As Integer
    Dim idNavire_ As Integer
    Dim indFerie_ As String
    Dim indMatin_ As String
    Dim indSoir_ As Boolean
    Dim idSignataire_ As Integer
    Dim hreDebut_ As String
    Dim hreFin_ As String
    Dim PrimeSalissure_ As String
    Dim PrimePL_ As String
#End Region

    ''' <summary>
    ''' InitializeComponent has to run before anything else. Until it does, every control field is
    ''' Nothing, and touching one throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs when disposing the components container
        ' throws, so the form's window handle is released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched. components is also Nothing when no control needed the container,
            ' hence the guard.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and releases its handle. It must run on
            ' both paths, which is why it sits in the Finally block.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

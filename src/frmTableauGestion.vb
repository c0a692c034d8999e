' Declares, as one part of a partial form class marked as designer-generated, the controls and
' data components the form works with. These include grid columns, search boxes and buttons on
' tool strips, and a tab page holding a split container, date pickers, combo boxes, a grid and a
' navigator. The adapter, binding source and grid fields follow the typed-dataset pattern, in
' which an adapter fills a table and a binding source exposes it to bound controls. Every control
' field is declared WithEvents, so handlers in any part of the class can attach to it through
' Handles clauses.
Imports System.Windows.Forms.ContextMenuStrip
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These columns are Friend fields, so code anywhere in the assembly can reach them, and
    ''' renaming one breaks each reference or Handles clause that uses the old name.
    ''' </summary>
    Friend WithEvents LibTypeDataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibStatutDataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibNavDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoBLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpediteurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoBonCommandeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DevisDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierDevisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierTransitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateReceptionDocDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteSysDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Two tool strip text boxes, each paired with a tool strip button, so a button's click handler
    ''' can read the matching box's Text.
    ''' </summary>
    Friend WithEvents BindingNavigatorRechFact As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorRechDos As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorBtnRechDos As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorBtnRechFact As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnActualiser As System.Windows.Forms.Button
    ''' <summary>
    ''' The fields from here to the grid columns below share the journal naming: a tab page, a split
    ''' container, a display button, two combo boxes, two date pickers and a grid.
    ''' </summary>
    Friend WithEvents tpJrnCaisse As System.Windows.Forms.TabPage
    Friend WithEvents scJrnCaisse As System.Windows.Forms.SplitContainer
    Friend WithEvents btnAfficherJrn As System.Windows.Forms.Button
    Friend WithEvents lblDevise As System.Windows.Forms.Label
    Friend WithEvents cbDeviseJrn As System.Windows.Forms.ComboBox
    Friend WithEvents lblCaisse As System.Windows.Forms.Label
    Friend WithEvents cbCaisseJrn As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents dteFinJrn As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents dteDebutJrn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvJrnCaisse As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The adapter types come from the dbfentelinDataSetTableAdapters namespace of the typed
    ''' dataset, and the binding source sits between the filled table and the controls bound to it.
    ''' </summary>
    Friend WithEvents CaVueCaisseJournalTransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaVue_CaisseJournalTransTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.caVue_CaisseJournalTransTableAdapter
    ''' <summary>
    ''' The label, buttons, separators and text box declared next are this navigator's items, and
    ''' the print button follows them. Assigning a different BindingSource to the navigator changes
    ''' which rows these items move through.
    ''' </summary>
    Friend WithEvents BindingNavigatorJrn As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton57 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton58 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton63 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton64 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnImpJrn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Two more source and adapter pairs, held in fields separate from the journal pair, so each
    ''' pair can be filled on its own.
    ''' </summary>
    Friend WithEvents CaCaisseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaCaisseTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.caCaisseTableAdapter
    Friend WithEvents DeviseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeviseTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.DeviseTableAdapter
    ''' <summary>
    ''' Each column's DataPropertyName, not its field name, decides which data column it shows, so
    ''' renaming a field leaves the displayed data unchanged.
    ''' </summary>
    Friend WithEvents IdCaisseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteJournalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTransactionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeTransactionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpIdentifiantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpLibellesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpBeneficiaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpNoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpMotifDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecetteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepenseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDeviseDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrConf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrFin As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' At class level, Dim declares a Private field that starts at 0, and any part of this partial
    ''' class can use it.
    ''' </summary>
    Dim timeLeft As Integer

End Class

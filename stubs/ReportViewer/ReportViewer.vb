' STAND-IN for the Report Viewer control (assembly Microsoft.ReportViewer.WinForms, namespace
' Microsoft.Reporting.WinForms), which is not served for this platform. It renders nothing: it holds
' only the members CytaTra calls. Like the real viewer, LocalReport loads the report definition
' (RDL XML) when the report is processed, fails when it is missing, and refuses a parameter or data
' source name that the definition does not declare. RefreshReport shows the parameters and the rows
' of each data source in a grid; Reset clears the control.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized

Namespace Microsoft.Reporting.WinForms

    ''' <summary>A named value handed to a report parameter.</summary>
    Public NotInheritable Class ReportParameter
        Private ReadOnly _values As New StringCollection()

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As String)
            Me.Name = name
            _values.Add(value)
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As StringCollection
            Get
                Return _values
            End Get
        End Property
    End Class

    ''' <summary>The rows (DataTable, BindingSource, list) for one data set of the report.</summary>
    Public NotInheritable Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    ''' <summary>A report processed locally from an RDL definition.</summary>
    Public NotInheritable Class LocalReport
        Private _reportPath As String = ""
        Private _embeddedResource As String = ""
        Private _dataSetNames As List(Of String)
        Private _parameterNames As List(Of String)
        Private ReadOnly _parameterValues As New Dictionary(Of String, StringCollection)(StringComparer.Ordinal)
        Private ReadOnly _dataSources As New ReportDataSourceCollection()

        Public Property DisplayName As String = ""

        ''' <summary>File of the definition; a relative path is taken from the program's folder.</summary>
        Public Property ReportPath As String
            Get
                Return _reportPath
            End Get
            Set(value As String)
                _reportPath = If(value, "")
                _embeddedResource = ""
                ForgetDefinition()
            End Set
        End Property

        Public Property ReportEmbeddedResource As String
            Get
                Return _embeddedResource
            End Get
            Set(value As String)
                _embeddedResource = If(value, "")
                _reportPath = ""
                ForgetDefinition()
            End Set
        End Property

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters(New ReportParameter() {parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            LoadDefinition()
            For Each p As ReportParameter In parameters
                If p Is Nothing OrElse Not _parameterNames.Contains(p.Name) Then
                    Throw New ArgumentException(String.Format("An attempt was made to set a report parameter '{0}' that is not defined in this report.", If(p Is Nothing, "", p.Name)))
                End If
            Next
            For Each p As ReportParameter In parameters
                _parameterValues(p.Name) = p.Values
            Next
        End Sub

        Private Sub ForgetDefinition()
            _dataSetNames = Nothing
            _parameterNames = Nothing
            _parameterValues.Clear()
        End Sub

        Private Sub LoadDefinition()
            If _dataSetNames IsNot Nothing Then Return
            Dim doc As XDocument
            If _reportPath <> "" Then
                Dim file As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _reportPath)
                If Not IO.File.Exists(file) Then
                    Throw New IO.FileNotFoundException(String.Format("The report definition '{0}' could not be found.", _reportPath), file)
                End If
                doc = XDocument.Load(file)
            ElseIf _embeddedResource <> "" Then
                Dim stream As IO.Stream = Nothing
                For Each asm As Global.System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                    If asm.IsDynamic Then Continue For
                    stream = asm.GetManifestResourceStream(_embeddedResource)
                    If stream IsNot Nothing Then Exit For
                Next
                If stream Is Nothing Then
                    Throw New IO.FileNotFoundException(String.Format("The report definition '{0}' could not be found.", _embeddedResource))
                End If
                Using stream
                    doc = XDocument.Load(stream)
                End Using
            Else
                Throw New InvalidOperationException("The report definition has not been specified.")
            End If
            _dataSetNames = DeclaredNames(doc, "DataSets", "DataSet")
            _parameterNames = DeclaredNames(doc, "ReportParameters", "ReportParameter")
        End Sub

        Private Shared Function DeclaredNames(doc As XDocument, listName As String, itemName As String) As List(Of String)
            Return (From e In doc.Descendants()
                    Where e.Name.LocalName = itemName AndAlso e.Parent IsNot Nothing AndAlso e.Parent.Name.LocalName = listName
                    Select CStr(e.Attribute("Name"))).ToList()
        End Function

        ''' <summary>Checks the data sources against the definition, as processing the report does.</summary>
        Friend Sub Process()
            LoadDefinition()
            For Each ds As ReportDataSource In _dataSources
                If Not _dataSetNames.Contains(ds.Name) Then
                    Throw New ArgumentException(String.Format("The data source '{0}' is not declared by the report definition.", ds.Name))
                End If
            Next
            For Each name As String In _dataSetNames
                If Not _dataSources.Any(Function(ds) ds.Name = name) Then
                    Throw New InvalidOperationException(String.Format("A data source instance has not been supplied for the data source '{0}'.", name))
                End If
            Next
        End Sub

        ''' <summary>Report name and "name = value" lines for every declared parameter.</summary>
        Friend Function Summary() As String
            Dim title As String = DisplayName
            If title = "" Then title = IO.Path.GetFileNameWithoutExtension(If(_reportPath <> "", _reportPath, _embeddedResource))
            Dim lines As New List(Of String) From {title}
            For Each name As String In _parameterNames
                Dim values As StringCollection = Nothing
                Dim text As String = ""
                If _parameterValues.TryGetValue(name, values) Then text = String.Join(", ", values.Cast(Of String)())
                lines.Add(name & " = " & text)
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function
    End Class

    ''' <summary>The viewer control: a box with the parameters and one grid per data source.</summary>
    Public Class ReportViewer
        Inherits UserControl

        Private _localReport As New LocalReport()
        Private ReadOnly _parameters As New TextBox() With {.Name = "txtParameters", .Multiline = True, .ReadOnly = True,
                                                            .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Top, .Height = 90}
        Private ReadOnly _pages As New TabControl() With {.Name = "tabDataSources", .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(_pages)
            Controls.Add(_parameters)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public Sub RefreshReport()
            _localReport.Process()
            ClearDisplay()
            _parameters.Text = _localReport.Summary()
            For Each ds As ReportDataSource In _localReport.DataSources
                Dim grid As New DataGridView() With {.Name = ds.Name, .Dock = DockStyle.Fill, .ReadOnly = True,
                                                     .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
                grid.DataSource = ds.Value
                Dim page As New TabPage(ds.Name)
                page.Controls.Add(grid)
                _pages.TabPages.Add(page)
            Next
        End Sub

        ''' <summary>Back to a new, empty local report.</summary>
        Public Sub Reset()
            ClearDisplay()
            _localReport = New LocalReport()
        End Sub

        Private Sub ClearDisplay()
            _parameters.Text = ""
            ' Mono's TabControl takes the focus of a removed page and reads its old selected tab: move it first.
            _pages.Focus()
            For Each page As TabPage In _pages.TabPages.Cast(Of TabPage)().ToList()
                _pages.TabPages.Remove(page)
                page.Dispose()
            Next
        End Sub
    End Class

End Namespace

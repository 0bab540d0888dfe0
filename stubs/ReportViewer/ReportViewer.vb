' A stand-in for the Microsoft.Reporting.WinForms report viewer, which no package registry
' reachable here serves. It holds only what EZ Inventory uses: RefreshReport reads the report
' definition embedded in the assembly that named it and shows its table as a list, the header
' texts, then one line of the details cells for each row of the data source that the table's
' data set names. It has no toolbar and does not print.

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}

    Public Sub New()
        Me.Controls.Add(list)
    End Sub

    Public ReadOnly Property LocalReport As New LocalReport()
    Public Property ShowBackButton As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowPageNavigationControls As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True
    Public Property ShowStopButton As Boolean = True

    Public Sub RefreshReport()
        Dim report As XElement
        Using stream As Stream = LocalReport.ReportAssembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
            report = XElement.Load(stream)
        End Using
        Dim ns As XNamespace = report.Name.Namespace
        Dim table As XElement = report.Descendants(ns + "Table").First()
        Dim dataSetName As String = table.Element(ns + "DataSetName").Value
        Dim dataFields As Dictionary(Of String, String) = report.Descendants(ns + "DataSet").
            First(Function(d) d.Attribute("Name").Value = dataSetName).Descendants(ns + "Field").
            ToDictionary(Function(f) f.Attribute("Name").Value, Function(f) f.Element(ns + "DataField").Value)
        Dim source As ReportDataSource = LocalReport.DataSources.First(Function(s) s.Name = dataSetName)

        list.Clear()
        For Each header As XElement In table.Element(ns + "Header").Descendants(ns + "Value")
            list.Columns.Add(header.Value, 120)
        Next
        Dim cells As List(Of String) = table.Element(ns + "Details").Descendants(ns + "Value").Select(Function(v) v.Value).ToList()
        For Each item As Object In CType(source.Value, IEnumerable)
            Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
            list.Items.Add(New ListViewItem(cells.Select(Function(cell) CellText(cell, item, properties, dataFields)).ToArray()))
        Next
    End Sub

    ' A cell is either plain text or =Fields!Name.Value.
    Private Shared Function CellText(ByVal cell As String, ByVal item As Object, ByVal properties As PropertyDescriptorCollection, ByVal dataFields As Dictionary(Of String, String)) As String
        If Not (cell.StartsWith("=Fields!") AndAlso cell.EndsWith(".Value")) Then
            Return cell
        End If
        Dim field As String = cell.Substring(8, cell.Length - 14)
        Return Convert.ToString(properties(dataFields(field)).GetValue(item))
    End Function
End Class

Public Class LocalReport
    Private resourceName As String

    Public ReadOnly Property DataSources As New List(Of ReportDataSource)()

    Friend Property ReportAssembly As Assembly

    Public Property ReportEmbeddedResource As String
        Get
            Return resourceName
        End Get
        <MethodImpl(MethodImplOptions.NoInlining)>
        Set(ByVal value As String)
            resourceName = value
            ReportAssembly = Assembly.GetCallingAssembly()
        End Set
    End Property
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

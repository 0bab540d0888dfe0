' Runs Form1 as the program does, each test on a database and a settings store of its own,
' and closes the message boxes that the form shows, keeping their texts.
Friend Class FormDriver
    Implements IDisposable

    Shared Sub New()
        ' The run's own settings store, so the machine's stored settings stay as they are.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "ezinventory-tests-" & Guid.NewGuid().ToString("N")))
    End Sub

    Public ReadOnly Messages As New List(Of String)()
    Public Form As EZInventory.Form1
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ezinventory-" & Guid.NewGuid().ToString("N"))
    Private WithEvents dismisser As New Timer With {.Interval = 50}

    ' Each item is ItemNumber, Description, Units, InStock, Price.
    Public Sub New(ParamArray items As Object()())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder & Path.DirectorySeparatorChar)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Inventory.sql")))
        For Each item As Object() In items
            Execute("INSERT INTO Inventory (ItemNumber, Description, Units, InStock, Price) VALUES (@0, @1, @2, @3, @4)", item)
        Next
        EZInventory.My.MySettings.Default.Reset()
        dismisser.Start()
    End Sub

    Public Sub Open()
        Form = New EZInventory.Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ' Finds a control on its tab, which it selects as a user does before using the control.
    Public Function Reach(Of T As Control)(ByVal name As String) As T
        Dim found As T = Find(Of T)(name)
        Find(Of TabControl)("TabControl1").SelectedTab = CType(found.Parent, TabPage)
        Application.DoEvents()
        Return found
    End Function

    Public Sub Pick(ByVal gridName As String, ByVal row As Integer)
        Dim grid As DataGridView = Reach(Of DataGridView)(gridName)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        Application.DoEvents()
    End Sub

    Public Sub Type(ByVal name As String, ByVal text As String)
        Dim box As TextBox = Reach(Of TextBox)(name)
        box.Select()
        box.Text = text
        Application.DoEvents()
    End Sub

    ' Clicks the button and returns the texts of the message boxes it showed.
    Public Function Click(ByVal name As String) As String
        Messages.Clear()
        Dim button As Button = Reach(Of Button)(name)
        button.Select()
        button.PerformClick()
        Application.DoEvents()
        Return String.Join("|", Messages)
    End Function

    ' The database's rows in ID order, each as its values joined by commas.
    Public Function Rows() As String()
        Dim table As New DataTable()
        Using adapter As New SqliteDataAdapter("SELECT * FROM Inventory ORDER BY ID", EZInventory.My.MySettings.Default.InventoryConnectionString)
            adapter.Fill(table)
        End Using
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray)).ToArray()
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As New SqliteConnection(EZInventory.My.MySettings.Default.InventoryConnectionString)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub Dismiss(ByVal sender As Object, ByVal e As EventArgs) Handles dismisser.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)))
                open.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dismisser.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        Directory.Delete(folder, True)
    End Sub
End Class

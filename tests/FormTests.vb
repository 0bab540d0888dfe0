' Drives the inventory form end to end through FormDriver: each test gets a fresh database seeded
' from Items and a reset settings store, acts on controls by name, then checks the message box
' texts, grid and report contents, and stored rows. Parallel runs are turned off because
' FormDriver points the process-wide DataDirectory and the shared default settings at one test's
' files. Rows come back as comma-joined values in ID order.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    ''' <summary>
    ''' Seeded in this order, the items get IDs 1, 2 and 3, which the expected row strings below
    ''' rely on.
    ''' </summary>
    Private Shared ReadOnly Items As Object()() = {
        New Object() {"A-100", "Hex bolts", "box", 12D, 4.5D},
        New Object() {"B-200", "Washers", "bag", 30D, 1.25D},
        New Object() {"C-300", "Wood glue", "bottle", 5D, 7.99D}}

    <Fact>
    Public Sub StartStoresTrialDateAndListsInventory()
        Using driver As New FormDriver(Items)
            driver.Open()
            ' Reload re-reads the stored settings, so the check sees the date the form saved, not
            ' just an in-memory value.
            EZInventory.My.MySettings.Default.Reload()
            Assert.Equal(Now.Date.ToShortDateString, EZInventory.My.MySettings.Default.CreationDate)
            Dim grid As DataGridView = driver.Find(Of DataGridView)("InventoryDataGridView")
            Assert.Equal({"A-100", "B-200", "C-300"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub TrialExpiredClosesTheWindow()
        Using driver As New FormDriver(Items)
            ' Set before Open, so the form's startup sees a date eight days back; the driver's
            ' timer closes the box and keeps its text.
            EZInventory.My.MySettings.Default.CreationDate = Now.Date.AddDays(-8).ToShortDateString
            driver.Open()
            Assert.Equal({"Time trial has expired"}, driver.Messages)
            Assert.False(driver.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TrialCountsWholeDaysUpToSeven()
        ' Six and seven bracket the limit. At seven, exactly one message box is expected and the
        ' form ends hidden. At six, the form stays visible and the count must not be one.
        For Each daysBack As Integer In {6, 7}
            Using driver As New FormDriver(Items)
                EZInventory.My.MySettings.Default.CreationDate = Now.Date.AddDays(-daysBack).ToShortDateString
                driver.Open()
                Assert.Equal(daysBack = 7, driver.Messages.Count = 1)
                Assert.Equal(daysBack < 7, driver.Form.Visible)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AddItemSavesItAndShowsTheDatabaseID()
        Using driver As New FormDriver(Items)
            ' The database goes on from ID 4, the form's own count from 3.
            driver.Execute("DELETE FROM Inventory WHERE ID = @0", 3)
            driver.Open()
            driver.Click("Button2")
            driver.Type("ItemNumberTextBox", "D-400")
            driver.Type("DescriptionTextBox", "Sandpaper")
            driver.Type("UnitsTextBox", "pack")
            driver.Type("InStockTextBox", "8")
            driver.Type("PriceTextBox", "3.25")
            Assert.Equal("Saved", driver.Click("Button5"))
            Assert.Equal("4,D-400,Sandpaper,pack,8,3.25", driver.Rows().Last())
            ' The ID box must show the ID the database assigned, 4, after the save.
            Assert.Equal("4", driver.Find(Of TextBox)("IDTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditItemSavesTheChange()
        Using driver As New FormDriver(Items)
            driver.Open()
            ' Row 1 is B-200, which has ID 2, so Rows()(1) reads back the same record.
            driver.Pick("InventoryDataGridView1", 1)
            driver.Type("DescriptionTextBox1", "Lock washers")
            driver.Type("PriceTextBox1", "1.5")
            Assert.Equal("Changes Saved", driver.Click("Button1"))
            Assert.Equal("2,B-200,Lock washers,bag,30,1.5", driver.Rows()(1))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteItemRemovesItAndKeepsUnsavedEdits()
        Using driver As New FormDriver(Items)
            driver.Open()
            driver.Pick("InventoryDataGridView1", 0)
            driver.Type("DescriptionTextBox1", "Lag bolts")
            ' The description edit from the first grid is still unsaved when the delete runs. Row
            ' 1 must still read Hex bolts afterwards, and the later save must still write Lag
            ' bolts.
            driver.Pick("InventoryDataGridView2", 1)
            Assert.Equal("Deleted", driver.Click("Button3"))
            Assert.Equal({"1,A-100,Hex bolts,box,12,4.5", "3,C-300,Wood glue,bottle,5,7.99"}, driver.Rows())
            Assert.Equal("Changes Saved", driver.Click("Button1"))
            Assert.Equal("1,A-100,Lag bolts,box,12,4.5", driver.Rows()(0))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteItemWithNoRowDoesNothing()
        ' With no items the grid is empty, and the empty result means no message box was shown at
        ' all.
        Using driver As New FormDriver()
            driver.Open()
            Assert.Equal("", driver.Click("Button3"))
        End Using
    End Sub

    <Fact>
    Public Sub AddedItemCanBeEditedAtOnce()
        Using driver As New FormDriver(Items)
            driver.Open()
            driver.Click("Button2")
            driver.Type("ItemNumberTextBox", "D-400")
            driver.Click("Button5")
            driver.Type("DescriptionTextBox1", "Sandpaper")
            Assert.Equal("Changes Saved", driver.Click("Button1"))
            ' Only the item number was typed before Button5, so the other fields come back empty;
            ' Skip(3) drops the seeded rows.
            Assert.Equal({"4,D-400,Sandpaper,,,"}, driver.Rows().Skip(3))
        End Using
    End Sub

    <Fact>
    Public Sub ReportListsTheInventory()
        Using driver As New FormDriver(Items)
            driver.Open()
            ' The report control's single ListView holds the header texts as columns and one item
            ' per inventory row.
            Dim report As ListView = driver.Find(Of Control)("ReportViewer1").Controls.OfType(Of ListView)().Single()
            Assert.Equal({"ID", "Item Number", "Description", "Units", "In Stock", "Price"}, report.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
            Assert.Equal({"1,A-100,Hex bolts,box,12,4.5", "2,B-200,Washers,bag,30,1.25", "3,C-300,Wood glue,bottle,5,7.99"},
                         report.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join(",", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))))
        End Using
    End Sub
End Class

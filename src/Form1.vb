Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dateTest As Date
        Dim intDays As Integer

        'Time trial code - 7 day trial

        If My.Settings.CreationDate = "NoDate" Then
            ' On first run, today is stored as the trial start.
            My.Settings.CreationDate = Now.Date.ToShortDateString
            My.Settings.Save()
        Else
            dateTest = DateTime.Now
            ' Days left are 7 minus whole days since the stored date. Stored 3 days ago gives 4; 7
            ' or more days ago gives 0 or less, which expires.
            intDays = 7 - dateTest.Date.Subtract(CDate(My.Settings.CreationDate)).Days
            If intDays <= 0 Then
                MsgBox("Time trial has expired")
                Me.Close()
            End If
        End If

        Me.InventoryTableAdapter.Fill(Me.InventoryDataSet.Inventory)

        ReportViewer1.RefreshReport()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.InventoryBindingSource.AddNew()
        ' Mono's BindingSource.AddNew leaves Position where it was, so the new row is made current here.
        Me.InventoryBindingSource.MoveLast()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Validate and EndEdit push text box edits into the row first, or Update misses the last
        ' edit.
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.InventoryDataSet.Inventory)
        ' Mono's bindings miss the ID that the database gave the new row until they are reset.
        Me.InventoryBindingSource.ResetBindings(False)
        MessageBox.Show("Saved", "Saved", MessageBoxButtons.OK)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.InventoryDataSet.Inventory)
        MessageBox.Show("Changes Saved", "Saved", MessageBoxButtons.OK)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.InventoryBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        ' The row is captured first, because deleting it moves Current.
        Dim myRow As DataRow = CType(Me.InventoryBindingSource.Current, DataRowView).Row
        Me.InventoryBindingSource.EndEdit()
        myRow.Delete()
        ' Update accepts the deleted row alone, so unsaved edits to other rows stay to be saved.
        Me.InventoryTableAdapter.Update(myRow)
        MessageBox.Show("Deleted", "Delete", MessageBoxButtons.OK)
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

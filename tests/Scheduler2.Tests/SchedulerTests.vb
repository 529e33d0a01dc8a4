Imports Scheduler_2
Imports Scheduler_2.playoutDataSetTableAdapters
Imports Xunit

' The scheduler's main form and its tables, against the SQL Server stand-in at the settings' address.
Public Class SchedulerTests

    ''' <summary>
    ''' Searches the whole control tree below parent by Name and casts the first match. A missing
    ''' name throws on the (0) index rather than returning Nothing, so a renamed designer control
    ''' fails the test here.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub MainFormHasItsTabsAndTheAudioManagerLaidOut()
        Using f As New Form1()
            Dim tabs = Find(Of TabControl)(f, "TabControl1")
            Assert.Equal(14, tabs.TabPages.Count)
            Assert.Equal("Audio Manager", tabs.TabPages(1).Text)
            Dim manager = Find(Of AudioManager)(f, "AudioManager1")
            Assert.Equal(11, Find(Of ComboBox)(manager, "SpecialFilterCombo").Items.Count)
            Assert.Equal(430, Find(Of DataGridView)(manager, "DataGridView1").Top)
        End Using
    End Sub

    <Fact>
    Public Sub BulkChangeFillsCategoriesAndGenresAsItLoads()
        ' The 32-hex-digit Guid suffix keeps the category name unique, so Contains and
        ' FindByCatagories can match only this row.
        Dim name As String = "Test " & Guid.NewGuid().ToString("N")
        Dim adapter As New CatagoriesTableAdapter()
        Dim table As New playoutDataSet.CatagoriesDataTable()
        Dim row = table.AddCatagoriesRow(name, 100, "White", "Black", "", "")
        ' Update inserts the Added row into the database before the dialog is created, so the
        ' dialog's own query sees it.
        adapter.Update(table)
        Try
            Using dlg As New AudioManager_BulkChange()
                ' Show runs the dialog's Load, which fills both combo boxes read below.
                dlg.Show()
                Dim categories = Find(Of ComboBox)(dlg, "ComboBox_Category")
                Dim names = categories.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Catagories"))).ToList()
                Assert.Contains(name, names)
                Assert.Equal(New GenresTableAdapter().GetData().Count, Find(Of ComboBox)(dlg, "ComboBox_Genre1").Items.Count)
            End Using
        Finally
            ' Delete only marks the row. The second Update sends the DELETE, and the assertion
            ' after the block checks that a fresh read no longer finds the name.
            row.Delete()
            adapter.Update(table)
        End Try
        Assert.Null(adapter.GetData().FindByCatagories(name))
    End Sub

    <Fact>
    Public Sub ClockListRowsComeBackUnderTheClockNameTheTemplateComboShows()
        Dim adapter As New SchedulerClockListTableAdapter()
        Dim table As New playoutDataSet.SchedulerClockListDataTable()
        Dim row = table.AddSchedulerClockListRow("Breakfast " & Guid.NewGuid().ToString("N"), 7)
        adapter.Update(table)
        Try
            ' An ID above zero shows the insert gave back the key that the combo is matched on
            ' below.
            Assert.True(row.ID > 0)
            Using f As New Form1()
                f.Show()
                Dim data = CType(Find(Of ComboBox)(f, "ComboBox_ManualTemplate").DataSource, BindingSource)
                ' Fills the table that the combo's BindingSource is bound to, through that same
                ' data set, so the combo's items include the new row before it is selected.
                adapter.Fill(CType(data.DataSource, playoutDataSet).SchedulerClockList)
                Dim combo = Find(Of ComboBox)(f, "ComboBox_ManualTemplate")
                ' Selecting by value and then reading Text checks that the combo matches items on
                ' ID and displays Clock_Name.
                combo.SelectedValue = row.ID
                Assert.Equal(row.Clock_Name, combo.Text)
            End Using
        Finally
            row.Delete()
            adapter.Update(table)
        End Try
    End Sub
End Class

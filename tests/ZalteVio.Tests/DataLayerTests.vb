Imports System.Data.SqlClient
Imports ZalteVio
Imports ZalteVio.PlayoutDataSetTableAdapters
Imports ZalteVio.PlayoutDataSet1TableAdapters
Imports Xunit

' ZalteVio's tables and adapters, used as its forms use them, against the SQL Server stand-in at the
' settings' address (PlayoutConnectionString).
Public Class DataLayerTests

    ''' <summary>
    ''' Reads ZalteVio's settings by their full type name through reflection. Default is a shared
    ''' property, so its getter takes no instance.
    ''' </summary>
    Private Shared Function ConnectionString() As String
        Dim settings As Type = GetType(PlayoutDataSet).Assembly.GetType("ZalteVio.My.MySettings")
        Dim instance As Object = settings.GetProperty("Default").GetValue(Nothing)
        Return CStr(settings.GetProperty("PlayoutConnectionString").GetValue(instance))
    End Function

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(ConnectionString())
            con.Open()
            Dim com As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return com.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub CollectionPointerIsSavedAfterAPick()
        Dim name As String = "Test " & Guid.NewGuid().ToString("N")
        ' The row starts with items 5 and 6 and NextItemToPlay set to 1.
        Scalar("INSERT INTO Collections (Name, Title, ItemID01, ItemID02, NextItemToPlay) VALUES (@p0, @p0, 5, 6, 1)", name)
        ' The name has no % or _ in it, so LIKE matches it exactly.
        Dim id As Integer = CInt(Scalar("SELECT ID FROM Collections WHERE Name LIKE @p0", name))
        Try
            ' As Form1.GetCollectionItem: the row found by ID is advanced and the table saved.
            Dim ds As New PlayoutDataSet()
            Dim adapter As New CollectionsTableAdapter()
            adapter.Fill(ds.Collections)
            ' FindByID looks the row up by its primary key in the filled table.
            Dim icartrow As DataRow = ds.Collections.FindByID(id)
            ' The lowercase "itemID02" still finds the ItemID02 column, because looking up a
            ' DataRow column by name falls back to a match that ignores case.
            Assert.Equal(6, CInt(icartrow("itemID02")))
            icartrow("NextItemToPlay") = 2
            ' Update writes back only the changed row. The next check shows the other columns stay
            ' as they were.
            adapter.Update(ds.Collections)
            Assert.Equal(2, CInt(Scalar("SELECT NextItemToPlay FROM Collections WHERE ID = @p0", id)))
            Assert.Equal(5, CInt(Scalar("SELECT ItemID01 FROM Collections WHERE ID = @p0", id)))
        Finally
            Scalar("DELETE FROM Collections WHERE ID = @p0", id)
        End Try
    End Sub

    <Fact>
    Public Sub VoiceTrackLinkIsInsertedAndTakesTheDatabaseID()
        Dim path As String = "/tmp/TempVT" & Guid.NewGuid().ToString("N") & ".wav"
        ' As Form1.saveVT: a new Audio row saved through the adapter, then looked up by path.
        Dim ds As New PlayoutDataSet()
        ' The path carries a GUID, so the row can be found by it. The duration is 95.5 seconds,
        ' shown as "00:01:35".
        Dim row = ds.Audio.AddAudioRow(path, "VT Link", "VT Link", 95.5D, 0, 90D, Now, Now, Now, "", "", "", "VoiceTrack", "", 0, 0, "", "", "", 0, "", "", "", "00:01:35", Now, Now.AddYears(100), "", Now)
        Dim adapter As New AudioTableAdapter()
        ' Update inserts the new row. The check that follows shows that row.ID then holds the ID
        ' the database gave it.
        adapter.Update(ds.Audio)
        Dim id As Integer = CInt(Scalar("SELECT ID FROM Audio WHERE AudioPath LIKE @p0", path))
        Try
            Assert.Equal(id, row.ID)
            Assert.Equal("VoiceTrack", CStr(Scalar("SELECT Category FROM Audio WHERE ID = @p0", id)))
            Assert.Equal(95.5D, CDec(Scalar("SELECT Duration FROM Audio WHERE ID = @p0", id)))
        Finally
            Scalar("DELETE FROM Audio WHERE ID = @p0", id)
        End Try
    End Sub

    <Fact>
    Public Sub CategoryGivesItsPlayLevelAndItsNameFromItsID()
        Dim name As String = "Test " & Guid.NewGuid().ToString("N")
        Scalar("INSERT INTO Catagories (Catagories, PlayLevel, BackColour, ForeColour, Misc, XML) VALUES (@p0, 80, '', '', '', '')", name)
        Try
            Dim id As Integer = CInt(Scalar("SELECT id FROM Catagories WHERE Catagories LIKE @p0", name))
            ' As GetPlayLevel and the shuffle set-up in Form1_Load.
            Dim ds As New PlayoutDataSet()
            Dim adapter As New CatagoriesTableAdapter()
            adapter.Fill(ds.Catagories)
            ' The typed table can look a category up by its name as well as use it as a key.
            Assert.Equal(80, ds.Catagories.FindByCatagories(name).PlayLevel)
            ' GetNameFromID turns the stored ID back into the category's name.
            Dim ShuffleJingleCategory As String = adapter.GetNameFromID(id)
            Assert.Equal(name, ShuffleJingleCategory)
        Finally
            ' Deletes by name because the ID is only known once the insert has succeeded.
            Scalar("DELETE FROM Catagories WHERE Catagories LIKE @p0", name)
        End Try
    End Sub

    <Fact>
    Public Sub DeletedBigButtonPageLeavesTheList()
        Dim name As String = "Test " & Guid.NewGuid().ToString("N")
        Scalar("INSERT INTO BigButtonBoxNames (ButtonBoxName) VALUES (@p0)", name)
        Dim page As Object = Scalar("SELECT ButtonBoxPageNumber FROM BigButtonBoxNames WHERE ButtonBoxName LIKE @p0", name)
        ' As ButtonMakeNewPage: the page chosen in the combo (an Object) is deleted, then the list refilled.
        Dim ds As New PlayoutDataSet1()
        Dim adapter As New BigButtonBoxNamesTableAdapter()
        adapter.Fill(ds.BigButtonBoxNames)
        ' The table lookup needs an Integer, while Delete below is given the value as the Object
        ' it came back as.
        Assert.NotNull(ds.BigButtonBoxNames.FindByButtonBoxPageNumber(CInt(page)))
        ' Exactly one row is affected, which means the page number identifies a single page.
        Assert.Equal(1, adapter.Delete(page))
        adapter.Fill(ds.BigButtonBoxNames)
        ' After refilling, the deleted page is no longer in the table.
        Assert.Null(ds.BigButtonBoxNames.FindByButtonBoxPageNumber(CInt(page)))
    End Sub

    <Fact>
    Public Sub TheUsersListLoadsNoPasswords()
        ' As Form1's start and the login dialog fill it.
        Dim ds As New PlayoutDataSet()
        ' Fill returns the number of rows loaded, and at least one user must exist.
        Assert.True(New UsersTableAdapter().Fill(ds.Users) > 0)
        ' Password is null in every loaded row.
        Assert.All(ds.Users, Sub(r) Assert.True(r.IsNull("Password")))
    End Sub

End Class

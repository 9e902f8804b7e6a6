' VelmeRioTBLTableAdapter against the SQL Server stand-in (stubs/SqlServer), started here on localhost:1433,
' where the library's VelmeRioConnectionString setting points by default.
Public Class VelmeRioTBLTableAdapterTests

    Shared Sub New()
        ' Runs once, before the first test, so all tests share one in-memory database loaded from
        ' the schema file beside the test binaries; rows left by other tests stay, hence the fresh
        ' names.
        SqlServer.StandIn.Start(1433, {IO.Path.Combine(AppContext.BaseDirectory, "VelmeRioTBL.sql")})
    End Sub

    Private ReadOnly adapter As New VelmeRioTBLTableAdapter()

    Private Shared Function NewName() As String
        ' The N format gives 32 hex digits without dashes, so each call yields a name no other
        ' test uses.
        Return "App " & Guid.NewGuid().ToString("N")
    End Function

    ' Adds an app whose SimularApp02 to 05 and SimularLink02 to 05 are NULL; returns it as the database holds it.
    Private Function AddApp(name As String, Optional group As String = "Tools") As DataRow
        adapter.Insert(name, group, "1", "Basics", "Adds numbers", "https://example.org/app", "calc", "Spreadsheet", Nothing, Nothing, Nothing, Nothing, "https://example.org/sheet", Nothing, Nothing, Nothing, Nothing)
        ' Reading the row back gives the TutorID the database assigned; the unique name makes
        ' Rows(0) this row.
        Return Find(name).Rows(0)
    End Function

    Private Function Find(name As String) As VelmeRioDataSet.VelmeRioTBLDataTable
        Dim table As New VelmeRioDataSet.VelmeRioTBLDataTable()
        adapter.FillByAppName(table, name)
        Return table
    End Function

    Private Shared Function Value(app As DataRow, column As String) As String
        ' DBNull becomes Nothing so the value can go to the adapter's String parameters, where
        ' Nothing then stands for NULL.
        Return If(app.IsNull(column), Nothing, CStr(app(column)))
    End Function

    ' Update by values, without TutorID: AppGroup becomes group, the rest and the originals come from app.
    Private Function UpdateGroup(app As DataRow, group As String) As Integer
        ' The first 17 arguments are the new values in column order; then come TutorID and 14
        ' originals, which leave out AppDescription, AppLink and AppSearchAnyWhere.
        Return adapter.Update(Value(app, "AppName"), group, Value(app, "AppChapterNo"), Value(app, "AppChapterName"), Value(app, "AppDescription"), Value(app, "AppLink"), Value(app, "AppSearchAnyWhere"), Value(app, "SimularApp01"), Value(app, "SimularApp02"), Value(app, "SimularApp03"), Value(app, "SimularApp04"), Value(app, "SimularApp05"), Value(app, "SimularLink01"), Value(app, "SimularLink02"), Value(app, "SimularLink03"), Value(app, "SimularLink04"), Value(app, "SimularLink05"),
                              CInt(app("TutorID")), Value(app, "AppName"), Value(app, "AppGroup"), Value(app, "AppChapterNo"), Value(app, "AppChapterName"), Value(app, "SimularApp01"), Value(app, "SimularApp02"), Value(app, "SimularApp03"), Value(app, "SimularApp04"), Value(app, "SimularApp05"), Value(app, "SimularLink01"), Value(app, "SimularLink02"), Value(app, "SimularLink03"), Value(app, "SimularLink04"), Value(app, "SimularLink05"))
    End Function

    Private Function DeleteByOriginals(app As DataRow) As Integer
        ' Passes the same TutorID and 14 originals as UpdateGroup; Delete returns 0 when any of
        ' them differs from the stored row.
        Return adapter.Delete(CInt(app("TutorID")), Value(app, "AppName"), Value(app, "AppGroup"), Value(app, "AppChapterNo"), Value(app, "AppChapterName"), Value(app, "SimularApp01"), Value(app, "SimularApp02"), Value(app, "SimularApp03"), Value(app, "SimularApp04"), Value(app, "SimularApp05"), Value(app, "SimularLink01"), Value(app, "SimularLink02"), Value(app, "SimularLink03"), Value(app, "SimularLink04"), Value(app, "SimularLink05"))
    End Function

    <Fact>
    Public Sub GetDataReadsAllApps()
        Dim first = AddApp(NewName())
        Dim second = AddApp(NewName())
        Dim apps = adapter.GetData()
        Assert.Equal(first("AppName"), apps.Rows.Find(first("TutorID"))("AppName"))
        Assert.Equal(second("AppName"), apps.Rows.Find(second("TutorID"))("AppName"))
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsFalse()
        Dim app = AddApp(NewName())
        Dim apps As New VelmeRioDataSet.VelmeRioTBLDataTable()
        ' Rows.Add fills columns in order, here TutorID (Nothing, so the table generates one) and
        ' AppName; the row exists only in memory.
        Dim local = apps.Rows.Add(Nothing, "Only in the table")
        ' With ClearBeforeFill at its default of True, Fill empties the table first, so the local
        ' row ends Detached and the count equals the rows now held.
        Assert.Equal(adapter.Fill(apps), apps.Rows.Count)
        Assert.Equal(DataRowState.Detached, local.RowState)
        Assert.NotNull(apps.Rows.Find(app("TutorID")))

        ' xUnit builds a new class instance, and so a new adapter, for each test, so this setting
        ' reaches no other test.
        adapter.ClearBeforeFill = False
        local = apps.Rows.Add(Nothing, "Only in the table")
        adapter.Fill(apps)
        Assert.Equal(DataRowState.Added, local.RowState)
    End Sub

    <Fact>
    Public Sub FillByAppNameFindsTheAppsOfThatNameOnly()
        Dim name = NewName()
        AddApp(name, "First")
        AddApp(name, "Second")
        AddApp(NewName())
        Dim apps As New VelmeRioDataSet.VelmeRioTBLDataTable()
        Assert.Equal(2, adapter.FillByAppName(apps, name))
        Assert.All(apps.Rows.Cast(Of DataRow), Sub(app) Assert.Equal(name, CStr(app("AppName"))))

        Dim accented = "Éditeur " & NewName()
        AddApp(accented)
        ' The lowercase name still finds the row because text columns compare with the NOCASE
        ' collation, which ignores the case of É as well.
        Assert.Equal(1, adapter.FillByAppName(apps, accented.ToLowerInvariant()))
    End Sub

    <Fact>
    Public Sub FillByAppNameWithNoMatchOrNothingLeavesTheTableEmpty()
        Dim apps = Find(AddApp(NewName())("AppName"))
        ' The table held one row from Find; FillByAppName clears it before loading, so a miss
        ' leaves it empty.
        Assert.Equal(0, adapter.FillByAppName(apps, NewName()))
        Assert.Equal(0, apps.Rows.Count)
        adapter.Insert(Nothing, "Nameless", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' A row with NULL AppName exists, yet passing Nothing as the name finds no row.
        Assert.Equal(0, adapter.FillByAppName(apps, Nothing))
    End Sub

    <Fact>
    Public Sub InsertAddsTheAppWithANewTutorID()
        Dim before = AddApp(NewName())
        Dim name = NewName()
        ' 5000 characters is more than an nvarchar parameter of fixed size holds (4000), so the
        ' description travels as a long value.
        Dim description = New String("d"c, 5000)
        Assert.Equal(1, adapter.Insert(name, "Tools", "7", "Numbers", description, "https://example.org/app", "calc", "Spreadsheet", Nothing, Nothing, Nothing, Nothing, "https://example.org/sheet", Nothing, Nothing, Nothing, Nothing))
        Dim app = Find(name).Rows(0)
        Assert.True(CInt(app("TutorID")) > CInt(before("TutorID")))
        Assert.Equal("Numbers", CStr(app("AppChapterName")))
        Assert.Equal(description, CStr(app("AppDescription")))
        Assert.True(app.IsNull("SimularApp02"))
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheAppOnlyWhileTheOriginalsMatch()
        Dim app = AddApp(NewName())
        Assert.Equal(1, UpdateGroup(app, "Calculators"))
        ' The row no longer holds the original AppGroup Tools that app still carries, so nothing
        ' matches and 0 rows change.
        Assert.Equal(0, UpdateGroup(app, "Maths"))
        Dim current = Find(app("AppName")).Rows(0)
        Assert.Equal("Calculators", CStr(current("AppGroup")))

        ' This overload takes TutorID again as its last argument; the originals Calculators and 1
        ' are what the row now holds, so AppGroup and AppChapterNo both change.
        Assert.Equal(1, adapter.Update(Value(current, "AppName"), "Maths", "2", Value(current, "AppChapterName"), Value(current, "AppDescription"), Value(current, "AppLink"), Value(current, "AppSearchAnyWhere"), Value(current, "SimularApp01"), Nothing, Nothing, Nothing, Nothing, Value(current, "SimularLink01"), Nothing, Nothing, Nothing, Nothing,
                                      CInt(current("TutorID")), Value(current, "AppName"), "Calculators", "1", Value(current, "AppChapterName"), Value(current, "SimularApp01"), Nothing, Nothing, Nothing, Nothing, Value(current, "SimularLink01"), Nothing, Nothing, Nothing, Nothing, CInt(current("TutorID"))))
        current = Find(app("AppName")).Rows(0)
        Assert.Equal("Maths", CStr(current("AppGroup")))
        Assert.Equal("2", CStr(current("AppChapterNo")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheAppOnlyWhileTheOriginalsMatch()
        Dim app = AddApp(NewName())
        ' The group changes behind app's back, so app's originals are stale and its delete matches
        ' nothing.
        UpdateGroup(app, "Changed meanwhile")
        Assert.Equal(0, DeleteByOriginals(app))
        Dim current = Find(app("AppName")).Rows(0)
        Assert.Equal(1, DeleteByOriginals(current))
        Assert.Equal(0, Find(app("AppName")).Rows.Count)
    End Sub

    <Fact>
    Public Sub OriginalsMatchNullOnlyWithNull()
        Dim app = AddApp(NewName())
        ' The edits stay in memory and DeleteByOriginals passes them as originals; NULL against
        ' the stored Spreadsheet matches no row.
        app("SimularApp01") = DBNull.Value
        Assert.Equal(0, DeleteByOriginals(app))
        app("SimularApp01") = "Spreadsheet"
        ' Spreadsheet matches again, but Calculator against the stored NULL does not.
        app("SimularApp02") = "Calculator"
        Assert.Equal(0, DeleteByOriginals(app))
        app("SimularApp02") = DBNull.Value
        ' Both values equal the stored ones again, so the row is deleted.
        Assert.Equal(1, DeleteByOriginals(app))
    End Sub

    <Fact>
    Public Sub UpdateDataSetSavesNewChangedAndDeletedRows()
        Dim name = NewName()
        AddApp(name, "First")
        AddApp(name, "Second")
        Dim data As New VelmeRioDataSet()
        adapter.FillByAppName(data.VelmeRioTBL, name)
        data.VelmeRioTBL.Rows(0)("AppGroup") = "Changed"
        data.VelmeRioTBL.Rows(1).Delete()
        Dim added = data.VelmeRioTBL.Rows.Add(Nothing, name, "Added")
        ' The table gives a new row a temporary TutorID of -1 until the database assigns the real
        ' one, which Update writes back.
        Assert.Equal(-1, CInt(added("TutorID")))

        ' 3 counts the changed, the deleted and the added row.
        Assert.Equal(3, adapter.Update(data))
        Assert.True(CInt(added("TutorID")) > 0)
        Dim saved = Find(name)
        Assert.Equal("Added", CStr(saved.Rows.Find(added("TutorID"))("AppGroup")))
        ' Select with an empty filter and sort AppGroup gives the rows in group order; the deleted
        ' row is gone.
        Assert.Equal({"Added", "Changed"}, saved.Select("", "AppGroup").Select(Function(app) CStr(app("AppGroup"))))

        ' After Update the rows are Unchanged, so the copy sends only the one row edited in it.
        Dim copy = CType(data.Copy(), VelmeRioDataSet)
        copy.VelmeRioTBL.Rows.Find(added("TutorID"))("AppGroup") = "Copied"
        Assert.Equal(1, adapter.Update(copy))
        Assert.Equal("Copied", CStr(Find(name).Rows.Find(added("TutorID"))("AppGroup")))
    End Sub

    <Fact>
    Public Sub UpdateRowRowsAndTableSaveTheirChanges()
        Dim name = NewName()
        AddApp(name)
        AddApp(name)
        Dim apps = Find(name)
        apps.Rows(0)("AppChapterNo") = "2"
        ' Update(DataRow) saves that one row; Update(DataRow()) below saves each row given, here
        ' all rows from Select().
        Assert.Equal(1, adapter.Update(apps.Rows(0)))
        apps.Rows(0)("AppGroup") = "Rows"
        apps.Rows(1)("AppGroup") = "Rows"
        Assert.Equal(2, adapter.Update(apps.Select()))
        apps.Rows(1).Delete()
        Assert.Equal(1, adapter.Update(apps))

        Dim saved = Find(name)
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal("2", CStr(saved.Rows(0)("AppChapterNo")))
        Assert.Equal("Rows", CStr(saved.Rows(0)("AppGroup")))
    End Sub

    <Fact>
    Public Sub UpdateTableRaisesDBConcurrencyExceptionForARowChangedMeanwhile()
        Dim name = NewName()
        Dim apps = Find(AddApp(name)("AppName"))
        UpdateGroup(apps.Rows(0), "Meanwhile")
        apps.Rows(0)("AppGroup") = "Mine"
        ' The UPDATE's originals still hold Tools, so no row matches and Update raises
        ' DBConcurrencyException instead of returning 0.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(apps))
        ' RejectChanges drops the edit, yet the originals are still stale, so the delete fails the
        ' same way and Meanwhile survives.
        apps.Rows(0).RejectChanges()
        apps.Rows(0).Delete()
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(apps))
        Assert.Equal("Meanwhile", CStr(Find(name).Rows(0)("AppGroup")))
    End Sub

    <Fact>
    Public Sub TheConnectionComesFromTheVelmeRioConnectionStringSetting()
        Assert.Equal(VelmeRio.VelmeRioDataSetTableAdapters.My.MySettings.Default.VelmeRioConnectionString, adapter.Connection.ConnectionString)
        ' Nothing for every column but AppName still adds one row, so those columns accept NULL.
        Assert.Equal(1, adapter.Insert(NewName(), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub
End Class

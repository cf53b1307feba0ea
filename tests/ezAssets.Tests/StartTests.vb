Imports System.Data.SQLite

''' <summary>The start: data folder, database, Config row and the main window.</summary>
Public Class StartTests
    Inherits AppTest

    <Test>
    Public Sub FirstStartCreatesTheDatabaseAndShowsAnEmptyList()
        ' The base test has already started the app in DataDir, so the database, Config row and
        ' window exist without a call here.
        Assert.That(File.Exists(Path.Combine(DataDir, "ezAssets.db3")))
        Assert.That(Main.Visible)
        Assert.That(Main.DataGrid.Rows.Count, [Is].EqualTo(0))
        Assert.That(Main.dblRecords.Text, [Is].EqualTo("0"))
        Assert.That(Scalar("SELECT COUNT(*) FROM Config"), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub StartListsTheAssetsWithRecordsAndTotalCost()
        ' The total is 25.5 + 100 = 125.5, and the list is in description order: Desk, Lamp.
        AddAsset("Lamp", 25.5)
        AddAsset("Desk", 100)
        CloseApp()
        Start(DataDir)
        Assert.That(Listed(), [Is].EqualTo({"Desk", "Lamp"}))
        Assert.That(Main.dblRecords.Text, [Is].EqualTo("2"))
        Main.chkSum.Value = True
        Assert.That(Main.dblTotal.Text, [Is].EqualTo(FormatCurrency(125.5)))
        Assert.That(Main.DataGrid.Rows(0).Cells(0).Value, [Is].InstanceOf(Of Image))
        ' "ORDER BY" alone is invalid SQL. Close saves it, so the next start's load fails with the
        ' asset-loading error.
        gsOrderBy = "ORDER BY"
        Main.cmdClose.PerformClick()
        CloseApp()
        Dim said() As String = Message(Of ErrorBox)()
        Start(DataDir)
        Assert.That(said(0), Does.StartWith("Error occurred loading assets!"))
    End Sub

    <Test>
    Public Sub AnIniFileMovesTheStartToTheFolderItNames()
        Dim other As String = Path.Combine(DataDir, "moved")
        CloseApp()
        ' The ini holds the folder path and a line break. The start follows it and creates the
        ' database there.
        File.WriteAllText(Path.Combine(DataDir, "ezAssets.ini"), other & vbCrLf)
        Start(DataDir)
        Assert.That(gsAppData, [Is].EqualTo(other))
        Assert.That(File.Exists(Path.Combine(other, "ezAssets.db3")))
    End Sub

    <Test>
    Public Sub CloseKeepsPlaceThemeFilterAndSortAndDeletesReportFiles()
        ' A report-named file in the temp folder, which Close is expected to delete.
        Dim tmp As String = Path.Combine(Path.GetTempPath, "ezTtest.pdf")
        File.WriteAllText(tmp, "x")
        Main.SetBounds(100, 120, 900, 650)
        Main.cboThemes.SelectedIndex = Main.cboThemes.Items.Count - 1
        Dim theme As String = Main.cboThemes.Text
        gsFilter = "WHERE ast.RoomUID=1"
        Main.chkFilter.Value = True
        gsOrderBy = "ORDER BY Room COLLATE NOCASE DESC"
        Main.cmdClose.PerformClick()
        Assert.That(File.Exists(tmp), [Is].False)
        CloseApp()
        ' Cleared before the restart, so the values asserted afterwards must come from what Close
        ' saved.
        gsFilter = ""
        gsOrderBy = ""
        Start(DataDir)
        Assert.That(Main.Bounds, [Is].EqualTo(New Rectangle(100, 120, 900, 650)))
        Assert.That(Main.cboThemes.Text, [Is].EqualTo(theme))
        Assert.That(gsAppTheme, [Is].EqualTo(theme))
        Assert.That(Main.chkFilter.Value, [Is].True)
        Assert.That(gsFilter, [Is].EqualTo("WHERE ast.RoomUID=1"))
        Assert.That(gsOrderBy, [Is].EqualTo("ORDER BY Room COLLATE NOCASE DESC"))
    End Sub
End Class

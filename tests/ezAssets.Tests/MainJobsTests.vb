''' <summary>The jobs of the main window and its dialogs.</summary>
Public Class MainJobsTests
    Inherits AppTest

    ''' <summary>
    ''' Unlike WithAssetForm this does not close the form, so each fill ends with Save or cmdClose.
    ''' </summary>
    Private Sub WithFilter(ByVal fill As Action(Of frmFilter))
        WhenShown(Of frmFilter)(fill)
        Main.cmdFilter.PerformClick()
    End Sub

    <Test>
    Public Sub DeleteAskedYesRemovesTheAssetAndItsFilesNoKeepsIt()
        AddAsset("Chair", 10)
        AddAsset("Table", 20)
        ' The related file belongs to asset 1 (Chair), which is the current row when Delete is
        ' clicked.
        Exec("INSERT INTO RelatedFiles(AssetUID,Description) VALUES(1,'Receipt')")
        Main.LoadAssets()
        ' No keeps both assets.
        Answer(False)
        Main.cmdDelete.PerformClick()
        Assert.That(Listed(), [Is].EqualTo({"Chair", "Table"}))
        ' Yes removes Chair, and the RelatedFiles count of 0 below shows its file row goes with
        ' it.
        Dim said() As String = Answer(True)
        Main.cmdDelete.PerformClick()
        Assert.That(said(0), [Is].EqualTo("Delete selected Asset?"))
        Assert.That(Listed(), [Is].EqualTo({"Table"}))
        Assert.That(Scalar("SELECT COUNT(*) FROM RelatedFiles"), [Is].EqualTo(0))
        ' Delete on an emptied list with Yes queued. The test only requires that this raises
        ' nothing.
        Exec("DELETE FROM Assets")
        Main.LoadAssets()
        Answer(True)
        Main.cmdDelete.PerformClick()
    End Sub

    <Test>
    Public Sub FilterByDateRangeLocationAndRoomAndTheSwitch()
        Exec("INSERT INTO Locations(Description) VALUES('Home')")
        Exec("INSERT INTO Rooms(Description) VALUES('Den')")
        ' Old and New are in location 1 and room 1. Elsewhere has neither.
        AddAsset("Old", 1, "2010/05/05", 1, 1)
        AddAsset("New", 2, "2020/05/05", 1, 1)
        AddAsset("Elsewhere", 4, "2020/06/06")
        WithFilter(Sub(f)
                       ' The 2020 range drops Old (2010), leaving Elsewhere and New in description
                       ' order.
                       f.chkDateRange.Value = True
                       f.dtStart.Value = #1/1/2020#
                       f.dtEnd.Value = #12/31/2020#
                       f.Save.PerformClick()
                   End Sub)
        Assert.That(Listed(), [Is].EqualTo({"Elsewhere", "New"}))
        WithFilter(Sub(f)
                       ' The date range from the previous save is still set, so location plus room
                       ' plus dates leaves only New. Elsewhere has no location or room.
                       f.chkLocation.Value = True
                       f.chkRoom.Value = True
                       f.Save.PerformClick()
                   End Sub)
        Assert.That(Listed(), [Is].EqualTo({"New"}))
        Assert.That(Main.chkFilter.Value, [Is].True)
        ' Switching the filter off lists all three. Switching it back on reapplies the stored
        ' filter without opening the dialog.
        Main.chkFilter.Value = False
        Assert.That(Listed(), [Is].EqualTo({"Elsewhere", "New", "Old"}))
        Main.chkFilter.Value = True
        Assert.That(Listed(), [Is].EqualTo({"New"}))
        WithFilter(Sub(f)
                       ' Only the location condition is left, and both Old and New are in location
                       ' 1.
                       f.chkDateRange.Value = False
                       f.chkRoom.Value = False
                       f.Save.PerformClick()
                   End Sub)
        Assert.That(Listed(), [Is].EqualTo({"New", "Old"}))
    End Sub

    <Test>
    Public Sub FilterClearAndCloseTurnTheSwitchOff()
        AddAsset("Old", 1, "2010/05/05")
        AddAsset("New", 2, "2020/05/05")
        ' gsFilter is set as raw SQL. The dialog is expected to read the date range back from it,
        ' as the asserts inside fill check.
        gsFilter = "WHERE (PurchaseDate >= '2020/01/01' AND PurchaseDate <= '2020/12/31')"
        Main.chkFilter.Value = True
        Assert.That(Listed(), [Is].EqualTo({"New"}))
        WithFilter(Sub(f)
                       Assert.That(f.chkDateRange.Value, [Is].True)
                       Assert.That(f.dtStart.Value, [Is].EqualTo(#1/1/2020#))
                       f.chkClear.PerformClick()
                       f.cmdClose.PerformClick()
                   End Sub)
        Assert.That(Main.chkFilter.Value, [Is].False)
        Assert.That(Listed(), [Is].EqualTo({"New", "Old"}))
    End Sub

    <Test>
    Public Sub FilterRefusesAnEndDateBeforeTheStart()
        Exec("INSERT INTO Rooms(Description) VALUES('Den')")
        ' A filter already in force, which must survive the refused save unchanged.
        gsFilter = "WHERE ast.RoomUID=1"
        Dim said() As String = Message(Of ErrorBox)()
        WithFilter(Sub(f)
                       f.chkDateRange.Value = True
                       f.dtStart.Value = #5/5/2020#
                       ' End is one day before start. Save shows "Invalid dates!", keeps the form
                       ' open and leaves gsFilter as it was.
                       f.dtEnd.Value = #5/4/2020#
                       f.Save.PerformClick()
                       Assert.That(f.Visible, [Is].True)
                       f.cmdClose.PerformClick()
                   End Sub)
        Assert.That(said(0), [Is].EqualTo("Invalid dates!"))
        Assert.That(gsFilter, [Is].EqualTo("WHERE ast.RoomUID=1"))
    End Sub

    <Test>
    Public Sub SortOrdersByTheChosenFieldsAndDirections()
        Exec("INSERT INTO Rooms(Description) VALUES('Attic')")
        Exec("INSERT INTO Rooms(Description) VALUES('Basement')")
        AddAsset("Apple", 1, iRoom:=2)
        AddAsset("Berry", 2, iRoom:=1)
        AddAsset("Cherry", 3, iRoom:=2)
        WhenShown(Of frmSort)(Sub(f)
                                  ' The moves take item 2 up to 0, down to 1 and up to 0 again.
                                  ' The result is the Room, Description, Location order that the
                                  ' ORDER BY assertion expects.
                                  f.ListBox1.SelectedIndex = 2
                                  f.btnUp.PerformClick()
                                  f.btnUp.PerformClick()
                                  f.btnDown.PerformClick()
                                  f.btnUp.PerformClick()
                                  ' Each field has its own pair of radios, so checking RoomD
                                  ' clears RoomA.
                                  f.radRoomD.Checked = True
                                  f.radDescriptionD.Checked = True
                                  Assert.That(f.radRoomA.Checked, [Is].False)
                                  f.cmdSort.PerformClick()
                                  f.cmdClose.PerformClick()
                              End Sub)
        Main.cmdSort.PerformClick()
        Assert.That(gsOrderBy, [Is].EqualTo("ORDER BY Room COLLATE NOCASE DESC,ast.Description COLLATE NOCASE DESC,Location COLLATE NOCASE ASC"))
        ' Attic is room 1 and Basement is room 2. Room DESC puts Basement (Apple, Cherry) first,
        ' and Description DESC inside it gives Cherry, Apple, then Berry from Attic.
        Assert.That(Listed(), [Is].EqualTo({"Cherry", "Apple", "Berry"}))
    End Sub

    <Test>
    Public Sub ResetRestoresColumnsAndSort()
        AddAsset("Apple", 1)
        AddAsset("Berry", 2)
        ' A DESC order set directly, which Refresh must put back to ASC.
        gsOrderBy = "ORDER BY ast.Description COLLATE NOCASE DESC"
        Main.LoadAssets()
        ' Column order and widths are changed so Refresh can be shown to restore Room to display
        ' index 3 and Cost to width 70, with all 15 columns present.
        Main.DataGrid.Columns("Room").DisplayIndex = 2
        Main.DataGrid.Columns("Notes").Width = 500
        Main.DataGrid.Columns("Cost").Width = 300
        Main.cmdRefresh.PerformClick()
        Assert.That(Main.DataGrid.Columns("Room").DisplayIndex, [Is].EqualTo(3))
        Assert.That(Main.DataGrid.Columns("Cost").Width, [Is].EqualTo(70))
        Assert.That(Main.DataGrid.Columns.Count, [Is].EqualTo(15))
        Assert.That(gsOrderBy, [Is].EqualTo("ORDER BY ast.Description COLLATE NOCASE ASC"))
        Assert.That(Listed(), [Is].EqualTo({"Apple", "Berry"}))
    End Sub

    <Test>
    Public Sub HeaderSortKeepsPhotosWithTheirRowsAndTheTotal()
        AddAsset("Apple", 30)
        AddAsset("Berry", 10)
        AddAsset("Cherry", 20)
        Main.LoadAssets()
        Main.chkSum.Value = True
        Dim total As String = Main.dblTotal.Text
        ' This sorts the grid itself rather than reloading through SQL.
        Main.DataGrid.Sort(Main.DataGrid.Columns("Cost"), System.ComponentModel.ListSortDirection.Ascending)
        Assert.That(Listed(), [Is].EqualTo({"Berry", "Cherry", "Apple"}))
        For Each r As DataGridViewRow In Main.DataGrid.Rows
            ' The test expects each thumbnail's top-left red value to equal its row's cost (10,
            ' 20, 30). That holds only if the images moved with their rows.
            Assert.That(CType(r.Cells(0).Value, Bitmap).GetPixel(0, 0).R, [Is].EqualTo(CInt(r.Cells("Cost").Value)))
        Next
        Main.chkSum.Value = False
        Assert.That(Main.dblTotal.Text, [Is].EqualTo(""))
        Main.chkSum.Value = True
        Assert.That(Main.dblTotal.Text, [Is].EqualTo(total))
        ' 30 + 10 + 20 = 60. Turning the sum off blanks the total, and turning it on again
        ' restores it.
        Assert.That(total, [Is].EqualTo(FormatCurrency(60)))
    End Sub

    <Test>
    Public Sub LocationsNewSaveSelectDefaultAndDelete()
        Main.TC.SelectedTab = Main.tabUtils
        Main.cmdAddLocation.PerformClick()
        Main.txtDescription.Text = "Home"
        Main.txtCity.Text = "Springfield"
        Main.cmdSaveLocation.PerformClick()
        Main.cmdAddLocation.PerformClick()
        Main.txtDescription.Text = "Cabin"
        Main.chkDefault.Checked = True
        Main.cmdSaveLocation.PerformClick()
        Assert.That(Scalar("SELECT COUNT(*) FROM Locations"), [Is].EqualTo(2))
        ' The combo is in description order: Cabin at 0, Home at 1, so index 1 loads Home and its
        ' city.
        Main.cboLocations.SelectedIndex = 1
        Assert.That(Main.txtCity.Text, [Is].EqualTo("Springfield"))
        Main.txtDescription.Text = "House"
        Main.chkDefault.Checked = True
        ' Renaming Home to House and making it default leaves one default row, and Config and
        ' giDefaultLocUID both point to UID 1.
        Main.cmdSaveLocation.PerformClick()
        Assert.That(Scalar("SELECT COUNT(*) FROM Locations WHERE IsDefault=1"), [Is].EqualTo(1))
        Assert.That(Scalar("SELECT DefaultLocUID FROM Config"), [Is].EqualTo(1))
        Assert.That(Scalar("SELECT Description FROM Locations WHERE LocationUID=1"), [Is].EqualTo("House"))
        Assert.That(giDefaultLocUID, [Is].EqualTo(1))
        WhenShown(Of frmAsset)(Sub(f)
                                   Assert.That(f.cboLocation.Text, [Is].EqualTo("House"))
                                   f.Close()
                               End Sub)
        Main.cmdNew.PerformClick()
        ' Index 0 is Cabin, which is deleted, leaving House as the only and shown entry.
        Main.cboLocations.SelectedIndex = 0
        Answer(True)
        Main.cmdDeleteLocation.PerformClick()
        Assert.That(Main.cboLocations.Items.Count, [Is].EqualTo(1))
        Assert.That(Main.cboLocations.Text, [Is].EqualTo("House"))
    End Sub

    <Test>
    Public Sub RoomsNewRenameBlankAndDelete()
        Main.TC.SelectedTab = Main.tabUtils
        Main.cmdAddRoom.PerformClick()
        Main.txtRoom.Text = "Den"
        Main.cmdSaveRoom.PerformClick()
        Main.cmdAddRoom.PerformClick()
        Main.txtRoom.Text = "Attic"
        Main.cmdSaveRoom.PerformClick()
        ' Location new mode is entered here, in the middle of the room edits.
        Main.cmdAddLocation.PerformClick()
        ' Rooms are in description order: Attic at 0, Den at 1. Den, which is RoomUID 1, is
        ' renamed Study.
        Main.cboRooms.SelectedIndex = 1
        Main.txtRoom.Text = "Study"
        Main.cmdSaveRoom.PerformClick()
        Assert.That(Scalar("SELECT Description FROM Rooms WHERE RoomUID=1"), [Is].EqualTo("Study"))
        Assert.That(Scalar("SELECT COUNT(*) FROM Rooms"), [Is].EqualTo(2))
        ' Saving the location adds one row, so the room saves in between did not disturb location
        ' new mode.
        Main.txtDescription.Text = "Home"
        Main.cmdSaveLocation.PerformClick()
        Assert.That(Scalar("SELECT COUNT(*) FROM Locations"), [Is].EqualTo(1))
        Dim said() As String = Message(Of ErrorBox)()
        Main.txtRoom.Text = " "
        Main.cmdSaveRoom.PerformClick()
        Assert.That(said(0), [Is].EqualTo("Room description cannot be blank!"))
        ' Index 0 is Attic, which is deleted, leaving Study.
        Main.cboRooms.SelectedIndex = 0
        Answer(True)
        Main.cmdDeleteRoom.PerformClick()
        Assert.That(Main.cboRooms.Items.Count, [Is].EqualTo(1))
        Assert.That(Main.cboRooms.Text, [Is].EqualTo("Study"))
    End Sub

    <Test>
    Public Sub ThemeRecoloursTheWindow()
        Main.TC.SelectedTab = Main.tabUtils
        ' The last theme in the list is picked. The static MetroColorGeneratorParameters, the
        ' style manager, a button's fore colour and gsAppTheme must all follow it.
        Main.cboThemes.SelectedIndex = Main.cboThemes.Items.Count - 1
        Dim theme = DevComponents.DotNetBar.StyleManager.MetroColorGeneratorParameters
        Assert.That(theme.ThemeName, [Is].EqualTo(Main.cboThemes.Text))
        Assert.That(Main.StyleManager1.MetroColorParameters.BaseColor, [Is].EqualTo(theme.BaseColor))
        Assert.That(Main.cmdSaveLocation.ForeColor, [Is].EqualTo(theme.BaseColor))
        Assert.That(gsAppTheme, [Is].EqualTo(theme.ThemeName))
    End Sub

    <Test>
    Public Sub BackupBrowsesCopiesAsksBeforeOverwriteAndNeedsAPath()
        Dim bak As String = Path.Combine(DataDir, "copy.bak")
        Main.TC.SelectedTab = Main.tabUtils
        ChooseFile(bak)
        ' Box button 0 browses for the target, and button 1 copies the database byte for byte.
        ClickBoxButton(Main.txtBackup, 0)
        Assert.That(Main.txtBackup.Text, [Is].EqualTo(bak))
        ClickBoxButton(Main.txtBackup, 1)
        Assert.That(File.ReadAllBytes(bak), [Is].EqualTo(File.ReadAllBytes(Path.Combine(DataDir, "ezAssets.db3"))))
        File.WriteAllText(bak, "old")
        ' The file already exists, so the copy asks first. No leaves "old" in place.
        Dim said() As String = Answer(False)
        ClickBoxButton(Main.txtBackup, 1)
        Assert.That(said(0), [Is].EqualTo("Overwrite existing file?"))
        Assert.That(File.ReadAllText(bak), [Is].EqualTo("old"))
        ' An empty path gives an Alert, not an ErrorBox.
        Main.txtBackup.Text = ""
        said = Message(Of Alert)()
        ClickBoxButton(Main.txtBackup, 1)
        Assert.That(said(0), [Is].EqualTo("Please select a drive/device first!"))
    End Sub

    <Test>
    Public Sub RestoreReplacesTheDatabaseFromABackup()
        AddAsset("Kept", 1)
        Dim bak As String = Path.Combine(DataDir, "copy.bak")
        ' The backup is taken while Kept exists, and the live table is then emptied.
        File.Copy(Path.Combine(DataDir, "ezAssets.db3"), bak)
        Exec("DELETE FROM Assets")
        Main.LoadAssets()
        Main.TC.SelectedTab = Main.tabUtils
        Dim said() As String = Message(Of ErrorBox)()
        ClickBoxButton(Main.txtRestore, 1)
        Assert.That(said(0), [Is].EqualTo("No backup file selected!"))
        ' The file is missing. Even with Yes queued, the restore reports a read error and the
        ' database keeps its 0 assets.
        Main.txtRestore.Text = Path.Combine(DataDir, "missing.bak")
        Answer(True)
        said = Message(Of ErrorBox)()
        ClickBoxButton(Main.txtRestore, 1)
        Assert.That(said(0), [Is].EqualTo("Could not read backup file!"))
        Assert.That(Scalar("SELECT COUNT(*) FROM Assets"), [Is].EqualTo(0))
        Main.txtRestore.Text = bak
        Answer(True)
        said = Message(Of Alert)()
        ClickBoxButton(Main.txtRestore, 1)
        Assert.That(said(0), [Is].EqualTo("Database restored from backup."))
        Assert.That(Listed(), [Is].EqualTo({"Kept"}))
    End Sub

    <Test>
    Public Sub MoveTakesTheDatabaseToAnotherFolderForThisAndTheNextStart()
        AddAsset("Chair", 1)
        Dim target As String = Path.Combine(DataDir, "elsewhere")
        Directory.CreateDirectory(target)
        Main.TC.SelectedTab = Main.tabUtils
        Main.txtNewPath.Text = ""
        Dim said() As String = Message(Of ErrorBox)()
        Main.cmdMove.PerformClick()
        Assert.That(said(0), [Is].EqualTo("No new location selected!"))
        ' The folder does not exist, so the move fails and the data stays where it is.
        Main.txtNewPath.Text = Path.Combine(DataDir, "missing")
        said = Message(Of ErrorBox)()
        Main.cmdMove.PerformClick()
        Assert.That(said(0), [Is].EqualTo("Error occurred moving database file!"))
        Assert.That(Scalar("SELECT COUNT(*) FROM Assets"), [Is].EqualTo(1))
        Main.txtNewPath.Text = target
        said = Message(Of Alert)()
        Main.cmdMove.PerformClick()
        Assert.That(said(0), [Is].EqualTo("Database location changed."))
        ' The file is moved, not copied: it exists in the target and is gone from DataDir.
        Assert.That(File.Exists(Path.Combine(target, "ezAssets.db3")))
        Assert.That(File.Exists(Path.Combine(DataDir, "ezAssets.db3")), [Is].False)
        Assert.That(Listed(), [Is].EqualTo({"Chair"}))
        CloseApp()
        ' A restart from DataDir lands in the target, so the move is remembered outside the moved
        ' database.
        Start(DataDir)
        Assert.That(gsAppData, [Is].EqualTo(target))
        Assert.That(Listed(), [Is].EqualTo({"Chair"}))
        Dim second As String = Path.Combine(DataDir, "second")
        Directory.CreateDirectory(second)
        Main.TC.SelectedTab = Main.tabUtils
        Main.txtNewPath.Text = second
        ' Swallows the success Alert so it does not stop the second move.
        Message(Of Alert)()
        Main.cmdMove.PerformClick()
        CloseApp()
        Start(DataDir)
        ' A move made after a redirected start is remembered as well.
        Assert.That(gsAppData, [Is].EqualTo(second))
        Assert.That(Listed(), [Is].EqualTo({"Chair"}))
    End Sub

    <Test>
    Public Sub MoveToAFolderWithADatabaseAsksToUseIt()
        Dim target As String = Path.Combine(DataDir, "other")
        Directory.CreateDirectory(target)
        ' The copy is taken before OnlyHere is added, so the target database has no assets.
        File.Copy(Path.Combine(DataDir, "ezAssets.db3"), Path.Combine(target, "ezAssets.db3"))
        AddAsset("OnlyHere", 1)
        Main.TC.SelectedTab = Main.tabUtils
        Main.txtNewPath.Text = target
        Dim said() As String = Answer(False)
        Main.cmdMove.PerformClick()
        ' No answers the question and puts the path box back to the current data folder.
        Assert.That(said(0), Does.StartWith("ezAssets database already exists"))
        Assert.That(Main.txtNewPath.Text, [Is].EqualTo(DataDir))
        Answer(True)
        Message(Of Alert)()
        Main.txtNewPath.Text = target
        Main.cmdMove.PerformClick()
        Assert.That(gsAppData, [Is].EqualTo(target))
        ' Yes switches to the existing database, whose list is empty. The old file stays in
        ' DataDir.
        Assert.That(Listed(), [Is].Empty)
        Assert.That(File.Exists(Path.Combine(DataDir, "ezAssets.db3")))
    End Sub
End Class

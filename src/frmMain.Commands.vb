' Handles the main form's commands: editing, deleting, filtering and sorting assets, keeping the
' location and room lists, backing up and restoring the database file, and printing. Most handlers
' run SQL on the shared connection cnl and then call LoadAssets, LoadLocs or LoadRooms, so the
' views adv, ldv and rdv stay in the same row order as the grid and combo boxes that index into
' them. Location and room editing share the mode flags bIsNew and bIsNewRoom: the Add buttons set
' them, and a successful save clears them, so the first Save after Add inserts and later saves
' update the selected combo item. The message helpers each open a modal dialog centered on the
' form and return only after it closes. Restore needs a fixed order: check the backup, close and
' release the connection, replace the file, then reopen.
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports System.Data.SQLite
Partial Public Class frmMain
    Inherits MetroForm

    ''' <summary>
    ''' Sets the style manager's base color on every ButtonX placed directly on the four panels,
    ''' then on the named text-box buttons, switches and tabs. Buttons nested inside other
    ''' containers are not reached, because only each panel's own Controls collection is read. An
    ''' exception stops the recoloring silently, so controls after the failing one keep their old
    ''' color.
    ''' </summary>
    Private Sub SetBtnColors()
        'Color the buttons on the various panels
        Try
            Dim tx As Control
            Dim btn As ButtonX
            For Each tx In PanelAssets.Controls
                If TypeOf (tx) Is ButtonX Then
                    ' The assignment from Control to ButtonX relies on the TypeOf check just above
                    ' to hold the right type.
                    btn = tx
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each tx In PanelReports.Controls
                If TypeOf (tx) Is ButtonX Then
                    btn = tx
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each tx In PanelLocations.Controls
                If TypeOf (tx) Is ButtonX Then
                    btn = tx
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each tx In PanelRooms.Controls
                If TypeOf (tx) Is ButtonX Then
                    btn = tx
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            'Colorize the tab items icons
            'Main Tab buttons
            txtBackup.ButtonCustom.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtBackup.ButtonCustom2.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtRestore.ButtonCustom.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtRestore.ButtonCustom2.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            chkFilter.OffBackColor = StyleManager1.MetroColorParameters.BaseColor
            tabAssets.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabReports.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabUtils.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabHelp.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            chkSum.OffBackColor = StyleManager1.MetroColorParameters.BaseColor
            txtNewPath.ButtonCustom.SymbolColor = StyleManager1.MetroColorParameters.BaseColor

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ShowDialog blocks, so callers that reload after Saved do so only once the message is
    ''' dismissed.
    ''' </summary>
    Sub Saved()
        'Show saved message
        Dim frm As New FlashMsg
        frm.StartPosition = FormStartPosition.CenterParent
        frm.sMsg = "Saved..."
        frm.ShowDialog()
    End Sub
    '***************************************************************
    Sub ErrorMsg(ByVal sMsg As String)
        'Show an error msg
        Dim frm As New ErrorBox
        With frm
            .lblMsg.Text = sMsg
            .StartPosition = FormStartPosition.CenterParent
            .ShowDialog()
        End With
    End Sub
    Sub InfoBox(ByVal sMsg As String)
        'Show an Info msg
        Dim frm As New Alert
        frm.lblMsg.Text = sMsg
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' The answer is read from bYes after the modal dialog closes; bCaution is set to False for
    ''' these ordinary questions.
    ''' </summary>
    Function YesNo(ByVal sPrompt As String) As Boolean
        'Ask a Yes/ No question
        Dim frm As New Question
        frm.lblMsg.Text = sPrompt
        frm.StartPosition = FormStartPosition.CenterParent
        frm.bCaution = False
        frm.ShowDialog()
        Return frm.bYes
    End Function
    Sub AlertMsg(ByVal sMsg As String)
        'Show an alert msg
        Dim frm As New Alert
        With frm
            .lblMsg.Text = sMsg
            .StartPosition = FormStartPosition.CenterParent
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Runs for both the Edit button and a double-click on the grid. It relies on grid row N being
    ''' row N of adv.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click, DataGrid.DoubleClick
        'Edit the current asset
        'Make sure we open the current row
        Dim frm As New frmAsset
        ' With no current row (for example an empty grid) nothing happens; the unused frmAsset
        ' instance is simply dropped.
        If DataGrid.CurrentRow Is Nothing Then Exit Sub
        'Get the control id for the current row
        iCurrentAssetUID = adv(DataGrid.CurrentRow.Index)("AssetUID")
        Try
            With frm
                .bIsNew = False
                ' The edit form gets the same view and the row index, so it reads and writes that
                ' exact row of adv.
                .adv = adv
                .lRowNo = DataGrid.CurrentRow.Index
                .ShowDialog()
            End With
            ' Reloads after the dialog closes whether or not anything was changed.
            LoadAssets()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilter.Click
        'Show the filter options form
        frmFilter.ShowDialog()
        ' Reloads so the filter chosen in the dialog is applied to the grid.
        LoadAssets()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        'Delete the currently selected asset
        If DataGrid.CurrentRow Is Nothing Then Exit Sub
        If YesNo("Delete selected Asset?") Then
            Dim cmd As New SQLiteCommand
            With cmd
                'Get the asset id
                iCurrentAssetUID = adv(DataGrid.CurrentRow.Index)("AssetUID")
                Try
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        ' Deletes by the id of the current row. The same command object is reused
                        ' below, with only CommandText changed, to remove the asset's related-file
                        ' rows. If the first delete throws, the second is skipped and the error is
                        ' swallowed.
                        .CommandText = "DELETE FROM Assets WHERE AssetUID=" & adv(DataGrid.CurrentRow.Index)("AssetUID").ToString
                        .ExecuteNonQuery()
                    End With

                    'Also delete from related file table
                    With cmd
                        .CommandText = "DELETE FROM RelatedFiles WHERE AssetUID=" & adv(DataGrid.CurrentRow.Index)("AssetUID").ToString
                        .ExecuteNonQuery()
                    End With
                    'Refresh the dataset
                    LoadAssets()

                Catch

                End Try
            End With
        End If

    End Sub

    Private Sub cmdSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSort.Click
        'Show the frmSort form tp re-arrange column order
        frmSort.ShowDialog()
        ' Reloads so the order chosen in the sort dialog takes effect.
        LoadAssets()
    End Sub

    Private Sub cmdAddLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddLocation.Click
        'Add a new location
        bIsNew = True
        txtDescription.Text = ""
        txtAdd1.Text = ""
        txtAdd2.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtZip.Text = ""
        txtPhone.Text = ""
        txtDescription.Focus()
    End Sub

    Private Sub cmdSaveLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveLocation.Click
        Dim cmd As New SQLiteCommand
        Dim iNewRow As Integer
        Dim sSQL As String
        ' A blank description saves nothing and shows no message.
        If txtDescription.Text <> "" Then
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
            End With
            If chkDefault.Checked Then
                'Reset all oter default locations
                With cmd
                    ' Clears IsDefault on every location before the save, so afterwards only the
                    ' saved row can carry IsDefault=1. This statement sits outside the Try, so a
                    ' failure here is not caught below.
                    .CommandText = "UPDATE Locations SET IsDefault=0"
                    .ExecuteNonQuery()
                End With
            End If
            'Save or create a new location
            With cmd
                If bIsNew Then
                    sSQL = "Insert Into Locations(Description,Address1,Address2,City,State,ZipCode,Phone,IsDeleted,IsDefault)"
                    ' The ? markers bind by position, so the AddWithValue calls below must follow
                    ' the column order exactly.
                    sSQL = sSQL & "Values (?,?,?,?,?,?,?,?,? )"
                Else
                    ' The update has eight markers with LocationUID last; IsDeleted is left
                    ' unchanged.
                    sSQL = "UPDATE Locations " & vbCrLf & "SET Description=?," & _
                            vbCrLf & "Address1=?," & vbCrLf & "Address2=?," & _
                            vbCrLf & "City=?," & vbCrLf & "State=?," & _
                            vbCrLf & "ZipCode=?," & vbCrLf & "Phone=?," & _
                            vbCrLf & "IsDefault=?" & vbCrLf & "WHERE LocationUID=?"
                End If
                Try
                    .CommandText = sSQL
                    If bIsNew Then
                        With cmd.Parameters
                            ' Single quotes are stripped from every text field, so "Joe's Shop" is
                            ' stored as "Joes Shop".
                            .AddWithValue("Description", txtDescription.Text.Replace("'", ""))
                            .AddWithValue("Address1", txtAdd1.Text.Replace("'", ""))
                            .AddWithValue("Address2", txtAdd2.Text.Replace("'", ""))
                            .AddWithValue("City", txtCity.Text.Replace("'", ""))
                            .AddWithValue("State", txtState.Text.Replace("'", ""))
                            .AddWithValue("ZipCode", txtZip.Text.Replace("'", ""))
                            .AddWithValue("Phone", txtPhone.Text.Replace("'", ""))
                            .AddWithValue("IsDeleted", 0)
                            ' IIf yields 1 or 0 for the checkbox, matching the integer flag stored
                            ' in IsDefault.
                            .AddWithValue("IsDefault", IIf(chkDefault.Checked, 1, 0))
                        End With
                    Else
                        With cmd.Parameters
                            .AddWithValue("Description", txtDescription.Text.Replace("'", ""))
                            .AddWithValue("Address1", txtAdd1.Text.Replace("'", ""))
                            .AddWithValue("Address2", txtAdd2.Text.Replace("'", ""))
                            .AddWithValue("City", txtCity.Text.Replace("'", ""))
                            .AddWithValue("State", txtState.Text.Replace("'", ""))
                            .AddWithValue("ZipCode", txtZip.Text.Replace("'", ""))
                            .AddWithValue("Phone", txtPhone.Text.Replace("'", ""))
                            .AddWithValue("IsDefault", IIf(chkDefault.Checked, 1, 0))
                            ' The key comes from the combo's selected value. If nothing is
                            ' selected this throws, and the Catch shows the error message.
                            .AddWithValue("LocationUID", cboLocations.SelectedValue.ToString())
                        End With
                    End If
                    .ExecuteNonQuery()
                    If bIsNew Then
                        'Get the newly added item row
                        With cmd
                            ' last_insert_rowid on the same connection returns the id of the row
                            ' just inserted. It must run before any other insert on cnl.
                            .CommandText = "SELECT last_insert_rowid()"
                            iNewRow = CInt(cmd.ExecuteScalar)
                        End With
                    Else
                        ' SelectedValue is converted implicitly to Integer here.
                        iNewRow = cboLocations.SelectedValue
                    End If
                    If chkDefault.Checked Then
                        'Update the app config table so we know which location is default for this db
                        With cmd
                            ' Keeps the Config table and the global giDefaultLocUID in step. For
                            ' example, a new default location given row id 7 sets DefaultLocUID=7
                            ' and giDefaultLocUID=7.
                            .CommandText = "UPDATE Config SET DefaultLocUID=" & iNewRow.ToString
                            .ExecuteNonQuery()
                        End With
                        giDefaultLocUID = iNewRow
                    End If
                    'Show  sasvedd msg
                    Saved()
                    ' Back to update mode, so later Save clicks change the location selected in
                    ' the combo instead of adding another.
                    bIsNew = False
                    LoadLocs()
                Catch ex As Exception
                    ErrorMsg("Error occurred saving location!")
                End Try
            End With
        End If

    End Sub
    ''' <summary>
    ''' Builds a fresh DataSet on each call. Soft-deleted rows are left out and descriptions are
    ''' sorted without regard to case. cboLocations_SelectedIndexChanged indexes ldv by
    ''' SelectedIndex, which works because the combo is bound to this same view in the same order.
    ''' </summary>
    Private Sub LoadLocs()
        'Load the locations
        Dim da As SQLiteDataAdapter = Nothing
        Dim ds As New DataSet
        Try
            da = New SQLiteDataAdapter("SELECT * FROM Locations WHERE IsDeleted=0 ORDER BY Description COLLATE NOCASE ASC", cnl)
            da.Fill(ds, "Locations")
            ldv = ds.Tables(0).DefaultView
            'Show the locations in the combo box
            With Me.cboLocations
                .DataSource = ldv
                .DisplayMember = "Description"
                .ValueMember = "LocationUID"

            End With
        Catch

        End Try
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Works like LoadLocs for rooms: cboRooms is bound to rdv, showing Description and carrying
    ''' RoomUID as its value.
    ''' </summary>
    Private Sub LoadRooms()
        'Load the rooms
        Dim da As SQLiteDataAdapter = Nothing
        Dim ds As New DataSet
        Try
            da = New SQLiteDataAdapter("SELECT * FROM Rooms WHERE IsDeleted=0 ORDER BY Description COLLATE NOCASE ASC", cnl)
            da.Fill(ds, "Rooms")
            rdv = ds.Tables(0).DefaultView
            'Show the rooms in the combo box
            With Me.cboRooms
                .DataSource = rdv
                .DisplayMember = "Description"
                .ValueMember = "RoomUID"
            End With
        Catch

        End Try
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the selected row of ldv into the edit fields. Setting DataSource also raises this
    ''' event, and an index of -1 or a null column throws. The empty Catch then leaves the remaining
    ''' fields as they were.
    ''' </summary>
    Private Sub cboLocations_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocations.SelectedIndexChanged
        'Show the user the details of this location
        Try
            txtDescription.Text = ldv(cboLocations.SelectedIndex)("Description")
            txtAdd1.Text = ldv(cboLocations.SelectedIndex)("Address1")
            txtAdd2.Text = ldv(cboLocations.SelectedIndex)("Address2")
            txtCity.Text = ldv(cboLocations.SelectedIndex)("City")
            txtState.Text = ldv(cboLocations.SelectedIndex)("State")
            txtZip.Text = ldv(cboLocations.SelectedIndex)("ZipCode")
            txtPhone.Text = ldv(cboLocations.SelectedIndex)("Phone")
            ' A nonzero IsDefault counts as True.
            If (ldv(cboLocations.SelectedIndex)("IsDefault")) Then
                chkDefault.Checked = True
            Else
                chkDefault.Checked = False
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub cmdDeleteLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteLocation.Click
        'Delete a location
        If YesNo("Delete selected location?") Then
            Dim cmd As New SQLiteCommand
            With cmd
                Try
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        ' A soft delete: the row stays in the table with IsDeleted=1, and LoadLocs
                        ' then hides it.
                        .CommandText = "UPDATE Locations SET IsDeleted=1 WHERE LocationUID=" & cboLocations.SelectedValue.ToString()
                        .ExecuteNonQuery()
                    End With
                    LoadLocs()

                Catch

                End Try
            End With
        End If
    End Sub

    Private Sub cmdAddRoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRoom.Click
        'Add a new room
        bIsNewRoom = True
        txtRoom.Text = ""
        txtRoom.Focus()
    End Sub

    Private Sub cmdDeleteRoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteRoom.Click
        'Delete a room
        If YesNo("Delete selected room?") Then
            Dim cmd As New SQLiteCommand
            With cmd
                Try
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        ' A soft delete like the one for locations; LoadRooms stops listing the
                        ' row.
                        .CommandText = "UPDATE Rooms SET IsDeleted=1 WHERE RoomUID=" & cboRooms.SelectedValue.ToString()
                        .ExecuteNonQuery()
                    End With
                    LoadRooms()
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub cmdSaveRoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveRoom.Click
        Dim cmd As New SQLiteCommand
        Dim sSQL As String
        ' Trim means a description of only spaces is rejected with the message below.
        If txtRoom.Text.Trim <> "" Then
            'Save or add a new room
            With cmd
                If bIsNewRoom Then
                    ' The insert has one marker, for Description. The update has two, bound in
                    ' order: Description, then RoomUID.
                    sSQL = "INSERT INTO Rooms(Description,IsDeleted) VALUES(?,0)"
                Else
                    sSQL = "UPDATE Rooms SET Description=? WHERE RoomUID=?"
                End If
                Try
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        .CommandText = sSQL
                        .Parameters.AddWithValue("Description", txtRoom.Text.Replace("'", ""))
                        If Not bIsNewRoom Then
                            .Parameters.AddWithValue("RoomUID", cboRooms.SelectedValue.ToString())
                        End If
                        .ExecuteNonQuery()
                    End With
                    ' Back to update mode once the row is written; a failed save leaves the flag
                    ' unchanged because the Catch skips this line.
                    bIsNewRoom = False
                    Saved()
                    LoadRooms()
                Catch ex As Exception
                End Try
            End With
        Else
            ErrorMsg("Room description cannot be blank!")
        End If

    End Sub

    Private Sub cboRooms_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRooms.SelectedIndexChanged
        Try
            ' The combo's text is the selected room's Description, so this loads it for editing.
            txtRoom.Text = cboRooms.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkFilter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilter.ValueChanged
        'Reload the data wth the selected filter ( or none at all)
        If gsFilter.Trim = "" Then
            cmdFilter_Click(Nothing, Nothing)
        End If
        LoadAssets()
    End Sub

    Private Sub cmdBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackup.ButtonCustom2Click
        'Backup the database
        Dim bCopy As Boolean = True
        Dim sSourcePath As String
        Dim sDestinationPath As String
        ' The source is always the fixed database file under gsAppData; the destination comes from
        ' the text box.
        sSourcePath = gsAppData & "\ezAssets.db3"
        If txtBackup.Text <> "" Then
            sDestinationPath = txtBackup.Text
            If File.Exists(sDestinationPath) Then
                'If the file already exists, ask to overwrite it;
                bCopy = YesNo("Overwrite existing file?")
                If bCopy Then
                    ' The old file is deleted first because File.Copy without the overwrite flag
                    ' throws when the destination already exists.
                    File.Delete(sDestinationPath)
                End If
            End If
            If File.Exists(gsAppData & "\ezAssets.db3") Then
                sSourcePath = gsAppData & "\ezAssets.db3"
            End If
            If bCopy Then
                Try
                    If File.Exists(sSourcePath) Then
                        File.Copy(sSourcePath, sDestinationPath)
                        Saved()
                    Else
                        ErrorMsg("Cound not find database file!")
                    End If
                Catch ex As Exception
                    ErrorMsg("Error occurred copying database file!")
                End Try
            End If


        Else
            AlertMsg("Please select a drive/device first!")
        End If
    End Sub

    ''' <summary>
    ''' Only picks the destination path; the copy happens when ButtonCustom2 is clicked.
    ''' </summary>
    Private Sub txtBackup_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackup.ButtonCustomClick
        'Get file to backup to
        Dim fd As New SaveFileDialog
        With fd
            .FileName = "ezAssets.bak"
            If .ShowDialog() = DialogResult.OK Then txtBackup.Text = fd.FileName
        End With

    End Sub

    Private Sub txtRestore_ButtonCustom2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRestore.ButtonCustom2Click
        If txtRestore.Text.Trim <> "" Then
            If YesNo("This will restore your database from the selected" & vbCrLf & _
                    "backup file - ALL EXISTING DATA WILL BE LOST!" & vbCrLf & _
                    "Continue?") = True Then
                'The backup must be readable before the current db is touched
                Try
                    File.OpenRead(txtRestore.Text).Close()
                Catch ex As Exception
                    ErrorMsg("Could not read backup file!")
                    Exit Sub
                End Try
                'Close the connection
                cnl.Close()
                ' Closing cnl alone can leave the file held by pooled connections or undisposed
                ' SQLite objects. Clearing the pools and forcing finalizers releases those handles
                ' so the delete below can succeed.
                SQLiteConnection.ClearAllPools()
                GC.Collect()
                GC.WaitForPendingFinalizers()
                'Delete the current db
                Try
                    ' If the delete fails the old file stays in place, and the File.Copy below,
                    ' which does not overwrite, then throws.
                    System.IO.File.Delete(gsAppData & "\ezAssets.db3")
                Catch ex As Exception

                End Try
                'Copy the selected backup file to the app dir
                File.Copy(txtRestore.Text, gsAppData & "\ezAssets.db3")
                'Re-open the db connection 
                cnl.ConnectionString = "Data Source=" & gsAppData & "\ezAssets.db3;"
                ' Reopens on the restored file and reloads the asset grid from it.
                cnl.Open()
                InfoBox("Database restored from backup.")
                LoadAssets()
            End If
        Else
            ErrorMsg("No backup file selected!")
        End If
    End Sub

    Private Sub txtRestore_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRestore.ButtonCustomClick
        'Get file to restore from
        Dim fd As New OpenFileDialog
        With fd
            .FileName = "ezAssets.bak"
            If .ShowDialog() = DialogResult.OK Then txtRestore.Text = fd.FileName
        End With
    End Sub
    ''' <summary>
    ''' A linear search of adv for iCurrentAssetUID that selects the first cell of the matching grid
    ''' row. If no row matches, the current cell is left as it was.
    ''' </summary>
    Private Sub FindCurrentRow()
        'Make sure the current row is selected
        Dim iRow As Integer
        For iRow = 0 To adv.Count - 1
            If CInt(adv(iRow)("AssetUID")) = iCurrentAssetUID Then
                DataGrid.CurrentCell = DataGrid.Rows(iRow).Cells(0)
                Exit For
            End If
        Next

    End Sub
    ''' <summary>
    ''' Returns the index of the matching row. With no match, the For loop leaves iRow one past the
    ''' end: with 5 rows and no match it returns 5.
    ''' </summary>
    Public Function FindNewRow(ByVal lAssetUID As Integer) As Integer
        'Called after an asset is added to make sure it is selected and visible
        Dim iRow As Integer
        For iRow = 0 To adv.Count - 1
            If CInt(adv(iRow)("AssetUID")) = lAssetUID Then
                DataGrid.CurrentCell = DataGrid.Rows(iRow).Cells(0)
                Exit For
            End If
        Next
        Return iRow
    End Function

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        'reset the column isplay order
        Dim iCol As Integer
        ' Puts each column back at its own position and restores the width kept in its Tag.
        For iCol = 0 To DataGrid.Columns.Count - 1
            'Set the display orde to the proper column
            DataGrid.Columns(iCol).DisplayIndex = iCol
            DataGrid.Columns(iCol).Width = CInt(DataGrid.Columns(iCol).Tag)
        Next
        'Reset the sort order
        gsOrderBy = "ORDER BY ast.Description COLLATE NOCASE ASC"
        LoadAssets()
    End Sub

    Private Sub lblDraviVel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDraviVel.Click
        'Open a web browser to the address shown on the label
        OpenDocument(lblDraviVel.Text)
    End Sub

    Private Sub chkSum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSum.ValueChanged
        ' Shows dblTotValue formatted as currency in the current culture; switching off clears the
        ' label.
        If chkSum.Value Then
            dblTotal.Text = FormatCurrency(dblTotValue)
        Else
            dblTotal.Text = ""
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub txtNewPath_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtNewPath.ButtonCustomClick
        'Select report folder dialog box for report stores
        Dim OFD As New FolderBrowserDialog
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            If OFD.SelectedPath <> "" Then
                txtNewPath.Text = OFD.SelectedPath

            End If
        End If
        ' Sets the form cursor back to the default once the folder dialog closes, whatever the
        ' user chose.
        Cursor = Cursors.Default
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        'Print the current report
        With New PDFReport
            .ReportName = "Asset List"
            ' Passes adv, the same view the grid rows are read from, and asks for the detailed
            ' layout.
            .Data = adv
            .Detail = True
            .DetailReport()
        End With

    End Sub
End Class

' Runs the main window's asset list. On load it fills the theme picker, ticks the filter box when
' a saved filter exists, builds the grid columns and loads the assets. LoadAssets joins each asset
' to its location and room names, adds the saved filter and sort text, and binds the result to the
' grid through the shared view adv. It then sets each row's photo and adds up the costs. On
' closing, the window geometry, theme, filter and sort order are written back to Config and
' leftover temp files are deleted.
Imports System.IO

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    ''' <summary>
    ''' Saves the window layout and list settings through the open connection cnl, so they can be
    ''' read back on the next start.
    ''' </summary>
    Private Sub _FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim cmd1 As New SQLite.SQLiteCommand
        Dim ht As Int32
        Dim wd As Int32
        Dim lft As Int32
        Dim wst As Int32
        Dim tp As Int32
        Dim strSQL As String = ""

        tp = Me.Top
        lft = Me.Left
        wd = Me.Width
        ht = Me.Height

        ' A top of 0 or less is stored as 8, and the height shrinks by the same 8. For example,
        ' Top -8 with Height 600 is saved as Top 8 and Height 592. The left edge and width get the
        ' same treatment below.
        If tp < 1 Then
            tp = 8
            ht -= 8
        End If

        If lft < 1 Then
            lft = 8
            wd -= 8
        End If
        ' Only Maximized is kept; a minimized window is saved as Normal, so it never reopens
        ' minimized.
        If Me.WindowState = FormWindowState.Maximized Then
            wst = FormWindowState.Maximized
        Else
            wst = FormWindowState.Normal
        End If

        ' Clearing the saved filter here means _Load will leave chkFilter unticked next time,
        ' because it ticks the box only for a non-blank gsFilter.
        If Me.chkFilter.Value = False Then
            gsFilter = ""
        End If

        ' The integers are concatenated straight into the SQL, while the three text values go
        ' through parameters. With no WHERE clause, every Config row receives these values.
        strSQL = "UPDATE Config SET WindowState=" & wst & ", " _
                & "Top=" & tp & ", " _
                & "Left=" & lft & ", " _
                & "Width=" & wd & ", " _
                & "Height=" & ht & ", " _
                & "Theme=@Theme," _
                & "Filter=@Filter," _
                & "OrderBy=@OrderBy"

        ' Any failure here is swallowed without a message, and CleanUpTmpFiles and cmd1.Dispose
        ' are then skipped because they sit inside the same Try.
        Try
            With cmd1
                .Connection = cnl
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Parameters.AddWithValue("@Theme", gsAppTheme)
                .Parameters.AddWithValue("@Filter", gsFilter)
                .Parameters.AddWithValue("@OrderBy", gsOrderBy)
                .ExecuteNonQuery()
            End With
            cmd1.Dispose()

            'Remove Temp files from program exit
            CleanUpTmpFiles()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes files in the user's temp folder whose names match ezT*.*.
    ''' </summary>
    Private Sub CleanUpTmpFiles()

        Dim TmpLocation As String
        Dim TmpDir As IO.DirectoryInfo
        Dim TmpFiles() As IO.FileInfo
        Dim i As Integer

        TmpLocation = IO.Path.GetTempPath

        TmpDir = New IO.DirectoryInfo(TmpLocation)
        ' An error while listing the folder is outside this Try, so it propagates to the caller.
        ' When called from _FormClosing, that caller's Try swallows it.
        TmpFiles = TmpDir.GetFiles("ezT*.*")

        Try
            ' The Try wraps the whole loop, so the first file that cannot be deleted, such as one
            ' still open, stops the loop and leaves the rest.
            For i = 0 To TmpFiles.Length - 1
                File.Delete(TmpFiles(i).FullName)
            Next
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The order matters: the theme and filter state are set before the columns are built, and the
    ''' columns exist before LoadAssets writes images into column 0.
    ''' </summary>
    Private Sub _Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim t() As DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()
        Dim theme As DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters

        Me.TC.SelectedTab = tabAssets

        Try
            For Each theme In t
                cboThemes.Items.Add(theme.ThemeName)
            Next
            ' FindString returns -1 when the saved theme name is not listed, which leaves nothing
            ' selected. A real match raises cboThemes_SelectedIndexChanged, which applies the
            ' theme.
            cboThemes.SelectedIndex = cboThemes.FindString(gsAppTheme)
        Catch ex As Exception
        End Try

        SetDataGridStyle(Me.DataGrid, True)

        Try
            ' The Try also covers a gsFilter of Nothing, where Trim would throw.
            If gsFilter.Trim() <> "" Then
                Me.chkFilter.Value = True
            End If
        Catch
        End Try
        LoadLocs()
        LoadRooms()
        SetColumns()
        LoadAssets()
        txtNewPath.Text = gsAppData
    End Sub

    ''' <summary>
    ''' Tab index 3 shows UsersManual.PDF from the program folder in WBHelp, after first checking
    ''' that the file exists.
    ''' </summary>
    Private Sub TC_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles TC.SelectedTabChanged
        Dim intTabIndex As Integer

        intTabIndex = Me.TC.SelectedTabIndex
        If intTabIndex = 3 Then
            If File.Exists(Application.StartupPath & "\UsersManual.PDF") Then
                Me.WBHelp.Navigate(Application.StartupPath & "\UsersManual.PDF")
            Else
                ErrorMsg("File Missing:  UserManual.pdf" & vbCrLf _
                         & "Please re-install ezAssets")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the grid from the database and refreshes the record count and, when chkSum is
    ''' ticked, the cost total.
    ''' </summary>
    Public Sub LoadAssets()

        Dim i As Integer
        Dim da As SQLite.SQLiteDataAdapter = Nothing
        Dim ds As New DataSet
        Dim strSQL As String

        Me.Cursor = Cursors.WaitCursor
        ' The total is reset because it is a field that keeps its value between calls.
        dblTotValue = 0.0

        ' The LEFT OUTER JOINs keep assets with no location or room, whose names then come back
        ' null. Each line ends in vbCrLf so that appended clauses start on a new line.
        strSQL = "SELECT ast.AssetUID," & vbCrLf _
                  & "ast.Description," & vbCrLf _
                  & "loc.Description as Location," & vbCrLf _
                  & "rm.Description as Room," & vbCrLf _
                  & "ast.Manufacturer," & vbCrLf _
                  & "ast.ModelNo," & vbCrLf _
                  & "ast.SerialNo," & vbCrLf _
                  & "ast.PurchaseDate," & vbCrLf _
                  & "ast.Cost," & vbCrLf _
                  & "ast.PurchasedFrom," & vbCrLf _
                  & "ast.ReplacementCost," & vbCrLf _
                  & "ast.DateAppraised," & vbCrLf _
                  & "ast.Inventoried," & vbCrLf _
                  & "ast.LocationUID," & vbCrLf _
                  & "ast.RoomUID," & vbCrLf _
                  & "ast.Photo," & vbCrLf _
                  & "ast.Image," & vbCrLf _
                  & "ast.Notes" & vbCrLf _
                  & "FROM Assets ast" & vbCrLf _
                  & "LEFT OUTER JOIN Locations loc on loc.LocationUID=ast.LocationUID" & vbCrLf _
                  & "LEFT OUTER JOIN Rooms rm on rm.RoomUID=ast.RoomUID" & vbCrLf

        ' gsFilter is appended as raw SQL, so it must be a complete clause such as a WHERE
        ' condition. It comes before the ordering text.
        If Me.chkFilter.Value = True AndAlso gsFilter.Length <> 0 Then
            strSQL = strSQL & gsFilter & vbCrLf
        End If

        ' gsOrderBy must carry its own ORDER BY keywords, just as the default clause below does.
        If gsOrderBy <> "" Then
            strSQL = strSQL & gsOrderBy
        Else
            strSQL = strSQL & "ORDER BY ast.Description COLLATE NOCASE ASC"
        End If

        Try

            da = New SQLite.SQLiteDataAdapter(strSQL, cnl)
            ' The table name "Rooms" has no effect, because only Tables(0) is read afterwards.
            da.Fill(ds, "Rooms")
            adv = ds.Tables(0).DefaultView
            Me.DataGrid.DataSource = adv

            ' The loop relies on grid row i matching view item i, which holds right after binding
            ' and before any user sort.
            For i = 0 To adv.Count - 1
                ' A non-empty Photo field means the Image blob is converted for display. If
                ' conversion fails, the cell stays empty; rows without a photo get the blank
                ' placeholder.
                If adv.Item(i).Item("Photo").ToString <> "" Then
                    Try
                        Me.DataGrid.Rows.Item(i).Cells(0).Value = ByteToImage(adv.Item(i).Item("Image"))
                    Catch
                    End Try
                Else
                    Me.DataGrid.Rows.Item(i).Cells(0).Value = My.Resources.BlankPhoto
                End If
                'total cost
                Try
                    ' A null or non-numeric cost makes CDbl throw and is skipped, so it counts as
                    ' 0. For example, costs 10.5, null and 4 total 14.5.
                    dblTotValue = dblTotValue + CDbl(adv.Item(i).Item("Cost"))
                Catch
                End Try

            Next i

            FindCurrentRow()
            If Me.chkSum.Value = True Then
                Try
                    ' This plain number is overwritten by the currency-formatted total further
                    ' down, which also runs after a failed load.
                    Me.dblTotal.Text = dblTotValue.ToString
                Catch
                End Try
            End If

        Catch ex As Exception
            ErrorMsg("Error occurred loading assets!" & vbCrLf & ex.Message)
        End Try

        da.Dispose()
        Me.Cursor = Cursors.Default

        ' After a failed load this shows the count of the previous view, if there was one.
        If adv IsNot Nothing Then Me.dblRecords.Text = adv.Count.ToString

        If Me.chkSum.Value = True Then
            Me.dblTotal.Text = FormatCurrency(dblTotValue)
        End If

    End Sub

    ''' <summary>
    ''' Builds the fixed column set. Clear first means a repeated call rebuilds the columns instead
    ''' of adding duplicates. On every visible column, Tag repeats its starting width.
    ''' </summary>
    Private Sub SetColumns()

        Dim cs As DataGridViewTextBoxColumn
        Dim ci As DataGridViewImageColumn

        Me.DataGrid.RowTemplate.Height = 100
        Me.DataGrid.Columns.Clear()

        ' Add New Photo Column
        ci = New DataGridViewImageColumn()
        With ci
            .Image = Nothing
            .Width = 120
            .ImageLayout = DataGridViewImageCellLayout.Zoom
            .HeaderText = "Photo"
            .Frozen = True
            .Tag = 120
        End With

        Me.DataGrid.Columns.Add(ci)

        ' Add a Description Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "Description"
            .DataPropertyName = "Description"
            .HeaderText = "Description"
            .Width = 150
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Frozen = True
            .Tag = 150
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Location Column
        cs = New DataGridViewTextBoxColumn
        With cs
            .DataPropertyName = "Location"
            .HeaderText = "Location"
            .Name = "Location"
            .Width = 130
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 130
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Room Column
        cs = New DataGridViewTextBoxColumn
        With cs
            .Name = "Room"
            .DataPropertyName = "Room"
            .HeaderText = "Room"
            .Width = 100
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 100
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Manufacturer Column
        cs = New DataGridViewTextBoxColumn
        With cs
            .Name = "Manufacturer"
            .DataPropertyName = "Manufacturer"
            .HeaderText = "Manufactuerer"
            .Width = 120
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 120
        End With
        Me.DataGrid.Columns.Add(cs)

        ' Add a ModelNo Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "ModelNo"
            .DataPropertyName = "ModelNo"
            .HeaderText = "Model#"
            .Width = 120
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 120
        End With
        Me.DataGrid.Columns.Add(cs)

        ' Add a SerialNo Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "SerialNo"
            .DataPropertyName = "SerialNo"
            .HeaderText = "Serial#"
            .Width = 120
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 120
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Purchase Date Column
        cs = New DataGridViewTextBoxColumn()
        ' Name and DataPropertyName differ here; only DataPropertyName ties the column to the
        ' query field.
        With cs
            .Name = "Purchased"
            .DataPropertyName = "PurchaseDate"
            .HeaderText = "Purchased"
            .Width = 70
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 70
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Cost Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "Cost"
            .DataPropertyName = "Cost"
            .HeaderText = "Cost"
            .Width = 70
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "c"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 70
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Replacement Cost Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "ReplacementCost"
            .DataPropertyName = "ReplacementCost"
            .HeaderText = "Replacement Cost"
            .Width = 79
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "c"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 79
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add a Purchased From Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "PurchasedFrom"
            .DataPropertyName = "PurchasedFrom"
            .HeaderText = "Purchased From"
            .Width = 120
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "c"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 120
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add Date Appraised Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "DateAppraised"
            .DataPropertyName = "DateAppraised"
            .HeaderText = "Appraised"
            .Width = 70
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 70
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add Inventory Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "Inventoried"
            .DataPropertyName = "Inventoried"
            .HeaderText = "Inventoried"
            .Width = 80
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Tag = 80
        End With
        Me.DataGrid.Columns.Add(cs)

        ' Add a Notes Column
        cs = New DataGridViewTextBoxColumn()
        With cs
            .Name = "Notes"
            .DataPropertyName = "Notes"
            .HeaderText = "Notes"
            .Width = 400
            .MinimumWidth = 400
            .SortMode = DataGridViewColumnSortMode.Automatic
            ' Notes takes whatever width is left over, but never less than 400.
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Tag = 400
        End With
        Me.DataGrid.Columns.Add(cs)

        'Add Photo Column
        cs = New DataGridViewTextBoxColumn()
        ' This hidden column is bound to Photo and is never displayed.
        With cs
            .Name = "Photo"
            .DataPropertyName = "Photo"
            .Visible = False
            .Tag = 100
        End With
        Me.DataGrid.Columns.Add(cs)

        ' Letting users reorder columns changes only the display order, so the fixed ColumnIndex
        ' values used in DataGrid_CellFormatting stay valid.
        Me.DataGrid.AllowUserToOrderColumns = True
        Me.DataGrid.AllowUserToResizeColumns = True
        Me.DataGrid.ScrollBars = ScrollBars.Both
    End Sub

    ''' <summary>
    ''' Column indexes 7, 11 and 12 are Purchased, Appraised and Inventoried in the order SetColumns
    ''' adds them, and they are shown as month/day/year. A null or unparseable value makes CDate
    ''' throw, and the cell then shows its raw value.
    ''' </summary>
    Private Sub DataGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid.CellFormatting
        Try
            If e.ColumnIndex = 7 Or e.ColumnIndex = 11 Or e.ColumnIndex = 12 Then
                e.Value = Format(CDate(e.Value), "MM/dd/yyyy")
                e.FormattingApplied = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the named predefined theme and records it in gsAppTheme, which _FormClosing saves.
    ''' </summary>
    Private Sub cboThemes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboThemes.SelectedIndexChanged

        Dim t() As DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()
        Dim theme As DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters
        Dim sTheme As String

        ' With no selection there is no theme to apply.
        If Me.cboThemes.SelectedIndex = -1 Then Exit Sub
        sTheme = Me.cboThemes.SelectedItem.ToString

        For Each theme In t
            If theme.ThemeName = sTheme Then
                DevComponents.DotNetBar.StyleManager.MetroColorGeneratorParameters = theme
                gsAppTheme = sTheme

                Exit For
            End If
        Next

        ' Keeps the empty area of the grid the same colour as its cells under the new theme.
        Me.DataGrid.BackgroundColor = Me.DataGrid.DefaultCellStyle.BackColor
        SetBtnColors()
    End Sub

    ''' <summary>
    ''' Opens the asset form modally for a new record.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click

        Dim f1 As New frmAsset
        With f1
            .bIsNew = True
            .ShowDialog()
        End With

        ' The list is reloaded whether the dialog saved or was cancelled.
        LoadAssets()
    End Sub


End Class

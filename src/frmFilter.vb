' Builds an SQL WHERE fragment from up to three optional criteria (purchase date range, location,
' room), stores it in gsFilter and asks frmMain to reload its assets. On load, the two combo boxes
' are filled from the Locations and Rooms tables through cnl. ParseFilter then reads gsFilter back
' with regular expressions to restore the switches, dates and selections. It must run after the
' lists are bound, because a SelectedValue can only pick an item that the bound view already
' holds. Switch handlers keep each input enabled only while its switch is on.
Imports System.Data.SQLite
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Public Class frmFilter

    Private Sub frmFilter_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        SetBtnColor()
        LoadLocations()
        LoadRooms()

        ' Runs last so the combo boxes already hold the UIDs the stored filter refers to.
        ParseFilter()
    End Sub

    Public Sub LoadLocations()
        Dim oDs As New DataSet, Sql As SQLiteDataAdapter = Nothing
        Try
            ' Only non-deleted locations are offered, and COLLATE NOCASE sorts descriptions
            ' without regard to case, so "apple" comes before "Banana".
            Sql = New SQLiteDataAdapter("SELECT LocationUID, Description FROM Locations WHERE IsDeleted=0 ORDER BY DESCRIPTION COLLATE NOCASE", cnl)
            Sql.Fill(oDs, "Rooms")
            ' The combo box binds to the table's DefaultView, and ValueMember is the UID that
            ' Save_Click writes into the filter text.
            Dim dv As DataView = oDs.Tables(0).DefaultView
            With cboLocations
                .DataSource = dv
                .DisplayMember = "Description"
                .ValueMember = "LocationUID"
            End With
        Catch ex As Exception
        End Try
        Sql.Dispose()

    End Sub

    Public Sub LoadRooms()
        Dim oDs As New DataSet, Sql As SQLiteDataAdapter = Nothing
        Try
            ' No IsDeleted condition is applied here, so every row of Rooms is listed.
            Sql = New SQLiteDataAdapter("SELECT RoomUID, Description FROM Rooms ORDER BY DESCRIPTION COLLATE NOCASE", cnl)
            Sql.Fill(oDs, "Rooms")
            Dim dv As DataView = oDs.Tables(0).DefaultView
            With cboRooms
                .DataSource = dv
                .DisplayMember = "Description"
                .ValueMember = "RoomUID"
            End With
        Catch ex As Exception
        End Try
        Sql.Dispose()
    End Sub

    Private Sub Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Save.Click
        Dim sFilter As String = "", bValid As Boolean = True, Invalid As String = ""
        Try
            If bValid Then
                If chkDateRange.Value Then
                    If dtStart.Value <= dtEnd.Value Then
                        ' Dates are written as yyyy/MM/dd, so digit-by-digit string comparison
                        ' follows date order, and ParseFilter's [\d/]+ pattern can read them back.
                        sFilter += "WHERE (PurchaseDate >= '" + Format(dtStart.Value, "yyyy/MM/dd") + "' AND PurchaseDate <= '" + Format(dtEnd.Value, "yyyy/MM/dd") + "')"
                    Else
                        frmMain.ErrorMsg("Invalid dates!")
                        bValid = False
                    End If

                End If
                If chkLocation.Value Then
                    ' The first chosen criterion supplies WHERE and each later one is joined with
                    ' AND. For example, a date range plus location 4 gives "WHERE (PurchaseDate
                    ' ...)" followed by a new line "AND ast.LocationUID=4".
                    If sFilter.Length <> 0 Then
                        sFilter += vbCrLf + "AND ast.LocationUID=" + cboLocations.SelectedValue.ToString
                    Else
                        sFilter += "WHERE ast.LocationUID=" + cboLocations.SelectedValue.ToString
                    End If
                End If
                If chkRoom.Value Then
                    If sFilter.Length <> 0 Then
                        sFilter += vbCrLf + "AND ast.RoomUID=" + cboRooms.SelectedValue.ToString
                    Else
                        sFilter += vbCrLf + "WHERE ast.RoomUID=" + cboRooms.SelectedValue.ToString
                    End If
                End If

                ' An invalid date range exits here, before gsFilter is touched, so the previous
                ' filter stays in force.
                If Not bValid Then Exit Sub

                gsFilter = sFilter
                ' The main form's switch shows whether any filter is active, and an empty filter
                ' turns it off.
                frmMain.chkFilter.Value = gsFilter.Trim <> ""
                frmMain.LoadAssets()
                Me.Close()
            End If
        Catch
            frmMain.ErrorMsg("Error occurred setting the filter!")
        End Try
    End Sub

    Private Sub chkLocation_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLocation.ValueChanged
        cboLocations.Enabled = chkLocation.Value
    End Sub

    Private Sub chkRoom_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRoom.ValueChanged
        cboRooms.Enabled = chkRoom.Value
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        Try
            ' Closing without saving turns the main indicator off only when no filter is stored.
            If gsFilter.Trim = "" Then frmMain.chkFilter.Value = False
        Catch
        End Try
        Me.Close()
    End Sub

    Private Sub chkClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkClear.Click
        ' Only the stored text and the switches are reset here. The asset list is reloaded only
        ' when Save is clicked, and with every switch off that writes an empty filter.
        gsFilter = ""
        chkDateRange.Value = False
        chkLocation.Value = False
        chkRoom.Value = False
        dtStart.Value = Nothing
        dtEnd.Value = Nothing
    End Sub

    Sub SetBtnColor()
        ' Only top-level controls and the direct children of PanelEx panels are visited, and
        ' SwitchButtons are recoloured only when they sit inside such a panel.
        For Each cont As Control In Me.Controls
            If TypeOf cont Is ButtonX Then
                Dim x = CType(cont, ButtonX)
                x.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
            ElseIf TypeOf cont Is PanelEx Then
                For Each ctlA As Control In cont.Controls
                    If TypeOf ctlA Is ButtonX Then
                        Dim x = CType(ctlA, ButtonX)
                        x.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
                    ElseIf TypeOf ctlA Is SwitchButton Then
                        Dim x = CType(ctlA, SwitchButton)
                        x.OffBackColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the switches, dates and lists from the stored filter that Save_Click wrote.
    ''' </summary>
    Private Sub ParseFilter()
        Dim m As System.Text.RegularExpressions.Match
        ' The pattern matches exactly the text Save_Click writes, with group 1 holding the start
        ' date and group 2 the end date.
        m = System.Text.RegularExpressions.Regex.Match(gsFilter, "PurchaseDate >= '([\d/]+)' AND PurchaseDate <= '([\d/]+)'")
        chkDateRange.Value = m.Success
        dtStart.Enabled = m.Success
        dtEnd.Enabled = m.Success
        If m.Success Then
            dtStart.Value = CDate(m.Groups(1).Value)
            dtEnd.Value = CDate(m.Groups(2).Value)
        End If
        ' Only digits are captured, so the UID that is restored must be a non-negative integer as
        ' written by Save_Click.
        m = System.Text.RegularExpressions.Regex.Match(gsFilter, "ast\.LocationUID=(\d+)")
        chkLocation.Value = m.Success
        cboLocations.Enabled = m.Success
        If m.Success Then cboLocations.SelectedValue = CLng(m.Groups(1).Value)
        m = System.Text.RegularExpressions.Regex.Match(gsFilter, "ast\.RoomUID=(\d+)")
        chkRoom.Value = m.Success
        cboRooms.Enabled = m.Success
        If m.Success Then cboRooms.SelectedValue = CLng(m.Groups(1).Value)
    End Sub

    Private Sub chkDateRange_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkDateRange.ValueChanged
        dtStart.Enabled = chkDateRange.Value
        ' The end picker mirrors the start picker, so the two are enabled or disabled together.
        dtEnd.Enabled = dtStart.Enabled
    End Sub
End Class

Imports System.IO
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports DevComponents.DotNetBar

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    Private Sub DataGrid_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid.Sorted

        'after we sort the datagrid, reload the images and values. lame, but works
        Dim x As Integer
        dblTotValue = 0


        ' Row x of the grid is taken to match item x of adv, so both must be in the same sort
        ' order.
        For x = 0 To adv.Count - 1

            If adv.Item(x).Item("Photo").ToString <> "" Then

                Try
                    DataGrid.Rows(x).Cells(0).Value = ByteToImage(adv.Item(x).Item("Image"))
                Catch
                    'throw away missing records
                End Try

            Else
                DataGrid.Rows(x).Cells(0).Value = My.Resources.BlankPhoto
            End If

            'update total asset value
            Try
                ' A Cost that CDbl cannot convert, such as DBNull, is left out of the total.
                dblTotValue = dblTotValue + CDbl(adv.Item(x).Item("Cost"))
            Catch
            End Try
        Next
    End Sub

    Private Sub cmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMove.Click
        'moves the database file to a new location and changes
        'the ini file with the new path
        Dim blnMoveFile As Boolean = True

        If txtNewPath.Text = "" Then
            ErrorMsg("No new location selected!")
            Exit Sub
        End If

        'see if there already is one in the new location
        If IO.File.Exists(txtNewPath.Text & "\ezAssets.db3") Then
            If YesNo("ezAssets database already exists at selected location." & vbCrLf & "Do you want to use this database?") Then
                ' The existing file is reused and the current database stays where it is.
                blnMoveFile = False
            Else
                txtNewPath.Text = gsAppData
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor

        Try
            'close existing connection to db3
            cnl.Close()

            ' Pooled connections and unfinalized SQLite objects keep the db3 file open, so they
            ' are released and collected first; otherwise File.Move could fail on a locked file.
            SQLite.SQLiteConnection.ClearAllPools()
            GC.Collect()
            GC.WaitForPendingFinalizers()

            If blnMoveFile = True Then
                'move db to new location
                IO.File.Move(gsAppData & "\ezAssets.db3", txtNewPath.Text & "\ezAssets.db3")
            End If

            'write new appdata path to ini file
            Dim sw As StreamWriter = New StreamWriter(gsIniFile)
            sw.WriteLine(txtNewPath.Text)
            sw.Close()
            ' The ini is written where the start reads it, so a second move is kept too.
            gsAppData = txtNewPath.Text

            'and reconnect database to new location
            cnl.ConnectionString = "Data Source=" & gsAppData & "\ezAssets.db3;"
            cnl.Open()

            InfoBox("Database location changed.")
            txtNewPath.Text = gsAppData
            LoadAssets()

        Catch ex As Exception
            If cnl.State <> ConnectionState.Open Then cnl.Open()
            ErrorMsg("Error occurred moving database file!")
        End Try


        Me.Cursor = Cursors.Default

    End Sub
End Class

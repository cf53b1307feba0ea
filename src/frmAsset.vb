Imports System.IO
Imports System.Data.SQLite

''' <summary>
''' Adds or edits one asset, its photo and its related files, and prints it. frmMain sets bIsNew,
''' and for an edit adv and lRowNo, before ShowDialog.
''' </summary>
Public Class frmAsset

    ''' <summary>
    ''' Chooses INSERT or UPDATE in cmdSave_Click and disables the file and print buttons in
    ''' LoadFiles. It is cleared after the first successful save, so later saves update the row just
    ''' inserted.
    ''' </summary>
    Public bIsNew As Boolean
    ''' <summary>
    ''' Read once on load for an edit, and passed to PDFReport when printing. After a save,
    ''' cmdSave_Click replaces it with frmMain's reloaded view.
    ''' </summary>
    Public adv As DataView
    ''' <summary>
    ''' Index into adv of the asset being shown. After a save it becomes whatever FindNewRow
    ''' returns.
    ''' </summary>
    Public lRowNo As Integer

    ''' <summary>
    ''' Stays 0 for a new asset until the insert reads last_insert_rowid. It filters RelatedFiles
    ''' and is the UPDATE key.
    ''' </summary>
    Dim lAssetUID As Integer
    Dim sPhoto As String = ""
    ''' <summary>
    ''' Raw picture bytes saved to the Image column. They stay Nothing when no photo exists, and are
    ''' then written as DBNull.
    ''' </summary>
    Dim bImage() As Byte
    ''' <summary>
    ''' The view bound to dgFiles. Grid row indexes are used directly on it to find the selected
    ''' file.
    ''' </summary>
    Dim rfdv As DataView

    Private Sub frmAsset_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each btn As DevComponents.DotNetBar.ButtonX In {cmdSave, cmdPrint, cmdClose, cmdAddFile, cmdOpenFile, cmdDeleteFile}
            btn.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
        Next
        ' Both combos are bound before any SelectedValue is set below, because a value can only be
        ' selected once ValueMember and the data source exist.
        LoadCombo(cboLocation, "SELECT LocationUID, Description FROM Locations WHERE IsDeleted=0 ORDER BY Description COLLATE NOCASE", "LocationUID")
        LoadCombo(cboRoom, "SELECT RoomUID, Description FROM Rooms WHERE IsDeleted=0 ORDER BY Description COLLATE NOCASE", "RoomUID")
        If bIsNew Then
            cboLocation.SelectedValue = CLng(giDefaultLocUID)
            cboRoom.SelectedIndex = -1
            picPhoto.Image = My.Resources.BlankPhoto
        Else
            ' Assumes lRowNo indexes adv in the same order as frmMain's grid at the moment the
            ' dialog was opened.
            Dim r As DataRowView = adv(lRowNo)
            lAssetUID = r("AssetUID")
            txtDescription.Text = r("Description").ToString
            ' A null key leaves the combo on whatever item the binding selected.
            If Not IsDBNull(r("LocationUID")) Then cboLocation.SelectedValue = r("LocationUID")
            If Not IsDBNull(r("RoomUID")) Then cboRoom.SelectedValue = r("RoomUID")
            txtManufacturer.Text = r("Manufacturer").ToString
            txtModelNo.Text = r("ModelNo").ToString
            txtSerialNo.Text = r("SerialNo").ToString
            txtPurchasedFrom.Text = r("PurchasedFrom").ToString
            txtCost.Text = r("Cost").ToString
            txtReplacementCost.Text = r("ReplacementCost").ToString
            txtNotes.Text = r("Notes").ToString
            ' DBNull.ToString gives an empty string, so a null date clears the control instead of
            ' failing in CDate.
            ShowDate(dtPurchased, r("PurchaseDate"))
            ShowDate(dtAppraised, r("DateAppraised"))
            ShowDate(dtInventoried, r("Inventoried"))
            sPhoto = r("Photo").ToString
            txtPhoto.Text = sPhoto
            ' Any exception from decoding, including when no bytes were stored, shows the blank
            ' photo.
            If Not IsDBNull(r("Image")) Then bImage = r("Image")
            Try
                picPhoto.Image = ByteToImage(bImage)
            Catch
                picPhoto.Image = My.Resources.BlankPhoto
            End Try
        End If
        ' Runs for both new and existing assets, so the grid is always bound and the buttons get
        ' their enabled state.
        LoadFiles()
    End Sub

    ''' <summary>
    ''' Binds the default view of the query's first table, showing Description and using the column
    ''' named by sValue as the value.
    ''' </summary>
    Private Sub LoadCombo(ByVal cbo As ComboBox, ByVal sSQL As String, ByVal sValue As String)
        Dim ds As New DataSet
        Using da As New SQLiteDataAdapter(sSQL, cnl)
            da.Fill(ds)
        End Using
        cbo.DataSource = ds.Tables(0).DefaultView
        cbo.DisplayMember = "Description"
        cbo.ValueMember = sValue
    End Sub

    Private Sub ShowDate(ByVal dt As DevComponents.Editors.DateTimeAdv.DateTimeInput, ByVal oValue As Object)
        If oValue.ToString <> "" Then dt.Value = CDate(oValue) Else dt.Value = Nothing
    End Sub

    Private Function DateText(ByVal dt As DevComponents.Editors.DateTimeAdv.DateTimeInput) As Object
        ' Nothing for a Date is its minimum value, which marks an empty control and is saved as a
        ' null column. Otherwise the year-first, fixed-width text sorts in date order.
        If dt.Value = Nothing Then Return DBNull.Value
        Return Format(dt.Value, "yyyy/MM/dd")
    End Function

    ''' <summary>
    ''' The related files of this asset; they can be added, opened and printed once it is saved.
    ''' </summary>
    Private Sub LoadFiles()
        Dim ds As New DataSet
        ' Ordered by the key, which lists files in the order they were added.
        Using da As New SQLiteDataAdapter("SELECT RelatedFileUID, Description, Added, FilePath FROM RelatedFiles WHERE AssetUID=@AssetUID ORDER BY RelatedFileUID", cnl)
            da.SelectCommand.Parameters.AddWithValue("@AssetUID", lAssetUID)
            da.Fill(ds)
        End Using
        rfdv = ds.Tables(0).DefaultView
        dgFiles.DataSource = rfdv
        ' The key column is hidden rather than left out, because cmdDeleteFile_Click reads it from
        ' rfdv.
        dgFiles.Columns("RelatedFileUID").Visible = False
        For Each ctl As Control In {cmdAddFile, cmdOpenFile, cmdDeleteFile, cmdPrint}
            ' Related files need a saved AssetUID, and printing needs an adv row, so these stay
            ' disabled until the first save.
            ctl.Enabled = Not bIsNew
        Next
    End Sub

    Private Sub txtPhoto_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtPhoto.ButtonCustomClick
        Dim fd As New OpenFileDialog
        fd.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
        If fd.ShowDialog() = DialogResult.OK Then
            Try
                ' Decoding runs before any field is stored. If the file is not a readable image,
                ' bImage, sPhoto and the text box keep their previous values.
                Dim b() As Byte = File.ReadAllBytes(fd.FileName)
                picPhoto.Image = ByteToImage(b)
                bImage = b
                sPhoto = fd.FileName
                txtPhoto.Text = sPhoto
            Catch
                frmMain.ErrorMsg("Unable to read the photo file!")
            End Try
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSave.Click
        ' Trim means a description of only spaces is rejected as blank too.
        If txtDescription.Text.Trim = "" Then
            frmMain.ErrorMsg("Asset description cannot be blank!")
            Exit Sub
        End If
        Try
            Using cmd As New SQLiteCommand("", cnl)
                If bIsNew Then
                    cmd.CommandText = "INSERT INTO Assets(Description,LocationUID,RoomUID,Manufacturer,ModelNo,SerialNo,PurchasedFrom,PurchaseDate,Cost,ReplacementCost,DateAppraised,Inventoried,Photo,Image,Notes)" _
                        & " VALUES(@Description,@LocationUID,@RoomUID,@Manufacturer,@ModelNo,@SerialNo,@PurchasedFrom,@PurchaseDate,@Cost,@ReplacementCost,@DateAppraised,@Inventoried,@Photo,@Image,@Notes)"
                Else
                    cmd.CommandText = "UPDATE Assets SET Description=@Description,LocationUID=@LocationUID,RoomUID=@RoomUID,Manufacturer=@Manufacturer," _
                        & "ModelNo=@ModelNo,SerialNo=@SerialNo,PurchasedFrom=@PurchasedFrom,PurchaseDate=@PurchaseDate,Cost=@Cost," _
                        & "ReplacementCost=@ReplacementCost,DateAppraised=@DateAppraised,Inventoried=@Inventoried,Photo=@Photo,Image=@Image,Notes=@Notes" _
                        & " WHERE AssetUID=@AssetUID"
                End If
                With cmd.Parameters
                    .AddWithValue("@Description", txtDescription.Text)
                    ' With no selection SelectedValue is Nothing, so the column is saved as null.
                    ' For example, a new asset with cboRoom at index -1 saves RoomUID as null.
                    .AddWithValue("@LocationUID", If(cboLocation.SelectedValue, DBNull.Value))
                    .AddWithValue("@RoomUID", If(cboRoom.SelectedValue, DBNull.Value))
                    .AddWithValue("@Manufacturer", txtManufacturer.Text)
                    .AddWithValue("@ModelNo", txtModelNo.Text)
                    .AddWithValue("@SerialNo", txtSerialNo.Text)
                    .AddWithValue("@PurchasedFrom", txtPurchasedFrom.Text)
                    .AddWithValue("@PurchaseDate", DateText(dtPurchased))
                    ' A blank box saves 0. Text that CDbl rejects throws inside the Try, shows the
                    ' error, and nothing is written.
                    .AddWithValue("@Cost", If(txtCost.Text.Trim = "", 0, CDbl(txtCost.Text)))
                    .AddWithValue("@ReplacementCost", If(txtReplacementCost.Text.Trim = "", 0, CDbl(txtReplacementCost.Text)))
                    .AddWithValue("@DateAppraised", DateText(dtAppraised))
                    .AddWithValue("@Inventoried", DateText(dtInventoried))
                    .AddWithValue("@Photo", sPhoto)
                    .AddWithValue("@Image", If(bImage, DBNull.Value))
                    .AddWithValue("@Notes", txtNotes.Text)
                    ' Added for both statements, though only the UPDATE refers to it.
                    .AddWithValue("@AssetUID", lAssetUID)
                End With
                cmd.ExecuteNonQuery()
                If bIsNew Then
                    ' Runs on the same connection right after the insert, so it returns the new
                    ' AssetUID.
                    cmd.CommandText = "SELECT last_insert_rowid()"
                    lAssetUID = CInt(cmd.ExecuteScalar)
                End If
            End Using
        Catch ex As Exception
            frmMain.ErrorMsg("Unable to save the asset!" & vbCrLf & ex.Message)
            ' On failure bIsNew is unchanged, so the next Save retries the same statement.
            Exit Sub
        End Try
        ' The list is reloaded so that it, and this form's view for printing, hold the saved asset.
        bIsNew = False
        ' Set before LoadAssets so that frmMain's FindCurrentRow selects this asset after
        ' reloading.
        frmMain.iCurrentAssetUID = lAssetUID
        frmMain.LoadAssets()
        adv = frmMain.adv
        ' If the asset is not in the reloaded view, for example because a filter hides it,
        ' FindNewRow returns adv.Count.
        lRowNo = frmMain.FindNewRow(lAssetUID)
        ' Now that bIsNew is False, this enables the file and print buttons.
        LoadFiles()
        frmMain.Saved()
    End Sub

    Private Sub cmdAddFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddFile.Click
        Dim fd As New OpenFileDialog
        If fd.ShowDialog() <> DialogResult.OK Then Exit Sub
        Using cmd As New SQLiteCommand("INSERT INTO RelatedFiles(AssetUID,Description,Added,FilePath) VALUES(@AssetUID,@Description,@Added,@FilePath)", cnl)
            cmd.Parameters.AddWithValue("@AssetUID", lAssetUID)
            ' An empty description falls back to the file name. For example, C:\Docs\manual.pdf is
            ' stored as manual.pdf.
            cmd.Parameters.AddWithValue("@Description", If(txtFileDescription.Text.Trim = "", Path.GetFileName(fd.FileName), txtFileDescription.Text))
            cmd.Parameters.AddWithValue("@Added", Format(Today, "yyyy/MM/dd"))
            ' Only the path is stored; the file itself is not copied, and cmdOpenFile_Click opens
            ' it from this path.
            cmd.Parameters.AddWithValue("@FilePath", fd.FileName)
            cmd.ExecuteNonQuery()
        End Using
        txtFileDescription.Text = ""
        LoadFiles()
    End Sub

    Private Sub cmdOpenFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOpenFile.Click, dgFiles.DoubleClick
        If dgFiles.CurrentRow Is Nothing Then Exit Sub
        Try
            ' Uses the grid's row index on rfdv, relying on the grid showing the view's rows in
            ' order. Any failure, such as a moved file, shows the error.
            OpenDocument(rfdv(dgFiles.CurrentRow.Index)("FilePath").ToString)
        Catch
            frmMain.ErrorMsg("Unable to open the related file!")
        End Try
    End Sub

    Private Sub cmdDeleteFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDeleteFile.Click
        If dgFiles.CurrentRow Is Nothing Then Exit Sub
        If frmMain.YesNo("Delete selected related file?") Then
            Using cmd As New SQLiteCommand("DELETE FROM RelatedFiles WHERE RelatedFileUID=@RelatedFileUID", cnl)
                ' The key comes from the hidden column of the selected row.
                cmd.Parameters.AddWithValue("@RelatedFileUID", rfdv(dgFiles.CurrentRow.Index)("RelatedFileUID"))
                cmd.ExecuteNonQuery()
            End Using
            LoadFiles()
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
        ' The report receives the asset view and row plus the related-file view, so it prints the
        ' state at the last load or save.
        With New PDFReport
            .AssetData = adv
            .Row = lRowNo
            .Data = rfdv
            .PrintAsset()
        End With
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class

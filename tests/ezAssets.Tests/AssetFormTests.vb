''' <summary>New and Edit through the asset form, its related files and its print.</summary>
Public Class AssetFormTests
    Inherits AppTest

    ''' <summary>Opens the asset form with New or Edit, runs fill on it, then closes it.</summary>
    Private Sub WithAssetForm(ByVal btn As Button, ByVal fill As Action(Of frmAsset))
        ' Closing after fill means a fill that neither saves nor closes the form still ends with
        ' it closed before the test goes on.
        WhenShown(Of frmAsset)(Sub(f)
                                   fill(f)
                                   f.Close()
                               End Sub)
        ' The click comes after WhenShown, so the callback is already registered when the button
        ' opens frmAsset.
        btn.PerformClick()
    End Sub

    <Test>
    Public Sub NewAssetIsSavedListedAndSelected()
        ' The first Locations row gets UID 1, which matches giDefaultLocUID below. This is how the
        ' new asset's Location reads "Home" without the test picking one. Den is the only room, so
        ' room index 0 is Den.
        Exec("INSERT INTO Locations(Description,IsDeleted,IsDefault) VALUES('Home',0,1)")
        Exec("INSERT INTO Rooms(Description,IsDeleted) VALUES('Den',0)")
        giDefaultLocUID = 1
        ' Chair is listed before the form opens, so the later Listed check shows that the new
        ' asset joins the list in description order rather than replacing it.
        AddAsset("Chair", 10)
        Main.LoadAssets()
        Dim photo As String = Path.Combine(DataDir, "tv.png")
        ' The 20-pixel width is what the grid-thumbnail assertion checks later. That shows the
        ' cell holds this photo and not a default image.
        Using bmp As New Bitmap(20, 10)
            bmp.Save(photo, Imaging.ImageFormat.Png)
        End Using
        WithAssetForm(Main.cmdNew, Sub(f)
                                       f.txtDescription.Text = "Television"
                                       f.cboRoom.SelectedIndex = 0
                                       f.txtManufacturer.Text = "Acme"
                                       f.txtCost.Text = "499.99"
                                       f.dtPurchased.Value = #3/7/2015#
                                       ' The path is queued before txtPhoto's button 0 is clicked.
                                       ' The Photo column assertion then shows that the button
                                       ' took this file.
                                       ChooseFile(photo)
                                       ClickBoxButton(f.txtPhoto, 0)
                                       f.cmdSave.PerformClick()
                                   End Sub)
        Assert.That(Listed(), [Is].EqualTo({"Chair", "Television"}))
        ' Main.adv is indexed by the grid's current row, so these checks also show that the saved
        ' asset became the current row.
        Dim row As DataRowView = Main.adv(Main.DataGrid.CurrentRow.Index)
        Assert.That(row("Description"), [Is].EqualTo("Television"))
        Assert.That(row("Location"), [Is].EqualTo("Home"))
        Assert.That(row("Room"), [Is].EqualTo("Den"))
        Assert.That(row("Cost"), [Is].EqualTo(499.99))
        ' Stored as yyyy/MM/dd text. The VB literal #3/7/2015# is month/day, so it becomes
        ' "2015/03/07".
        Assert.That(row("PurchaseDate"), [Is].EqualTo("2015/03/07"))
        Assert.That(row("Photo"), [Is].EqualTo(photo))
        Assert.That(CType(Main.DataGrid.CurrentRow.Cells(0).Value, Image).Width, [Is].EqualTo(20))
        ' The replacement cost was never typed, so it reads back as 0.
        Assert.That(row("ReplacementCost"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub EditChangesTheSelectedAsset()
        ' Edit is clicked on an empty list with no WhenShown handler registered. The test relies
        ' on this click opening no asset form.
        Main.cmdEdit.PerformClick()
        AddAsset("Chair", 10)
        AddAsset("Table", 20)
        Main.LoadAssets()
        ' Row 1 of the description-sorted list is Table, so Edit must load Table.
        Main.DataGrid.CurrentCell = Main.DataGrid.Rows(1).Cells(1)
        WithAssetForm(Main.cmdEdit, Sub(f)
                                        Assert.That(f.txtDescription.Text, [Is].EqualTo("Table"))
                                        f.txtDescription.Text = "Dining table"
                                        ' A blank cost is saved as 0, as the Scalar check below
                                        ' shows.
                                        f.txtCost.Text = ""
                                        f.cmdSave.PerformClick()
                                    End Sub)
        Assert.That(Listed(), [Is].EqualTo({"Chair", "Dining table"}))
        Assert.That(Scalar("SELECT Cost FROM Assets WHERE Description='Dining table'"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub BlankDescriptionIsRefusedAndNothingSaved()
        Dim said() As String = Nothing
        WithAssetForm(Main.cmdNew, Sub(f)
                                       ' Taken inside fill so it is in place before Save. said is
                                       ' filled later and read after the form closes.
                                       said = Message(Of ErrorBox)()
                                       ' A description of only spaces counts as blank.
                                       f.txtDescription.Text = "  "
                                       f.cmdSave.PerformClick()
                                   End Sub)
        Assert.That(said(0), [Is].EqualTo("Asset description cannot be blank!"))
        Assert.That(Scalar("SELECT COUNT(*) FROM Assets"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub RelatedFileIsAddedAndDeleted()
        AddAsset("Chair", 10)
        Main.LoadAssets()
        Dim receipt As String = Path.Combine(DataDir, "receipt.txt")
        File.WriteAllText(receipt, "paid")
        Dim said() As String = Nothing
        ' Chair is the only row, so Edit opens it.
        WithAssetForm(Main.cmdEdit, Sub(f)
                                        f.txtFileDescription.Text = "Receipt"
                                        ChooseFile(receipt)
                                        f.cmdAddFile.PerformClick()
                                        Assert.That(f.dgFiles.Rows.Count, [Is].EqualTo(1))
                                        f.cmdOpenFile.PerformClick()
                                        ' The Yes answer is queued before Delete. said receives
                                        ' the confirmation text, which is checked after the form
                                        ' closes.
                                        said = Answer(True)
                                        f.cmdDeleteFile.PerformClick()
                                        Assert.That(f.dgFiles.Rows.Count, [Is].EqualTo(0))
                                    End Sub)
        Assert.That(Opened(), [Is].EqualTo({receipt}))
        Assert.That(said(0), [Is].EqualTo("Delete selected related file?"))
        ' The count is 0, so deleting in the form removes the database row, not only the grid row.
        Assert.That(Scalar("SELECT COUNT(*) FROM RelatedFiles"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub PrintWritesTheAssetWithItsRelatedFiles()
        AddAsset("Chair", 10)
        ' The date is stored as yyyy/MM/dd text, and the print is expected to show it as
        ' 02/03/2020 (month/day/year).
        Exec("INSERT INTO RelatedFiles(AssetUID,Description,Added,FilePath) VALUES(1,'Warranty card','2020/02/03','/docs/w.pdf')")
        Main.LoadAssets()
        WithAssetForm(Main.cmdEdit, Sub(f) f.cmdPrint.PerformClick())
        Dim pdf As String = OpenedPdf()
        ' PDF text operands are written in parentheses, so "(Chair)" matches a drawn string.
        Assert.That(pdf, Does.Contain("(Chair)"))
        Assert.That(pdf, Does.Contain("(Related Files)"))
        Assert.That(pdf, Does.Contain("(Warranty card)"))
        Assert.That(pdf, Does.Contain("(02/03/2020)"))
        ' "Do" is the PDF operator that paints an image XObject, and Q restores the graphics
        ' state, so this checks that an image is drawn.
        Assert.That(pdf, Does.Contain(" Do Q"))
    End Sub
End Class

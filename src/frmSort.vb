Public Class frmSort
  
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSort.Click
        Dim sTmp As String
        sTmp = "ORDER BY "
        ' Exactly three items are expected; their list order is the sort priority.
        sTmp = sTmp & ListBox1.Items(0).ToString() & ","
        sTmp = sTmp & ListBox1.Items(1).ToString() & ","
        sTmp = sTmp & ListBox1.Items(2).ToString()
        ' Replacements must not contain a later item name, or a later Replace would rewrite them.
        ' Example: [Room, Description, Location] with Description descending gives "ORDER BY Room
        ' COLLATE NOCASE ASC,ast.Description COLLATE NOCASE DESC,Location COLLATE NOCASE ASC".
        sTmp = sTmp.Replace("Description", IIf(radDescriptionA.Checked, "ast.Description COLLATE NOCASE ASC", "ast.Description COLLATE NOCASE DESC"))
        sTmp = sTmp.Replace("Location", IIf(radLocationA.Checked, "Location COLLATE NOCASE ASC", "Location COLLATE NOCASE DESC"))
        sTmp = sTmp.Replace("Room", IIf(radRoomA.Checked, "Room COLLATE NOCASE ASC", "Room COLLATE NOCASE DESC"))

        gsOrderBy = sTmp
        frmMain.LoadAssets()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If ListBox1.SelectedIndex > 0 Then
            Dim atIndex As Integer
            atIndex = ListBox1.SelectedIndex - 1
            ListBox1.Items.Insert(atIndex, ListBox1.SelectedItem)
            ' The copy goes before the previous item, which pushes the original two places down;
            ' Mono leaves SelectedIndex where it was, so the original is removed by its position.
            ListBox1.Items.RemoveAt(atIndex + 2)
            ListBox1.SelectedIndex = atIndex
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If ListBox1.SelectedIndex >= 0 AndAlso ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
            Dim atIndex As Integer
            ' The copy goes after the next item. Removing the original shifts it back one.
            ' Example: 0 of [A,B,C] gives [B,A,C], selection 1.
            atIndex = ListBox1.SelectedIndex + 2
            ListBox1.Items.Insert(atIndex, ListBox1.SelectedItem)
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ListBox1.SelectedIndex = atIndex - 1
        End If
    End Sub

    Private Sub frmSort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdClose.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
        cmdSort.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
    End Sub
End Class

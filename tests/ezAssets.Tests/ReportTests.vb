''' <summary>The list report, the Help tab's manual and the About link.</summary>
Public Class ReportTests
    Inherits AppTest

    <Test>
    Public Sub PrintOnAFilteredListWritesCoverAndAPagePerNineAssets()
        Exec("INSERT INTO Locations(Description) VALUES('Cabin')")
        Exec("INSERT INTO Locations(Description) VALUES('Home')")
        For i As Integer = 1 To 10
            ' Ten assets in location 2 (Home) cost 1 to 10, which totals 55. Boat is in Cabin.
            AddAsset("Item" & i, i, iLoc:=2)
        Next
        AddAsset("Boat", 5000, iLoc:=1)
        WhenShown(Of frmFilter)(Sub(f)
                                    f.chkLocation.Value = True
                                    ' Locations are in description order, so index 1 is Home.
                                    f.cboLocations.SelectedIndex = 1
                                    f.Save.PerformClick()
                                End Sub)
        Main.cmdFilter.PerformClick()
        Assert.That(Main.dblRecords.Text, [Is].EqualTo("10"))
        Main.cmdPrint.PerformClick()
        ' Sorted as text, the list runs Item1, Item10, Item2 … Item8, which are nine rows. Item9
        ' therefore opens pages(2), after the cover in pages(0) and the first list page.
        Dim pages() As String = OpenedPdf().Split({"%PAGE"}, StringSplitOptions.RemoveEmptyEntries)
        Assert.That(pages.Length - 1, [Is].EqualTo(3))
        Assert.That(pages(0), Does.Contain("(10)"))
        Assert.That(pages(0), Does.Contain("(" & FormatCurrency(55) & ")"))
        Assert.That(pages(0), Does.Contain("(Home)"))
        Assert.That(pages(1), Does.Contain("(Page: 1)"))
        Assert.That(pages(2), Does.Contain("(Item9)"))
        Assert.That(pages(2), Does.Not.Contain("Boat"))
        Dim logo As String = Path.Combine(Application.StartupPath, "ezAssets.png")
        ' Without the logo the report fails. Finally puts the logo back so other tests still find
        ' it.
        File.Move(logo, logo & ".away")
        Try
            Dim said() As String = Message(Of ErrorBox)()
            Main.cmdPrint.PerformClick()
            Assert.That(said(0), Does.StartWith("Error occurred creating report file!"))
        Finally
            File.Move(logo & ".away", logo)
        End Try
    End Sub

    <Test>
    Public Sub HelpTabShowsTheManualOrSaysItIsMissing()
        Dim manual As String = Path.Combine(Application.StartupPath, "UsersManual.PDF")
        Dim said() As String = Message(Of ErrorBox)()
        Main.TC.SelectedTab = Main.tabHelp
        Assert.That(said(0), [Is].Null)
        ' Leaving the tab first makes the next selection a change, since SelectedTab ignores
        ' setting the item that is already selected.
        Main.TC.SelectedTab = Main.tabAssets
        File.Move(manual, manual & ".away")
        Try
            Main.TC.SelectedTab = Main.tabHelp
            Assert.That(said(0), Does.StartWith("File Missing:"))
        Finally
            File.Move(manual & ".away", manual)
        End Try
    End Sub

    <Test>
    Public Sub AboutLinkHandsItsAddressToTheDesktop()
        Main.TC.SelectedTab = Main.tabHelp
        ClickOn(Main.lblDraviVel)
        ' The label's text is what is handed on to be opened.
        Assert.That(Opened(), [Is].EqualTo({Main.lblDraviVel.Text}))
    End Sub
End Class

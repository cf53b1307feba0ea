Imports System.Reflection
Imports System.Data.SQLite

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Starts the program on a temporary data folder for each test, as Sub Main does, and answers
''' the modal dialogs the way a user would.
''' </summary>
Public MustInherit Class AppTest
    Protected DataDir As String
    Protected XdgLog As String
    Private Shared ReadOnly Pending As New List(Of Timer)

    ''' <summary>The report logo and the manual stand beside the program, here the test host.</summary>
    <OneTimeSetUp>
    Public Sub PlaceProgramFiles()
        For Each sName As String In {"ezAssets.png", "UsersManual.PDF"}
            Dim sTarget As String = Path.Combine(Application.StartupPath, sName)
            If Not File.Exists(sTarget) Then File.Copy(Path.Combine(TestContext.CurrentContext.TestDirectory, sName), sTarget)
        Next
    End Sub

    Protected Shared ReadOnly Property Main As frmMain
        Get
            Return Global.ezAssets.My.MyProject.Forms.frmMain
        End Get
    End Property

    <SetUp>
    Public Sub StartApp()
        DataDir = Path.Combine(Path.GetTempPath, "ezAssetsTest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(DataDir)
        ' A logging xdg-open stands in for the desktop's opener.
        XdgLog = Path.Combine(DataDir, "xdg-open.log")
        Dim bin As String = Path.Combine(DataDir, "bin")
        Directory.CreateDirectory(bin)
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & XdgLog & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Start(DataDir)
    End Sub

    Protected Sub Start(ByVal sDir As String)
        modMain.Startup(sDir)
        Main.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the main window as the user would and releases the database.</summary>
    Protected Sub CloseApp()
        If Not Main.IsDisposed Then Main.Close()
        Global.ezAssets.My.MyProject.Forms.frmFilter = Nothing
        Global.ezAssets.My.MyProject.Forms.frmSort = Nothing
        modMain.cnl.Close()
        SQLiteConnection.ClearAllPools()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    <TearDown>
    Public Sub StopApp()
        For Each tm As Timer In Pending
            tm.Dispose()
        Next
        Pending.Clear()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If f IsNot Main Then f.Dispose()
        Next
        CloseApp()
        Try
            Directory.Delete(DataDir, True)
        Catch
        End Try
    End Sub

    ''' <summary>Runs act on the first visible form that matches, once it is shown.</summary>
    Protected Shared Sub WhenShown(Of T As Form)(ByVal act As Action(Of T), Optional ByVal typeName As String = Nothing)
        Dim tm As New Timer With {.Interval = 30}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                    If TypeOf f Is T AndAlso f.Visible AndAlso (typeName Is Nothing OrElse f.GetType.Name = typeName) Then
                                        tm.Stop()
                                        act(CType(f, T))
                                        Exit For
                                    End If
                                Next
                            End Sub
        Pending.Add(tm)
        tm.Start()
    End Sub

    ''' <summary>Answers the next Question box and returns a box that gets its prompt.</summary>
    Protected Shared Function Answer(ByVal bYes As Boolean) As String()
        Dim said(0) As String
        WhenShown(Of Question)(Sub(f)
                                   said(0) = f.lblMsg.Text
                                   If bYes Then f.cmdYes.PerformClick() Else f.cmdNo.PerformClick()
                               End Sub)
        Return said
    End Function

    ''' <summary>Closes the next ErrorBox or Alert and returns a box that gets its message.</summary>
    Protected Shared Function Message(Of T As Form)() As String()
        Dim said(0) As String
        WhenShown(Of T)(Sub(f)
                            said(0) = If(TypeOf f Is Alert, CType(CObj(f), Alert).lblMsg.Text, CType(CObj(f), ErrorBox).lblMsg.Text)
                            f.Close()
                        End Sub)
        Return said
    End Function

    ''' <summary>
    ''' Types a path into the next file dialog and presses Open or Save, once the dialog's list holds its
    ''' folder's entries (here the test binaries' folder, never empty) and its thumbnail maker is not
    ''' waiting on the UI thread. Mono's dialog makes the thumbnails of the pictures it lists on a thread
    ''' that holds a lock while it waits on the UI thread, and Open or Save waits on that lock: pressed
    ''' at that moment, both wait for good. Holding the lock while pressing keeps the thread out.
    ''' </summary>
    Protected Shared Sub ChooseFile(ByVal sPath As String)
        WhenShown(Of Form)(Sub(f)
                               Dim fl As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                               Dim dlg As Object = f.GetType.GetField("owner", fl).GetValue(f)
                               Dim lv As ListView = CType(GetType(FileDialog).GetField("mwfFileView", fl).GetValue(dlg), ListView)
                               Dim maker As Object = lv.GetType.GetField("thumbCreator", fl).GetValue(lv)
                               Dim busy As Object = If(maker Is Nothing, New Object, maker.GetType.GetField("lockobject", fl).GetValue(maker))
                               If lv.Items.Count = 0 OrElse Not Threading.Monitor.TryEnter(busy) Then
                                   ChooseFile(sPath)
                                   Return
                               End If
                               Try
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", fl).GetValue(dlg), ComboBox).Text = sPath
                                   CType(GetType(FileDialog).GetField("openSaveButton", fl).GetValue(dlg), Button).PerformClick()
                               Finally
                                   Threading.Monitor.Exit(busy)
                               End Try
                           End Sub, "DialogForm")
    End Sub

    '''<summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Protected Shared Sub ClickOn(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    '''<summary>Clicks the first (browse) or second (act) button inside a text box.</summary>
    Protected Shared Sub ClickBoxButton(ByVal txt As TextBox, ByVal iButton As Integer)
        txt.Controls.OfType(Of Button).ElementAt(iButton).PerformClick()
    End Sub

    Protected Function Scalar(ByVal sSQL As String) As Object
        Using cmd As New SQLiteCommand(sSQL, modMain.cnl)
            Return cmd.ExecuteScalar
        End Using
    End Function

    Protected Sub Exec(ByVal sSQL As String)
        Using cmd As New SQLiteCommand(sSQL, modMain.cnl)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Adds an asset row with a photo, as the asset form saves it.</summary>
    Protected Sub AddAsset(ByVal sDesc As String, ByVal dCost As Double, Optional ByVal sDate As String = "2020/01/01", Optional ByVal iLoc As Object = Nothing, Optional ByVal iRoom As Object = Nothing)
        Using cmd As New SQLiteCommand("INSERT INTO Assets(Description,Cost,PurchaseDate,LocationUID,RoomUID,Photo,Image) VALUES(@d,@c,@p,@l,@r,@f,@i)", modMain.cnl)
            Dim ms As New MemoryStream
            Using bmp As New Bitmap(8, 8)
                bmp.SetPixel(0, 0, Color.FromArgb(CInt(dCost) Mod 255, 0, 0))
                bmp.Save(ms, Imaging.ImageFormat.Png)
            End Using
            cmd.Parameters.AddWithValue("@d", sDesc)
            cmd.Parameters.AddWithValue("@c", dCost)
            cmd.Parameters.AddWithValue("@p", sDate)
            cmd.Parameters.AddWithValue("@l", If(iLoc, DBNull.Value))
            cmd.Parameters.AddWithValue("@r", If(iRoom, DBNull.Value))
            cmd.Parameters.AddWithValue("@f", sDesc & ".png")
            cmd.Parameters.AddWithValue("@i", ms.ToArray)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The Description column as the list shows it, top to bottom.</summary>
    Protected Shared Function Listed() As String()
        Return Main.DataGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Description").Value.ToString).ToArray
    End Function

    ''' <summary>What the program handed to xdg-open, once the opener has written it down.</summary>
    Protected Function Opened() As String()
        Dim sw As Stopwatch = Stopwatch.StartNew
        Do Until File.Exists(XdgLog) OrElse sw.ElapsedMilliseconds > 5000
            Threading.Thread.Sleep(50)
        Loop
        Threading.Thread.Sleep(100)
        Return File.ReadAllLines(XdgLog)
    End Function

    ''' <summary>The page text of a PDF that the program handed to xdg-open.</summary>
    Protected Function OpenedPdf() As String
        Dim sFile As String = Opened().Last
        Dim rdr As New iTextSharp.text.pdf.PdfReader(sFile)
        Dim s As String = ""
        For p As Integer = 1 To rdr.NumberOfPages
            s &= Text.Encoding.GetEncoding(28591).GetString(rdr.GetPageContent(p)) & vbLf & "%PAGE" & vbLf
        Next
        rdr.Close()
        Return s
    End Function
End Class

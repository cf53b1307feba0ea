Imports System.IO
Imports System.Data.SQLite

''' <summary>
''' The program's globals and helpers, and its start: opens the data folder and the database,
''' reads the Config row and runs frmMain.
''' </summary>
Module modMain

    Public cnl As New SQLiteConnection
    Public gsAppData As String = ""
    Public gsAppTheme As String = ""
    Public gsFilter As String = ""
    Public gsOrderBy As String = ""
    Public giDefaultLocUID As Integer
    ' The ini that the start reads, in the application-data folder; Move writes the new folder there.
    Public gsIniFile As String = ""

    ' The tables and the one Config row of a new database.
    Private Const SCHEMA As String = "
CREATE TABLE Config (WindowState INTEGER DEFAULT 0, Top INTEGER DEFAULT 50, Left INTEGER DEFAULT 50,
  Width INTEGER DEFAULT 1024, Height INTEGER DEFAULT 720, Theme TEXT DEFAULT '', Filter TEXT DEFAULT '',
  OrderBy TEXT DEFAULT '', DefaultLocUID INTEGER DEFAULT 0);
INSERT INTO Config DEFAULT VALUES;
CREATE TABLE Locations (LocationUID INTEGER PRIMARY KEY, Description TEXT, Address1 TEXT DEFAULT '',
  Address2 TEXT DEFAULT '', City TEXT DEFAULT '', State TEXT DEFAULT '', ZipCode TEXT DEFAULT '',
  Phone TEXT DEFAULT '', IsDeleted INTEGER DEFAULT 0, IsDefault INTEGER DEFAULT 0);
CREATE TABLE Rooms (RoomUID INTEGER PRIMARY KEY, Description TEXT, IsDeleted INTEGER DEFAULT 0);
CREATE TABLE Assets (AssetUID INTEGER PRIMARY KEY, Description TEXT, LocationUID INTEGER, RoomUID INTEGER,
  Manufacturer TEXT, ModelNo TEXT, SerialNo TEXT, PurchaseDate TEXT, Cost REAL NOT NULL DEFAULT 0,
  PurchasedFrom TEXT, ReplacementCost REAL NOT NULL DEFAULT 0, DateAppraised TEXT, Inventoried TEXT,
  Photo TEXT, Image BLOB, Notes TEXT);
CREATE TABLE RelatedFiles (RelatedFileUID INTEGER PRIMARY KEY, AssetUID INTEGER, Description TEXT,
  Added TEXT, FilePath TEXT);"

    Sub Main()
        Application.EnableVisualStyles()
        Startup(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\ezAssets")
        Application.Run(frmMain)
    End Sub

    ''' <summary>
    ''' Opens the data folder (or the one its ezAssets.ini names), creates the database when it is
    ''' absent and reads the Config row into the globals and frmMain's window place.
    ''' </summary>
    Sub Startup(ByVal sAppData As String)
        gsAppData = sAppData
        gsIniFile = sAppData & "\ezAssets.ini"
        Directory.CreateDirectory(gsAppData)
        If File.Exists(gsIniFile) Then
            gsAppData = File.ReadAllLines(gsIniFile)(0).Trim
            Directory.CreateDirectory(gsAppData)
        End If

        Dim bNew As Boolean = Not File.Exists(gsAppData & "\ezAssets.db3")
        cnl.ConnectionString = "Data Source=" & gsAppData & "\ezAssets.db3;"
        cnl.Open()
        Using cmd As New SQLiteCommand(SCHEMA, cnl)
            If bNew Then cmd.ExecuteNonQuery()
            cmd.CommandText = "SELECT * FROM Config"
            Using rdr As SQLiteDataReader = cmd.ExecuteReader()
                rdr.Read()
                gsAppTheme = rdr("Theme").ToString
                gsFilter = rdr("Filter").ToString
                gsOrderBy = rdr("OrderBy").ToString
                giDefaultLocUID = Val(rdr("DefaultLocUID").ToString)
                frmMain.StartPosition = FormStartPosition.Manual
                frmMain.SetBounds(rdr("Left"), rdr("Top"), rdr("Width"), rdr("Height"))
                frmMain.WindowState = rdr("WindowState")
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A list grid shows only the columns it is given; whole rows are selected, one at a time, and a
    ''' read-only grid adds and deletes no rows.
    ''' </summary>
    Sub SetDataGridStyle(ByVal dg As DataGridView, ByVal bReadOnly As Boolean)
        dg.AutoGenerateColumns = False
        dg.ReadOnly = bReadOnly
        dg.AllowUserToAddRows = Not bReadOnly
        dg.AllowUserToDeleteRows = Not bReadOnly
        dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dg.MultiSelect = False
    End Sub

    ''' <summary>
    ''' The bytes of an Image column as an Image; bad data throws.
    ''' </summary>
    Function ByteToImage(ByVal bytes As Object) As Image
        Return Image.FromStream(New MemoryStream(CType(bytes, Byte())))
    End Function

    ''' <summary>
    ''' Pauses for the given milliseconds while the windows keep painting.
    ''' </summary>
    Sub Wait(ByVal iMilliseconds As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew
        Do While sw.ElapsedMilliseconds < iMilliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Hands a document or URL to the desktop: xdg-open on Linux, the shell elsewhere.
    ''' </summary>
    Sub OpenDocument(ByVal sPath As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start(New ProcessStartInfo("xdg-open", """" & sPath.Replace("\", "/") & """") With {.UseShellExecute = False})
        Else
            Process.Start(sPath)
        End If
    End Sub
End Module

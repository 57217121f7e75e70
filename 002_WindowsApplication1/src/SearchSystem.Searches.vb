' Runs the star-system search form: the constructor and the Load handler both read the Orbiter and
' database paths from MultiStarOrbiter.ini in CurDir. Each search button then opens a Jet OLE DB
' connection to the database file and looks up stars by coordinate, name or stellar type. A search
' counts the matching rows, shows the first star, then the first planet keyed by that star's
' displayed coordinate, then the first moon keyed by that planet's displayed index. The SQL
' strings, counts and current indexes are left in shared fields (Starsql, StarCount, CurntStar and
' their planet and moon counterparts) for the Next and Previous controls.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class SearchSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Directory_In is both the folder searched for the ini file and the first database path shown
    ''' in DataBasePath; an ini value replaces it when one is found.
    ''' </summary>
    Public Sub New(ByVal Directory_In As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.DataBasePath.Text = Directory_In
        ' CurDir must be set before the read, because both the ini location and the Orbiter
        ' fallback below come from it, and the Load handler reads it again.
        CurDir = Directory_In
        ' Add any initialization after the InitializeComponent() call.

        Dim reader As StreamReader
        Dim linein As String
        Dim gothcount As Integer = 0
        Dim count As Integer = 0
        Dim len_path As Integer
        Try
            ' If the file cannot be opened, the sub exits after two messages, so the paths keep
            ' their earlier values and the navigation controls below are not hidden here.
            reader = My.Computer.FileSystem.OpenTextFileReader(CurDir + "\MultiStarOrbiter.ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try

        Do While gothcount < 2

            linein = reader.ReadLine
            If linein = "[Orbiter Root Directory]" Then
                ' The line after the header is taken whole as the Orbiter folder, with no
                ' trimming.
                OrbiterRootPath = reader.ReadLine()
                gothcount = gothcount + 1
            End If

            If linein = "[MultiStarOrbiter Root Directory]" Then
                path = reader.ReadLine()
                len_path = Len(path)
                ' The last 20 characters of the database path, or all of a shorter one, are kept
                ' for TestPath; a TestPath result of 2 stops every search before the connection is
                ' built.
                pathtest = Mid(path, Math.Max(len_path - 19, 1), 20)
                ' The displayed path follows the ini value, so the box shows the file that later
                ' searches open.
                Me.DataBasePath.Text = path
                gothcount = gothcount + 1
            End If
            count = count + 1
            ' Stops after the fourth pass, even if a header is still missing.
            If count > 3 Then
                Exit Do
            End If
        Loop
        reader.Close()

        ' When orbiter.exe is not under the ini folder, the startup folder is used instead, after
        ' the user is told.
        If Not System.IO.File.Exists(OrbiterRootPath + "\orbiter.exe") Then
            MsgBox("Orbiter Directory not found: " + OrbiterRootPath)
            OrbiterRootPath = CurDir
        End If

        ' Navigation labels and buttons stay hidden until a search finds more than one star,
        ' planet or moon.
        Label11.Visible = False
        Label12.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label10.Visible = False
        Label9.Visible = False
        NextStar.Visible = False
        PrevStar.Visible = False
        NextPlan.Visible = False
        PrevPlan.Visible = False
        NextMoon.Visible = False
        PrevMoon.Visible = False

    End Sub

    ''' <summary>
    ''' Repeats the constructor's ini parse. It runs after the constructor, so CurDir already holds
    ''' Directory_In, and any values it reads overwrite those set earlier.
    ''' </summary>
    Private Sub SearchSystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim reader As StreamReader
        Dim linein As String
        Dim gothcount As Integer = 0
        Dim count As Integer = 0
        Dim len_path As Integer
        Try
            reader = My.Computer.FileSystem.OpenTextFileReader(CurDir + "\MultiStarOrbiter.ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try

        Do While gothcount < 2

            linein = reader.ReadLine

            If linein = "[Orbiter Root Directory]" Then
                OrbiterRootPath = reader.ReadLine()
                gothcount = gothcount + 1
            End If

            If linein = "[MultiStarOrbiter Root Directory]" Then
                path = reader.ReadLine()
                len_path = Len(path)
                ' For a 35-character path, the start is Max(16, 1) = 16, so characters 16 to 35
                ' are kept. For a 12-character path, the start is Max(-7, 1) = 1, so all 12 are
                ' kept.
                pathtest = Mid(path, Math.Max(len_path - 19, 1), 20)
                Me.DataBasePath.Text = path
                gothcount = gothcount + 1
            End If
            count = count + 1
            If count > 3 Then
                Exit Do
            End If
        Loop
        reader.Close()

        If Not System.IO.File.Exists(OrbiterRootPath + "\orbiter.exe") Then
            MsgBox("Orbiter Directory not found: " + OrbiterRootPath)
            OrbiterRootPath = CurDir
        End If

        Label11.Visible = False
        Label12.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label10.Visible = False
        Label9.Visible = False
        NextStar.Visible = False
        PrevStar.Visible = False
        NextPlan.Visible = False
        PrevPlan.Visible = False
        NextMoon.Visible = False
        PrevMoon.Visible = False

    End Sub

    Private openFileDialog1 As New OpenFileDialog()
    ''' <summary>
    ''' Database file path from the ini; each search inserts it into the connection string's data
    ''' source.
    ''' </summary>
    Private path As String = ""
    Private pathtest As String = ""
    ''' <summary>
    ''' Replaced by a new connection at the start of every search and passed to the count and
    ''' display helpers.
    ''' </summary>
    Private con As New OleDb.OleDbConnection

    ''' <summary>
    ''' Coordinate search: the text must be exactly six characters and numeric before any database
    ''' work, and the match on Star_Coord is exact.
    ''' </summary>
    Private Sub StarCoord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StarCoord.Click
        Dim srchcorstr As String
        Dim lowstar_x As Integer
        Dim uppstar_x As Integer
        Dim lowstar_y As Integer
        Dim uppstar_y As Integer
        Dim lowstar_z As Integer
        Dim uppstar_z As Integer
        ' For example, "051090" passes, "5109" fails the length test and "05a090" fails IsNumeric.
        ' Either failure clears and refocuses the box.
        If Len(TextBox1.Text) = 6 Then
            If Not IsNumeric(TextBox1.Text) Then
                MsgBox("Not a valid coordinate, please reenter.")
                TextBox1.Text = ""
                TextBox1.Focus()
                Exit Sub
            End If
        Else
            MsgBox("Not a valid coordinate, please reenter.")
            TextBox1.Text = ""
            TextBox1.Focus()
            Exit Sub
        End If

        ' A TestPath result of 2 ends the search before a connection is created.
        If TestPath(path, pathtest) = 2 Then
            Exit Sub
        End If

        con = New OleDb.OleDbConnection
        ' The path is enclosed in single quotes inside the data source value.
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"

        lowstar_x = Val(Mid(TextBox1.Text, 1, 2)) - 20
        If lowstar_x < 0 Then
            lowstar_x = 0
        End If
        uppstar_x = Val(Mid(TextBox1.Text, 1, 2)) + 20

        lowstar_y = Val(Mid(TextBox1.Text, 3, 2)) - 20
        If lowstar_y < 0 Then
            lowstar_y = 0
        End If
        uppstar_y = Val(Mid(TextBox1.Text, 3, 2)) + 20

        lowstar_z = Val(Mid(TextBox1.Text, 5, 2)) - 20
        If lowstar_z < 0 Then
            lowstar_z = 0
        End If
        uppstar_z = Val(Mid(TextBox1.Text, 5, 2)) + 20

        srchcorstr = "SELECT Count(*) FROM Stars"
        srchcorstr = srchcorstr + " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" + CStr(uppstar_x) + " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" + CStr(lowstar_x) + ")" + " AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" + CStr(uppstar_y) + " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" + CStr(lowstar_y) + ")"
        srchcorstr = srchcorstr + "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" + CStr(uppstar_z) + " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" + CStr(lowstar_z) + "));"

        If TextBox1.Text = "*" Then
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars"
        Else
            ' Doubling single quotes keeps a quote typed in the box literal inside the SQL string.
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars WHERE Star_Coord = '" + Replace(TextBox1.Text, "'", "''") + "'", con)
            Starsql = "SELECT * FROM Stars WHERE Star_Coord = '" + Replace(TextBox1.Text, "'", "''") + "'"
        End If

        ' The count is stored in StarCount so it outlives this handler.
        StarCount = GetStarCount(con, Starcmd)

        ' With no match, the star display is cleared and the planet and moon steps are skipped.
        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            Exit Sub
        End If

        If StarCount > 0 Then
            CurntStar = 0
            ' Index 0 is the first matching row. ShowStarData runs before the planet step, which
            ' then reads NbrPlanetsTextBox and Star_CoordTextBox.
            ShowStarData(Starsql, CurntStar, con)
            ' The box text is converted to a number for the comparison. For example, "3" shows
            ' NextPlan and loads the first planet, while "1" loads it with no Next control.
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                ' Planets are keyed by the coordinate of the star just shown, not by the search
                ' text, so name and type searches reach planets the same way.
                Planetcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'"
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)
                ' NbrMoonsTextBox is read after ShowPlanetData, and the moon step mirrors the
                ' planet step one level down.
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    ' Moons are keyed by Planet_IDXTextBox, the index of the planet just shown.
                    Mooncmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If
            End If
        End If

        ' NextStar appears only for more than one match; the Previous controls stay hidden because
        ' the first row is current.
        If StarCount > 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Name search: the text gets no format check. "*" selects every star, and any other text,
    ''' including an empty box, must equal Star_Name exactly.
    ''' </summary>
    Private Sub StarName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StarName.Click

        If TestPath(path, pathtest) = 2 Then
            Exit Sub
        End If

        con = New OleDb.OleDbConnection
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"

        ' The "*" branch drops the WHERE clause, so both the count and the row query cover the
        ' whole Stars table.
        If TextBox1.Text = "*" Then
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars"
        Else
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars WHERE Star_Name = '" + Replace(TextBox1.Text, "'", "''") + "'", con)
            Starsql = "SELECT * FROM Stars WHERE Star_Name = '" + Replace(TextBox1.Text, "'", "''") + "'"
        End If

        StarCount = GetStarCount(con, Starcmd)

        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            Exit Sub
        End If

        If StarCount > 0 Then
            CurntStar = 0
            ShowStarData(Starsql, CurntStar, con)
            ' From here on, the flow matches the coordinate search: first star, then its first
            ' planet, then that planet's first moon.
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                Planetcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'"
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    Mooncmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If
            End If
        End If

        If StarCount > 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Stellar type search with the same flow. The text, for example "G2V", must equal Stellar_Type
    ''' exactly, and "*" selects all stars.
    ''' </summary>
    Private Sub StellarType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StellarType.Click

        If TestPath(path, pathtest) = 2 Then
            Exit Sub
        End If

        con = New OleDb.OleDbConnection
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"

        If TextBox1.Text = "*" Then
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars"
        Else
            Starcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Stars WHERE Stellar_Type = '" + Replace(TextBox1.Text, "'", "''") + "'", con)
            Starsql = "SELECT * FROM Stars WHERE Stellar_Type = '" + Replace(TextBox1.Text, "'", "''") + "'"
        End If

        StarCount = GetStarCount(con, Starcmd)

        ' With no match, the star display is cleared and the handler returns before any planet or
        ' moon query.
        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            Exit Sub
        End If

        If StarCount > 0 Then
            CurntStar = 0
            ShowStarData(Starsql, CurntStar, con)
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                Planetcmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" + Replace(Star_CoordTextBox.Text, "'", "''") + "'"
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    Mooncmd = New OleDb.OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" + Replace(Planet_IDXTextBox.Text, "'", "''") + "'"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If
            End If
        End If

        ' NextStar is shown only when the type matched more than one star.
        If StarCount > 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

    End Sub

End Class

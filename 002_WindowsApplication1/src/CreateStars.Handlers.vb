' Generates star systems and writes them into a MultiStarOrbiter Access database through the Jet
' OLE DB provider. The constructor and the Load handler read MultiStarOrbiter.ini to find the
' Orbiter folder and the database path, and Open can choose the database by hand instead.
' Create_Click validates the input, fills name and stellar-type tables, and calls CreateSystem
' once per system. CreateSystem builds Stars, Planets and Moons rows from the panel boxes or from
' RandomGen and saves them through the adapters that OpenTable returns. StarExists, OpenTable and
' the adapters all share the field con, so Create_Click gives it a connection string before any of
' them run.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class CreateStars
    Inherits System.Windows.Forms.Form

    Dim openFileDialog1 As New OpenFileDialog()
    Public path As String = ""
    ''' <summary>
    ''' The last 20 characters of path, or the file name after Open. "MultiStarOrbiter.mdb" is
    ''' exactly 20 characters, so TestPath can compare against it either way.
    ''' </summary>
    Private pathtest As String = ""
    Private Star_Type As String = "G2V"
    Private SystemCoord As String = "505050"
    Private SystemName As String = "Sol"
    Private SystemMass As Double = 2.0E+30
    Private SystemSize As Double = 1392000.0
    Private SystemColorR As Double = 1.0
    Private SystemColorG As Double = 0.949019607843137
    Private SystemColorB As Double = 0.96078431372549
    Private SystemEpoch As String = "2000"
    Private MarsDist As Double = 227920000000.0
    Private PlutoDist As Double = 5874000000000.0
    ''' <summary>
    ''' VenusDist and PlutoDist bound a random planet's SemiMajorAxis, in the same units as
    ''' Astro_Unit (metres).
    ''' </summary>
    Private VenusDist As Double = 108210000000.0
    ''' <summary>
    ''' Upper bound of a random moon's SemiMajorAxis.
    ''' </summary>
    Private MoonDist As Double = 2548885638.0
    ''' <summary>
    ''' Star_Data holds Mass and Radius in solar units, and CreateSystem multiplies them by these
    ''' values.
    ''' </summary>
    Private SolarMass As Double = 1.9891E+30
    Private SolarRadius As Double = 696342000.0
    Private EarthMass As Double = 5.9736E+24

    Private MaxStars As Integer = 1
    ''' <summary>
    ''' RandomGen.Next(MaxPlanet + 1) gives 0 to 12 planets per random system; MaxMoon gives 0 to 67
    ''' moons per planet.
    ''' </summary>
    Private MaxPlanet As Integer = 12
    Private MaxMoon As Integer = 67

    ''' <summary>
    ''' Replaced before each use, with the database path in its connection string.
    ''' </summary>
    Private con As New OleDbConnection(Nothing)

    Dim LSun As Double = 4.72
    Dim Astro_Unit As Double = 149597870700.0

    ''' <summary>
    ''' Sets up the form, reads the ini and fills StellarTypeComboBox from Star_Data. If the ini or
    ''' the database is missing, it stops early and leaves the list empty.
    ''' </summary>
    Public Sub New(ByVal Directory_In As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim fs As System.IO.StreamReader
        Dim RootPath As String
        Dim XICount As Integer

        Dim danger As New OleDbDataAdapter
        Dim ds As New DataSet

        DatabasePath.Text = Directory_In
        CurDir = Directory_In

        ProgressBox1.BackColor = System.Drawing.Color.MediumSpringGreen
        ProgressBox1.Text = "Waiting"

        MaxStarsText.Text = MaxStars
        EpochTextBox.Text = 2000
        EpochTextBox1.Text = 2000

        XICount = 0
        Dim countwhile As Integer
        countwhile = 0

        'Check for the special config file that would exist should one start the program from within MultiStarOrbiter
        Try
            fs = My.Computer.FileSystem.OpenTextFileReader(CurDir & "\MultiStarOrbiter.ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try

        ' Stops when both section headers are found, or after four header reads, so both headers
        ' must appear near the top of the file. The line after each header is its value.
        Do While XICount < 2

            RootPath = fs.ReadLine
            If RootPath = "[Orbiter Root Directory]" Then
                OrbiterRootPath = fs.ReadLine
                XICount = XICount + 1
            End If
            If RootPath = "[MultiStarOrbiter Root Directory]" Then
                path = fs.ReadLine
                Dim z As Integer = Len(path)
                ' Keeps the last 20 characters, e.g. a 25-character path starts at 6. For paths of
                ' 20 characters or fewer, Max keeps the start at 1.
                pathtest = Mid$(path, Math.Max(z - 19, 1), 20)
                DatabasePath.Text = path
                XICount = XICount + 1
            End If

            countwhile = countwhile + 1
            If countwhile > 3 Then Exit Do

        Loop
        fs.Close()

        'Validate orbiter directory
        If System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe") = True Then
        Else
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            ' When orbiter.exe is not found, the startup directory is used as the Orbiter root.
            OrbiterRootPath = CurDir
        End If

        con = New OleDbConnection(Nothing)
        ' The path is quoted so that spaces in it don't break the connection string.
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        ' A database the ini does not name, or names wrongly, is chosen with Open, as without
        ' the ini.
        Try
            con.Open()
        Catch ex As Exception
            MsgBox("MultiStarOrbiter database not found: " & path)
            Exit Sub
        End Try
        sql = "SELECT * FROM Star_Data ORDER BY Stellar_Type"
        danger = New OleDbDataAdapter(sql, con)
        danger.Fill(ds, "Star_Data")
        danger.Dispose()
        con.Close()

        ' Stellar_Type serves as both the shown text and SelectedValue, and Create_Click looks the
        ' custom row up by that value.
        StellarTypeComboBox.DataSource = ds.Tables("Star_Data")

        Me.StellarTypeComboBox.ValueMember = "Stellar_Type"
        Me.StellarTypeComboBox.DisplayMember = "Stellar_Type"

    End Sub

    ''' <summary>
    ''' Runs after the constructor when the form first shows. It reads the ini again, so path and
    ''' OrbiterRootPath return to the ini's values, but the stellar-type list is not refilled here.
    ''' </summary>
    Private Sub CreateStars_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim fs As System.IO.StreamReader
        Dim RootPath As String
        Dim XICount As Integer

        ProgressBox1.BackColor = System.Drawing.Color.MediumSpringGreen
        ProgressBox1.Text = "Waiting"
        MaxStarsText.Text = MaxStars

        EpochTextBox.Text = 2000
        EpochTextBox1.Text = 2000

        XICount = 0
        Dim countwhile As Integer
        countwhile = 0

        'Check for the special config file that would exist should one start the program from within MultiStarOrbiter
        Try
            fs = My.Computer.FileSystem.OpenTextFileReader(CurDir & "\MultiStarOrbiter.ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try

        Do While XICount < 2

            RootPath = fs.ReadLine
            If RootPath = "[Orbiter Root Directory]" Then
                OrbiterRootPath = fs.ReadLine
                XICount = XICount + 1
            End If
            If RootPath = "[MultiStarOrbiter Root Directory]" Then
                path = fs.ReadLine
                Dim z As Integer = Len(path)
                pathtest = Mid$(path, Math.Max(z - 19, 1), 20)
                DatabasePath.Text = path
                XICount = XICount + 1
            End If

            countwhile = countwhile + 1
            If countwhile > 3 Then Exit Do

        Loop
        fs.Close()

        'Validate orbiter directory
        If System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe") = True Then
        Else
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            OrbiterRootPath = CurDir
        End If

    End Sub

    Private Sub Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open.Click

        openFileDialog1.Title = "Please Select a File"
        openFileDialog1.InitialDirectory = CurDir
        openFileDialog1.Filter = "All files (*.*)|*.*|Database files (*.mdb)|*.mdb"
        ' FilterIndex is 1-based, so 2 preselects the *.mdb filter.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True
        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            path = openFileDialog1.FileName
            ' Only the file name is kept here, which is what TestPath compares.
            pathtest = openFileDialog1.SafeFileName
            DatabasePath.Text = path

        End If

    End Sub

    ''' <summary>
    ''' Shared by every random choice, so systems made in one run draw from one sequence.
    ''' </summary>
    Private RandomGen As New Random

    ''' <summary>
    ''' Random creates MaxStarsText new systems, Custom one system from the System, Planet and Moon
    ''' details. The last system created is shown in the panels.
    ''' </summary>
    Private Sub Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create.Click
        Dim Names As New DataSet
        Dim coord As String

        ' TestPath returns 2 on failure.
        If TestPath(path, pathtest) = 2 Then Exit Sub
        ' The count must be a whole number of at least 1. For example, "2.5" fails because Int
        ' gives 2, and "0" fails the lower bound. The count is checked even in Custom mode.
        If Not IsNumeric(MaxStarsText.Text) OrElse Val(MaxStarsText.Text) < 1 OrElse Val(MaxStarsText.Text) <> Int(Val(MaxStarsText.Text)) Then
            MsgBox("Not a number, please reenter")
            Exit Sub
        End If
        ' The stellar type of a custom system is chosen in this list, which shows while Custom is
        ' checked; the first Create with Custom only shows it.
        If SelCustom.Checked And Not StellarTypeComboBox.Visible Then
            StellarTypeComboBox.Visible = True
            Exit Sub
        End If
        ' Hides the list again when Random is chosen.
        StellarTypeComboBox.Visible = SelCustom.Checked

        ' StarExists and OpenTable below both use con, so it must point at the chosen database
        ' first.
        con = New OleDbConnection(Nothing)
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        ' Like "######" accepts exactly six digits, e.g. "050505". A coordinate already in Stars
        ' is rejected.
        If SelCustom.Checked AndAlso (Not Star_CoordTextBox.Text Like "######" OrElse StarExists(Star_CoordTextBox.Text)) Then
            MsgBox("Not a valid coordinate, please reenter.")
            Exit Sub
        End If

        ProgressBox1.BackColor = System.Drawing.Color.DarkSalmon
        ProgressBox1.Text = "Running"
        ' LIKE "%" matches every row, so each lookup table is loaded whole into Names under its
        ' own name.
        OpenTable("SELECT * FROM Star_Data WHERE Stellar_Type LIKE ?", "%", Names, "Star_Data")
        OpenTable("SELECT * FROM Planet_Names WHERE Planet_Type LIKE ?", "%", Names, "Planet_Names")
        OpenTable("SELECT * FROM Moon_Names WHERE Moon_Type LIKE ?", "%", Names, "Moon_Names")
        If SelCustom.Checked Then
            ' Single quotes are doubled so that the Select filter stays valid. The first matching
            ' Star_Data row is used.
            CreateSystem(Star_CoordTextBox.Text, Names.Tables("Star_Data").Select("Stellar_Type = '" & Replace(StellarTypeComboBox.SelectedValue, "'", "''") & "'")(0), Names)
        Else
            For i As Integer = 1 To CInt(MaxStarsText.Text)
                ' A coordinate not yet in Stars: two digits each for X, Y and Z.
                Do
                    coord = Format(RandomGen.Next(100), "00") & Format(RandomGen.Next(100), "00") & Format(RandomGen.Next(100), "00")
                Loop While StarExists(coord)
                ' Next(Count) yields 0 to Count-1. Each system is saved before the next coordinate
                ' is drawn, so StarExists also sees coordinates made earlier in this loop.
                CreateSystem(coord, Names.Tables("Star_Data").Rows(RandomGen.Next(Names.Tables("Star_Data").Rows.Count)), Names)
            Next
        End If

        PrintConfCtrl.Visible = True
        ProgressBox1.BackColor = System.Drawing.Color.Yellow
        ProgressBox1.Text = "Done"
    End Sub

    ''' <summary>
    ''' Writes one system, its Stars row, its Planets rows and their Moons rows, then shows the
    ''' star, its first planet and the first moon.
    ''' </summary>
    Private Sub CreateSystem(ByVal coord As String, ByVal StarData As DataRow, ByVal Names As DataSet)
        Dim ds As New DataSet
        ' The coordinate is new, so these queries normally return no rows. They supply each
        ' table's schema and the adapters that save the new rows.
        Dim StarAdapter As OleDbDataAdapter = OpenTable("SELECT * FROM Stars WHERE Star_Coord = ?", coord, ds, "Stars")
        Dim PlanetAdapter As OleDbDataAdapter = OpenTable("SELECT * FROM Planets WHERE Star_Coord = ?", coord, ds, "Planets")
        ' Moon indexes begin with the planet index, which begins with the coordinate, so this
        ' prefix matches every moon of the system.
        Dim MoonAdapter As OleDbDataAdapter = OpenTable("SELECT * FROM Moons WHERE Planet_IDX LIKE ?", coord & "%", ds, "Moons")
        Dim Star As DataRow = ZeroRow(ds.Tables("Stars"))
        Dim Planet As DataRow
        Dim Moon As DataRow
        ' e.g. coord "123456" gives "MS123456".
        Dim Name As String = "MS" & coord

        If SelCustom.Checked Then
            ' The form has no box for the texture numbers, so the first default ones are used.
            BoxesToRow(Panel2, Star)
            If Planet_IDXTextBox.Text.Trim <> "" Then
                Planet = ZeroRow(ds.Tables("Planets"))
                BoxesToRow(Panel3, Planet)
                Planet("Star_Coord") = coord
                ' Custom planets and moons take the first type in the name tables.
                Planet("Planet_Type") = Names.Tables("Planet_Names").Rows(0)("Planet_Nbr")
                ' A custom planet owns at most one moon, counted only when the moon's index box is
                ' filled.
                Planet("NbrMoons") = IIf(Moon_IDXTextBox.Text.Trim <> "", 1, 0)
                ds.Tables("Planets").Rows.Add(Planet)
            End If
            If Moon_IDXTextBox.Text.Trim <> "" Then
                Moon = ZeroRow(ds.Tables("Moons"))
                BoxesToRow(Panel4, Moon)
                Moon("Moon_Type") = Names.Tables("Moon_Names").Rows(0)("Moon_Nbr")
                ds.Tables("Moons").Rows.Add(Moon)
            End If
        Else
            Star("System_Name") = Name & " System"
            Star("Star_Name") = Name
            ' e.g. Stellar_Type "G" and a draw of 2 give "G2V".
            Star("Star_Type") = StarData("Stellar_Type") & RandomGen.Next(10) & "V"
            Star("Mass") = StarData("Mass") * SolarMass
            Star("Radius") = StarData("Radius") * SolarRadius
            Star("Star_ColorR") = StarData("Star_ColorR")
            Star("Star_ColorG") = StarData("Star_ColorG")
            Star("Star_ColorB") = StarData("Star_ColorB")
            ' Next(13) gives 0 to 12, and a draw of 0 makes a system with no planets.
            For PlanetNbr As Integer = 1 To RandomGen.Next(MaxPlanet + 1)
                Planet = ZeroRow(ds.Tables("Planets"))
                ' Two-digit suffix, e.g. "12345603" for planet 3.
                Planet("Planet_IDX") = coord & Format(PlanetNbr, "00")
                Planet("Star_Coord") = coord
                ' Letters start at "b" for planet 1, so planet 12 is "m".
                Planet("Planet_Name") = Name & Chr(Asc("a") + PlanetNbr)
                Planet("Planet_Type") = Names.Tables("Planet_Names").Rows(RandomGen.Next(Names.Tables("Planet_Names").Rows.Count))("Planet_Nbr")
                Planet("Epoch") = Val(EpochTextBox.Text)
                ' Uniform between VenusDist and PlutoDist.
                Planet("SemiMajorAxis") = VenusDist + RandomGen.NextDouble() * (PlutoDist - VenusDist)
                ' 0.05 to 10.05 Earth masses; Size is 0.003 to 0.103 solar radii.
                Planet("Mass") = EarthMass * (0.05 + RandomGen.NextDouble() * 10)
                Planet("Size") = SolarRadius * (0.003 + RandomGen.NextDouble() * 0.1)
                Planet("AlbedoR") = RandomGen.NextDouble()
                Planet("AlbedoG") = RandomGen.NextDouble()
                Planet("AlbedoB") = RandomGen.NextDouble()
                ' Next(68) gives 0 to 67 moons, and "00" formatting keeps each moon suffix at two
                ' digits.
                Planet("NbrMoons") = RandomGen.Next(MaxMoon + 1)
                For MoonNbr As Integer = 1 To Planet("NbrMoons")
                    Moon = ZeroRow(ds.Tables("Moons"))
                    ' e.g. "1234560307" for moon 7 of planet 3.
                    Moon("Moon_IDX") = Planet("Planet_IDX") & Format(MoonNbr, "00")
                    Moon("Planet_IDX") = Planet("Planet_IDX")
                    Moon("Moon_Name") = Planet("Planet_Name") & MoonNbr
                    Moon("Moon_Type") = Names.Tables("Moon_Names").Rows(RandomGen.Next(Names.Tables("Moon_Names").Rows.Count))("Moon_Nbr")
                    Moon("Epoch") = Val(EpochTextBox1.Text)
                    ' 1 - NextDouble lies in (0, 1], so the axis is above 0 and at most MoonDist.
                    Moon("SemiMajorAxis") = MoonDist * (1 - RandomGen.NextDouble())
                    Moon("Mass") = EarthMass * (0.0001 + RandomGen.NextDouble() * 0.02)
                    Moon("Size") = SolarRadius * (0.0003 + RandomGen.NextDouble() * 0.004)
                    Moon("AlbedoR") = RandomGen.NextDouble()
                    Moon("AlbedoG") = RandomGen.NextDouble()
                    Moon("AlbedoB") = RandomGen.NextDouble()
                    ds.Tables("Moons").Rows.Add(Moon)
                Next
                ' A planet is added after all its moons have been built.
                ds.Tables("Planets").Rows.Add(Planet)
            Next
        End If
        ' Set after both branches, so in Custom mode the coordinate checked in Create_Click
        ' overrides the box value.
        Star("Star_Coord") = coord
        Star("Stellar_Type") = StarData("Stellar_Type")
        ' Counts every Planets row for this coordinate, which here means only the new ones.
        Star("NbrPlanets") = ds.Tables("Planets").Rows.Count
        ds.Tables("Stars").Rows.Add(Star)

        ' Each builder generates the insert commands for its adapter's Update. The brackets let
        ' column names that need quoting be used.
        For Each Adapter As OleDbDataAdapter In {StarAdapter, PlanetAdapter, MoonAdapter}
            Dim combuilder As New OleDbCommandBuilder(Adapter)
            combuilder.QuotePrefix = "["
            combuilder.QuoteSuffix = "]"
        Next
        ' Stars are saved first, then Planets, then Moons.
        StarAdapter.Update(ds, "Stars")
        PlanetAdapter.Update(ds, "Planets")
        MoonAdapter.Update(ds, "Moons")

        RowToBoxes(StarData, Panel1)
        RowToBoxes(Star, Panel2)
        ' Nothing empties the panel when the system has no planet or no moon.
        RowToBoxes(If(ds.Tables("Planets").Rows.Count > 0, ds.Tables("Planets").Rows(0), Nothing), Panel3)
        RowToBoxes(If(ds.Tables("Moons").Rows.Count > 0, ds.Tables("Moons").Rows(0), Nothing), Panel4)
    End Sub

    ''' <summary>
    ''' Opens and closes con itself, so con must be closed when this is called.
    ''' </summary>
    Private Function StarExists(ByVal coord As String) As Boolean
        Dim cmd As New OleDbCommand("SELECT Count(*) FROM Stars WHERE Star_Coord = ?", con)
        cmd.Parameters.AddWithValue("Star_Coord", coord)
        con.Open()
        StarExists = cmd.ExecuteScalar > 0
        con.Close()
    End Function

    ''' <summary>
    ''' Binds key to the query's single "?" parameter. Fill opens and closes a closed connection
    ''' itself. The adapter is returned so that it can later save rows added to the table.
    ''' </summary>
    Private Function OpenTable(ByVal sql As String, ByVal key As String, ByVal ds As DataSet, ByVal table As String) As OleDbDataAdapter
        OpenTable = New OleDbDataAdapter(sql, con)
        OpenTable.SelectCommand.Parameters.AddWithValue("Key", key)
        OpenTable.Fill(ds, table)
    End Function

    ''' <summary>
    ''' A new row with every column 0 (text "0", Yes/No False), so that no column is left empty.
    ''' </summary>
    Private Shared Function ZeroRow(ByVal table As DataTable) As DataRow
        ' The row is not yet in the table; the caller adds it. On a text column, 0 becomes "0".
        Dim row As DataRow = table.NewRow
        For Each column As DataColumn In table.Columns
            row(column) = 0
        Next
        Return row
    End Function

    ''' <summary>
    ''' The boxes of a details panel are named after the columns they hold, MassTextBox2 holding
    ''' Mass. An empty number counts as 0.
    ''' </summary>
    Private Shared Sub BoxesToRow(ByVal panel As Panel, ByVal row As DataRow)
        For Each box As Control In panel.Controls
            ' Removes "TextBox" and any trailing digits, e.g. "MassTextBox2" becomes "Mass" and
            ' "Star_CoordTextBox" becomes "Star_Coord".
            Dim column As String = System.Text.RegularExpressions.Regex.Replace(box.Name, "TextBox\d*$", "")
            If TypeOf box Is TextBox AndAlso row.Table.Columns.Contains(column) Then
                ' Val reads leading digits and gives 0 for empty text, e.g. "12 km" becomes 12.
                If row.Table.Columns(column).DataType Is GetType(String) Then row(column) = box.Text.Trim Else row(column) = Val(box.Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows a row in the panel's boxes, or empties them when there is no row. The Epoch boxes keep
    ''' what the user set, as the next systems take their epoch from them.
    ''' </summary>
    Private Shared Sub RowToBoxes(ByVal row As DataRow, ByVal panel As Panel)
        For Each box As Control In panel.Controls
            Dim column As String = System.Text.RegularExpressions.Regex.Replace(box.Name, "TextBox\d*$", "")
            If TypeOf box Is TextBox AndAlso column <> "Epoch" AndAlso (row Is Nothing OrElse row.Table.Columns.Contains(column)) Then
                ' A row from ZeroRow or the database fills every box; Nothing gives empty text.
                box.Text = If(row Is Nothing, "", CStr(row(column)))
            End If
        Next
    End Sub

    Private Sub PrintConfCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintConfCtrl.Click

        ' After a random run, RowToBoxes has put the last system's coordinate into
        ' Star_CoordTextBox, so that system is passed on.
        Dim newForm As New PrintConf(Star_CoordTextBox.Text, OrbiterRootPath, path)
        Me.Hide()
        newForm.ShowDialog()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Returns 1 when the path is set and the file name matches "MultiStarOrbiter.mdb" in any case;
    ''' otherwise it shows why and returns 2.
    ''' </summary>
    Private Shared Function TestPath(ByVal path As String, ByVal pathtest As String) As Integer
        Dim temp As Integer = 1
        If path = "" Then
            MsgBox("No file selected")
            temp = 2
        ElseIf StrComp(pathtest, "MultiStarOrbiter.mdb", CompareMethod.Text) <> 0 Then
            MsgBox("Not an MultiStarOrbiter file")
            temp = 2
        End If
        Return temp
    End Function

End Class

' Generates configuration files for a star system from an OLE DB (Jet) database. The form takes a
' star coordinate and looks up the star. It writes a system file listing the star, its planets and
' their moons, plus one file per body. The database path comes from the constructor's DataPath and
' is copied into OrbiterRootPath on Load, while every output path is built from the folder shown
' in RootPathText, which the user may change with the folder browser. PrintSys_Click does all the
' work in one pass, keeping the system file writer swM and the connection open across the planet
' and moon loops and closing both at the end. Textures are copied within the Textures folder so
' that each body's texture file carries its name, and ProgressBox shows Waiting, Running and Done
' as a run progresses.
Imports System
Imports System.Random
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.IO

Public Class PrintConf
    ''' <summary>
    ''' Holds the constructor's coordinate (passedInText) and output root folder (passedInText2) so
    ''' Load can put them back into the text boxes.
    ''' </summary>
    Dim passedInText As String
    Dim passedInText2 As String
    ''' <summary>
    ''' Kept as a field so SelectOrbiter_Click reuses one dialog, resetting it before each show.
    ''' </summary>
    Dim FolderBrowserDialog1 As New System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' Set from CurDir on Load and used as the Jet data source, so it names the database file
    ''' rather than the output folder.
    ''' </summary>
    Dim OrbiterRootPath As String
    ''' <summary>
    ''' Subfolder names carry leading and trailing backslashes and are appended directly to
    ''' RootPathText.Text, e.g. a root of C:\Sim plus \Config\ gives C:\Sim\Config\.
    ''' </summary>
    Dim OrbiterConf As String = "\Config\"
    Dim OrbiterMesh As String = "\Meshes\"
    Dim OrbiterScenarios As String = "\Scenarios\"
    Dim OrbiterTextures As String = "\Textures\"
    ''' <summary>
    ''' Default coordinate, overwritten by the trimmed SysCoord text at the start of each run.
    ''' </summary>
    Dim SystemCoords As String = "505050"
    ''' <summary>
    ''' Replaced with a new connection on every PrintSys click.
    ''' </summary>
    Private con As New OleDb.OleDbConnection(Nothing)
    ''' <summary>
    ''' Database path from the constructor, copied into OrbiterRootPath when the form loads.
    ''' </summary>
    Dim CurDir As String
    ''' <summary>
    ''' Fills the path and coordinate boxes before the form is shown and keeps copies in fields;
    ''' DataPath is only stored here and becomes the database path on Load.
    ''' </summary>
    Public Sub New(ByVal Coord_In As String, ByVal OrbiterPath As String, ByVal DataPath As String)

        ' This call is required by the designer.

        InitializeComponent()
        passedInText = Coord_In
        passedInText2 = OrbiterPath
        RootPathText.Text = passedInText2
        SysCoord.Text = passedInText
        CurDir = DataPath
        ProgressBox.BackColor = Color.MediumSpringGreen
        ProgressBox.Text = "Waiting"
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Repeats the constructor's text setup and copies CurDir into OrbiterRootPath; PrintSys_Click
    ''' relies on this having run, since its connection string is built from OrbiterRootPath.
    ''' </summary>
    Private Sub PrintConf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RootPathText.Text = passedInText2

        SysCoord.Text = passedInText
        ProgressBox.BackColor = Color.MediumSpringGreen
        ProgressBox.Text = "Waiting"

        OrbiterRootPath = CurDir
    End Sub

    ''' <summary>
    ''' Lets the user pick the output root; only an OK result changes RootPathText, and the database
    ''' path in OrbiterRootPath is unaffected.
    ''' </summary>
    Private Sub SelectOrbiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOrbiter.Click
        ' For the FBD object to update, you must reset the RootFolder property
        FolderBrowserDialog1.Reset()

        ' Starting the browser at My Computer lets any drive be chosen.
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.Description = "Navigate to the Orbiter root folder"

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RootPathText.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Looks up one star by coordinate and writes the system file, the star's own file, Su.cfg, and
    ''' a file for each planet and moon not flagged as original, copying textures along the way. It
    ''' asks for confirmation first and stops early, closing the connection, if the star is missing
    ''' or the system file cannot be opened.
    ''' </summary>
    Private Sub PrintSys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSys.Click
        Dim nPlRow As DataRow
        Dim nPlTable As DataTable
        Dim GenoptPlanets As Integer
        Dim SysName As String
        Dim SysFile As String
        Dim sw As StreamWriter
        Dim Sw2 As StreamWriter
        Dim swP As StreamWriter
        Dim typ As Object
        Dim TexFile As String
        Dim TexFromPath As String
        Dim MesFile As String
        Dim TexToPath As String
        Dim PlIdx As Integer
        Dim PlCfgFile As String
        Dim swM As StreamWriter
        Dim MoonName As String
        Dim MoonUIDX As String
        Dim MoonCfg As String
        Dim i As Integer
        Dim nUIDX As String
        Dim MoonRow As DataRow
        Dim MoonTable As DataTable
        Dim nMoonTableName As String
        Dim nPlTableName As String
        Dim nPlanetRow As DataRow
        Dim nMoonRow As DataRow
        Dim nMoonTable As DataTable
        Dim nPlanetTableName As String
        Dim nPlanetRowName As String
        Dim NbrMoons As Integer

        ProgressBox.BackColor = Color.DarkSalmon
        ProgressBox.Text = "Running"
        ' Cancel restores the Waiting state and returns before anything is read or written.
        Dim response As MsgBoxResult = MsgBox(" Are you sure?", MsgBoxStyle.OkCancel)
        If response = MsgBoxResult.Cancel Then
            ProgressBox.BackColor = Color.MediumSpringGreen
            ProgressBox.Text = "Waiting"
            Exit Sub
        End If
        ' A new connection per run picks up OrbiterRootPath as set on Load; the Jet 4.0 provider
        ' treats it as the database file.
        con = New OleDb.OleDbConnection(Nothing)
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & OrbiterRootPath & "'"

        SystemCoords = SysCoord.Text.Trim
        ' Jet OLE DB binds ? parameters by position, so the name given to AddWithValue below is
        ' only a label.
        nPlTableName = "SELECT * FROM Stars" & " WHERE Star_Coord = ?"

        ' The connection was just created closed, so this opens it on every run.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim nPlDataset As New DataSet()
        Dim nPlDataAd As New OleDbDataAdapter(nPlTableName, con)
        nPlDataAd.SelectCommand.Parameters.AddWithValue("Star_Coord", SystemCoords)
        nPlDataAd.Fill(nPlDataset, "Stars")

        nPlTable = nPlDataset.Tables("Stars")
        Try
            ' An empty result makes Rows(0) throw, which is reported as no star having this
            ' coordinate; when several rows match, only the first is used.
            nPlRow = nPlTable.Rows(0)
        Catch e1 As Exception
            MsgBox("System not found " & SysCoord.Text)
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            Exit Sub
        End Try
        ' System_Name names the system file and Star_Name the star's own file, e.g. names S and T
        ' give Config\S.cfg and Config\T.cfg under the root.
        SysName = nPlRow.Item("System_Name")
        nPlanetRowName = nPlRow.Item("Star_Name")
        SysFile = RootPathText.Text & OrbiterConf & SysName & ".cfg"
        MesFile = RootPathText.Text & OrbiterMesh
        Try
            ' Passing False overwrites any existing file; any failure opening it is reported as a
            ' missing Config folder.
            swM = My.Computer.FileSystem.OpenTextFileWriter(SysFile, False)
        Catch e1 As Exception
            MsgBox("Orbiter Directory not found: " & RootPathText.Text & OrbiterConf)
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            Exit Sub
        End Try

        PlCfgFile = RootPathText.Text & OrbiterConf & nPlanetRowName & ".cfg"
        sw = My.Computer.FileSystem.OpenTextFileWriter(PlCfgFile, False)

        ' swM stays open until the end of the run; the Star1 line is written now, and the Planet
        ' and Moon lines are appended inside the loops below.
        swM.WriteLine("; === Configuration file for the Star system ===")
        swM.WriteLine("Name = " & SysName)
        swM.WriteLine("")
        swM.WriteLine("Star1 = " & nPlanetRowName)

        sw.WriteLine("; === Configuration file for the Star")
        sw.WriteLine("Name = " & nPlanetRowName)
        sw.WriteLine("")
        sw.WriteLine("; === Physical Parameters ===")

        sw.WriteLine("Mass = " & nPlRow.Item("Mass"))
        sw.WriteLine("Size = " & nPlRow.Item("Radius"))

        ' The leading semicolon writes the colour as a commented-out line in the star's file,
        ' while Su.cfg below gets it as an active AlbedoRGB entry.
        sw.WriteLine(";AlbedoRGB = " & nPlRow.Item("Star_ColorR") & " " & nPlRow.Item("Star_ColorG") & " " & nPlRow.Item("Star_ColorB"))

        sw.Close()

        ' Su.cfg is always written under this fixed name from the same star row, whatever the star
        ' is called.
        PlCfgFile = RootPathText.Text & OrbiterConf & "Su.cfg"
        sw = My.Computer.FileSystem.OpenTextFileWriter(PlCfgFile, False)

        sw.WriteLine("; === Configuration file for Su")
        sw.WriteLine("Name = Su")
        sw.WriteLine("EllipticOrbit = True")
        sw.WriteLine("HasElements = True")
        sw.WriteLine("")
        sw.WriteLine("; === Physical Parameters ===")

        sw.WriteLine("Mass = " & nPlRow.Item("Mass"))
        sw.WriteLine("Size = " & nPlRow.Item("Radius"))
        sw.WriteLine("AlbedoRGB = " & nPlRow.Item("Star_ColorR") & " " & nPlRow.Item("Star_ColorG") & " " & nPlRow.Item("Star_ColorB"))
        sw.WriteLine("")

        sw.WriteLine("; === Planetary Mean Orbits ===")

        ' The orbit of Su is fixed as a tiny circular, uninclined orbit with epoch 2000.0; only
        ' the angular elements come from the row.
        sw.WriteLine("Epoch = 2000.0")
        sw.WriteLine("SemiMajorAxis = 0.001")
        sw.WriteLine("Eccentricity = 0")
        sw.WriteLine("Inclination = 0")
        sw.WriteLine("LongAscNode = " & nPlRow.Item("LongAscNode"))
        sw.WriteLine("LongPerihelion = " & nPlRow.Item("LongPerihelion"))
        sw.WriteLine("MeanLongitude = " & nPlRow.Item("MeanLongitude"))
        sw.WriteLine("")
        sw.WriteLine("; === Rotation Elements ===")
        sw.WriteLine("SidRotPeriod = " & nPlRow.Item("SidRotPeriod"))

        sw.WriteLine("Obliquity = " & nPlRow.Item("Obliquity"))
        sw.WriteLine("LAN = " & nPlRow.Item("LAN"))

        sw.WriteLine("")
        sw.WriteLine("; === Data for the Visual ===")
        sw.WriteLine("MaxPatchResolution = 0")
        sw.Close()

        ' Any Stellar_Type not listed below keeps the G texture.
        TexFile = "SunMapG.dds"
        ' Matches the whole Stellar_Type value exactly, so a value such as K5 matches no case and
        ' keeps the G texture.
        Select Case nPlRow.Item("Stellar_Type")
            Case "O"
                TexFile = "SunMapO.dds"
            Case "B"
                TexFile = "SunMapB.dds"
            Case "A"
                TexFile = "SunMapA.dds"
            Case "F"
                TexFile = "SunMapF.dds"
            Case "G"
                TexFile = "SunMapG.dds"
            Case "K"
                TexFile = "SunMapK.dds"
            Case "M"
                TexFile = "SunMapM.dds"
            Case "R"
                TexFile = "SunMapR.dds"
            Case "N"
                TexFile = "SunMapN.dds"
        End Select
        ' The chosen texture is copied over the single SunMap.dds, so only one star texture is in
        ' place at a time.
        TexToPath = RootPathText.Text & OrbiterTextures & "SunMap.dds"
        TexFromPath = RootPathText.Text & OrbiterTextures & Trim(TexFile)
        Try
            ' Errors are ignored so a missing SunMap.dds does not stop the run; if the source
            ' texture is also missing, the run continues with no SunMap.dds in place.
            My.Computer.FileSystem.DeleteFile(TexToPath)
        Catch e1 As Exception
        End Try
        If Not (System.IO.File.Exists(TexFromPath)) Then
            MsgBox("Texture " & TexFile & " Does not exist.")
        Else
            ' AllDialogs shows the shell's progress and error dialogs, and cancelling one skips
            ' the copy instead of throwing.
            My.Computer.FileSystem.CopyFile(TexFromPath, TexToPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        End If

        ' The planet count comes from the star row, not from the query result; the Planets query
        ' must return at least this many rows, since Rows(PlIdx) is indexed directly.
        GenoptPlanets = nPlRow.Item("NbrPlanets")
        If GenoptPlanets > 0 Then

            Dim nPlanetDataset As DataTable

            ' Ordering by SemiMajorAxis numbers the planets from the innermost outward, so the
            ' closest becomes Planet1.
            nPlTableName = "SELECT * FROM Planets" & " WHERE Star_Coord = ?" & " ORDER BY SemiMajorAxis;"

            Dim nPlanetDataAd As New OleDbDataAdapter(nPlTableName, con)
            nPlanetDataAd.SelectCommand.Parameters.AddWithValue("Star_Coord", nPlRow.Item("Star_Coord").ToString())

            Dim nPlanetAdo As New DataSet()
            nPlanetDataAd.Fill(nPlanetAdo, "Planets")

            nPlanetDataset = nPlanetAdo.Tables("Planets")


            For PlIdx = 0 To GenoptPlanets - 1
                nPlanetRow = nPlanetDataset.Rows(PlIdx)
                nPlanetRowName = nPlanetRow.Item("Planet_Name")

                PlCfgFile = RootPathText.Text & OrbiterConf & nPlanetRowName & ".cfg"

                NbrMoons = nPlanetRow.Item("NbrMoons")

                ' Str puts a leading space before positive numbers, so Trim turns Str(1) into 1
                ' and the line reads Planet1 = name.
                swM.WriteLine("Planet" & Trim(Str(PlIdx + 1)) & " = " & nPlanetRowName)
                ' Planets flagged OrigPlanet get no file written, but they are still listed in the
                ' system file and still go through the texture step below.
                If Not nPlanetRow.Item("OrigPlanet") Then
                    swP = My.Computer.FileSystem.OpenTextFileWriter(PlCfgFile, False)
                    swP.WriteLine("; ===   configuration file for the Planet")
                    swP.WriteLine("Name = " & nPlanetRowName)
                    swP.WriteLine("EllipticOrbit = TRUE")
                    swP.WriteLine("HasElements = TRUE")
                    swP.WriteLine("")
                    swP.WriteLine("; === Planetary Mean Orbits ===")
                    swP.WriteLine("Epoch = " & nPlanetRow.Item("Epoch"))
                    swP.WriteLine("SemiMajorAxis = " & nPlanetRow.Item("SemiMajorAxis"))
                    swP.WriteLine("Eccentricity = " & nPlanetRow.Item("Eccentricty"))
                    swP.WriteLine("Inclination = " & nPlanetRow.Item("Inclination"))
                    swP.WriteLine("LongAscNode = " & nPlanetRow.Item("LongAscNode"))
                    swP.WriteLine("LongPerihelion = " & nPlanetRow.Item("LongPeriphelion"))
                    swP.WriteLine("MeanLongitude = " & nPlanetRow.Item("MeanLongitude"))
                    swP.WriteLine("")
                    swP.WriteLine("; === Physical Parameters ===")
                    swP.WriteLine("Mass = " & nPlanetRow.Item("Mass"))
                    swP.WriteLine("Size = " & nPlanetRow.Item("Size"))
                    swP.WriteLine("AlbedoRGB = " & nPlanetRow.Item("AlbedoR") & " " & nPlanetRow.Item("AlbedoG") & " " & nPlanetRow.Item("AlbedoB"))

                    swP.WriteLine("")
                    swP.WriteLine("; === Visualisation Parameters ===")
                    swP.WriteLine("MaxPatchResolution = 6")
                    swP.WriteLine("")
                    swP.WriteLine("; === Rotation Elements ===")
                    ' Each optional entry is written only when its value is above zero, so a zero
                    ' or negative value leaves the key out of the file.
                    If nPlanetRow.Item("SidrealRotPeriod") > 0 Then swP.WriteLine("SidRotPeriod = " & nPlanetRow.Item("SidrealRotPeriod"))
                    If nPlanetRow.Item("SidrealOff") > 0 Then swP.WriteLine("SidrealOff = " & nPlanetRow.Item("SidrealOff"))
                    If nPlanetRow.Item("Obliquity") > 0 Then swP.WriteLine("Obliquity = " & nPlanetRow.Item("Obliquity"))
                    If nPlanetRow.Item("LAN") > 0 Then swP.WriteLine("LAN = " & nPlanetRow.Item("LAN"))
                    ' RingsL above zero switches on the ring section; RingsU is then written as
                    ' the outer radius without its own check.
                    If nPlanetRow.Item("RingsL") > 0 Then
                        swP.WriteLine("")
                        swP.WriteLine("; === Ring Parameters ===")
                        swP.WriteLine("RingMinRadius = " & nPlanetRow.Item("RingsL"))
                        swP.WriteLine("RingMaxRadius = " & nPlanetRow.Item("RingsU"))
                    End If

                    ' The haze and cloud entries sit inside this block, so a body with no surface
                    ' pressure gets none of them even if their columns are set.
                    If nPlanetRow.Item("AtmPressure0") > 0 Then
                        swP.WriteLine("")
                        swP.WriteLine("; === Atmospheric Parameters")
                        swP.WriteLine("AtmPressure0 = " & nPlanetRow.Item("AtmPressure0"))
                        swP.WriteLine("AtmDensity0 = " & nPlanetRow.Item("AtmDensity0"))
                        swP.WriteLine("AtmGasConstant = " & nPlanetRow.Item("AtmGasConstant"))
                        swP.WriteLine("AtmGamma = " & nPlanetRow.Item("AtmGamma"))
                        swP.WriteLine("AtmAltLimit = " & nPlanetRow.Item("AtmAltLimit"))
                        swP.WriteLine("AtmHorizonAlt = " & nPlanetRow.Item("AtmHorizonAlt"))
                        swP.WriteLine("AtmColor0 = " & nPlanetRow.Item("AtmColor_R") & " " & nPlanetRow.Item("AtmColor_G") & " " & nPlanetRow.Item("AtmColor_B"))
                        swP.WriteLine("AtmHazeColor = " & nPlanetRow.Item("AtmHazeColor_R") & " " & nPlanetRow.Item("AtmHazeColor_G") & " " & nPlanetRow.Item("AtmHazeColor_B"))
                        If nPlanetRow.Item("AtmHazeDens") > 0 Then swP.WriteLine("AtmHazeDensity = " & nPlanetRow.Item("AtmHazeDens"))
                        If nPlanetRow.Item("AtmHazeExtent") > 0 Then swP.WriteLine("AtmHazeExtent = " & nPlanetRow.Item("AtmHazeExtent"))
                        If nPlanetRow.Item("AtmHazeShift") > 0 Then swP.WriteLine("AtmHazeShift = " & nPlanetRow.Item("AtmHazeShift"))
                        If nPlanetRow.Item("CloudAlt") > 0 Then
                            swP.WriteLine("")
                            swP.WriteLine("; === Cloud parameters ===")
                            swP.WriteLine("CloudAlt = " & nPlanetRow.Item("CloudAlt"))
                            swP.WriteLine("CloudRotPeriod = " & nPlanetRow.Item("CloudRotPeriod"))
                            swP.WriteLine("CloudShadowDepth = " & nPlanetRow.Item("CloudShadowDepth"))
                            swP.WriteLine("CloudMicrotextureAlt = " & nPlanetRow.Item("CloudMicrotextureAltL") & " " & nPlanetRow.Item("CloudMicrotextureAltU"))
                        End If
                    End If
                    swP.Close()
                End If

                typ = nPlanetRow.Item("Planet_Type")
                ' Planet_Type is appended into the SQL text rather than bound as a parameter, so
                ' it must read as a literal Jet can compare with Planet_NBR; the lookup must
                ' return a row, since Rows(0) is read directly.
                nMoonTableName = "SELECT * FROM Planet_Names" & " WHERE Planet_NBR = " & typ

                Dim nMoonDataset As New DataSet()
                Dim nMoonDataAd As New OleDbDataAdapter(nMoonTableName, con)
                nMoonDataAd.Fill(nMoonDataset, "Planet_Names")

                nMoonTable = nMoonDataset.Tables("Planet_Names")

                nMoonRow = nMoonTable.Rows(0)
                ' The Planet_Type column of Planet_Names names the template texture, e.g. a
                ' template X gives Textures\X.tex, copied to Textures\ plus the planet name plus
                ' .tex.
                nUIDX = nMoonRow.Item("Planet_Type")
                TexFile = RootPathText.Text & OrbiterTextures & nUIDX & ".tex"
                TexToPath = RootPathText.Text & OrbiterTextures & Trim(nPlanetRowName) & ".tex"
                ' When the template and planet names match, ignoring case, source and destination
                ' are the same file, so the delete and copy are skipped to keep the template
                ' intact.
                If StrComp(nUIDX, Trim(nPlanetRowName), CompareMethod.Text) <> 0 Then
                    Try
                        My.Computer.FileSystem.DeleteFile(TexToPath)
                    Catch e1 As Exception
                    End Try

                    If Not (System.IO.File.Exists(TexFile)) Then
                        MsgBox("Texture " & nUIDX & " Does not exist.")
                    Else
                        My.Computer.FileSystem.CopyFile(TexFile, TexToPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                    End If
                End If



                ' Moons are fetched per planet by Planet_IDX under the same count rule: NbrMoons
                ' from the planet row must not exceed the rows returned.
                If NbrMoons > 0 Then
                    nPlanetTableName = "SELECT * FROM Moons" & " WHERE Planet_IDX = ? ORDER BY SemiMajorAxis;"

                    Dim nPlanetDataAd1 As New OleDbDataAdapter(nPlanetTableName, con)
                    nPlanetDataAd1.SelectCommand.Parameters.AddWithValue("Planet_IDX", nPlanetRow.Item("Planet_IDX").ToString())

                    Dim nPlanetAdo1 As New DataSet()
                    nPlanetDataAd1.Fill(nPlanetAdo1, "Moons")

                    ' nMoonTable is reused here for the Moons rows after holding the Planet_Names
                    ' lookup.
                    nMoonTable = nPlanetAdo1.Tables("Moons")
                    For i = 0 To NbrMoons - 1
                        nMoonRow = nMoonTable.Rows(i)
                        MoonUIDX = nMoonRow.Item("Moon_IDX")
                        MoonName = nMoonRow.Item("Moon_Name")
                        MoonCfg = RootPathText.Text & OrbiterConf & MoonName & ".cfg"
                        ' Moon lines are qualified by planet name and numbered from 1 per planet
                        ' in order of SemiMajorAxis, e.g. planet P's first moon gives P:Moon1 =
                        ' name.
                        swM.WriteLine(nPlanetRowName & ":Moon" & Trim(Str(i + 1)) & " = " & MoonName)
                        ' As with planets, OrigMoon skips only the file; the listing line and
                        ' texture copy still happen.
                        If Not nMoonRow.Item("OrigMoon") Then
                            Sw2 = My.Computer.FileSystem.OpenTextFileWriter(MoonCfg, False)

                            Sw2.WriteLine("; ===   configuration file for the Moon")
                            Sw2.WriteLine("Name = " & MoonName)
                            Sw2.WriteLine("EllipticOrbit = TRUE")
                            Sw2.WriteLine("HasElements = TRUE")
                            Sw2.WriteLine("")
                            Sw2.WriteLine("; === Moon Mean Orbits ===")
                            Sw2.WriteLine("Epoch = " & nMoonRow.Item("Epoch"))
                            Sw2.WriteLine("SemiMajorAxis = " & nMoonRow.Item("SemiMajorAxis"))
                            Sw2.WriteLine("Eccentricity = " & nMoonRow.Item("Eccentricty"))
                            Sw2.WriteLine("Inclination = " & nMoonRow.Item("Inclination"))
                            Sw2.WriteLine("LongAscNode = " & nMoonRow.Item("LongAscNode"))
                            Sw2.WriteLine("LongPerihelion = " & nMoonRow.Item("LongPeriphelion"))
                            Sw2.WriteLine("MeanLongitude = " & nMoonRow.Item("MeanLongitude"))
                            Sw2.WriteLine("")
                            Sw2.WriteLine("; === Physical Parameters ===")
                            Sw2.WriteLine("Mass = " & nMoonRow.Item("Mass"))
                            Sw2.WriteLine("Size = " & nMoonRow.Item("Size"))
                            Sw2.WriteLine("AlbedoRGB = " & nMoonRow.Item("AlbedoR") & " " & nMoonRow.Item("AlbedoG") & " " & nMoonRow.Item("AlbedoB"))

                            Sw2.WriteLine("")
                            Sw2.WriteLine("; === Visualisation Parameters ===")
                            Sw2.WriteLine("MaxPatchResolution = 6")
                            Sw2.WriteLine("")
                            Sw2.WriteLine("; === Rotation Elements ===")
                            ' Moon files get no SidrealOff or ring entries; only planet files can
                            ' carry those.
                            If nMoonRow.Item("SidRealRotPeriod") > 0 Then Sw2.WriteLine("SidRotPeriod = " & nMoonRow.Item("SidrealRotPeriod"))
                            If nMoonRow.Item("Obliquity") > 0 Then Sw2.WriteLine("Obliquity = " & nMoonRow.Item("Obliquity"))
                            If nMoonRow.Item("LAN") > 0 Then Sw2.WriteLine("LAN = " & nMoonRow.Item("LAN"))
                            If nMoonRow.Item("AtmPressure0") > 0 Then
                                Sw2.WriteLine("")
                                Sw2.WriteLine("; === Atmospheric Parameters")
                                Sw2.WriteLine("AtmPressure0 = " & nMoonRow.Item("AtmPressure0"))
                                Sw2.WriteLine("AtmDensity0 = " & nMoonRow.Item("AtmDensity0"))
                                Sw2.WriteLine("AtmGasConstant = " & nMoonRow.Item("AtmGasConstant"))
                                Sw2.WriteLine("AtmGamma = " & nMoonRow.Item("AtmGamma"))
                                Sw2.WriteLine("AtmAltLimit = " & nMoonRow.Item("AtmAltLimit"))
                                Sw2.WriteLine("AtmHorizonAlt = " & nMoonRow.Item("AtmHorizonAlt"))
                                Sw2.WriteLine("AtmColor0 = " & nMoonRow.Item("AtmColor_R") & " " & nMoonRow.Item("AtmColor_G") & " " & nMoonRow.Item("AtmColor_B"))
                                Sw2.WriteLine("AtmHazeColor = " & nMoonRow.Item("AtmHazeColor_R") & " " & nMoonRow.Item("AtmHazeColor_G") & " " & nMoonRow.Item("AtmHazeColor_B"))
                                If nMoonRow.Item("AtmHazeDen") > 0 Then Sw2.WriteLine("AtmHazeDensity = " & nMoonRow.Item("AtmHazeDen"))
                                If nMoonRow.Item("AtmHazeExtent") > 0 Then Sw2.WriteLine("AtmHazeExtent = " & nMoonRow.Item("AtmHazeExtent"))
                                If nMoonRow.Item("AtmHazeShift") > 0 Then Sw2.WriteLine("AtmHazeShift = " & nMoonRow.Item("AtmHazeShift"))
                                If nMoonRow.Item("CloudAlt") > 0 Then
                                    Sw2.WriteLine("")
                                    Sw2.WriteLine("; === Cloud parameters ===")
                                    Sw2.WriteLine("CloudAlt = " & nMoonRow.Item("CloudAlt"))
                                    Sw2.WriteLine("CloudRotPeriod = " & nMoonRow.Item("CloudRotPeriod"))
                                    Sw2.WriteLine("CloudShadowDepth = " & nMoonRow.Item("CloudShadowDepth"))
                                    Sw2.WriteLine("CloudMicrotextureAlt = " & nMoonRow.Item("CloudMicrotextureAltL") & " " & nMoonRow.Item("CloudMicrotextureAltU"))
                                End If
                            End If
                            Sw2.Close()

                        End If

                        typ = nMoonRow.Item("Moon_Type")
                        ' Same template lookup as for planets, here against Moon_Names by
                        ' Moon_NBR, and it must likewise return a row.
                        nMoonTableName = "SELECT * FROM Moon_Names" & " WHERE Moon_NBR = " & typ

                        Dim nMoonDataAd1 As New OleDbDataAdapter(nMoonTableName, con)
                        Dim nMoonDataset1 As New DataSet()
                        nMoonDataAd1.Fill(nMoonDataset1, "Moon_Names")
                        MoonTable = nMoonDataset1.Tables("Moon_Names")
                        MoonRow = MoonTable.Rows(0)
                        nUIDX = MoonRow.Item("Moon_Type")
                        TexFile = RootPathText.Text & OrbiterTextures & nUIDX & ".tex"
                        TexToPath = RootPathText.Text & OrbiterTextures & Trim(MoonName) & ".tex"
                        ' Same same-name check as for planets, comparing the moon template with
                        ' the moon name.
                        If StrComp(nUIDX, Trim(MoonName), CompareMethod.Text) <> 0 Then
                            Try
                                My.Computer.FileSystem.DeleteFile(TexToPath)
                            Catch e1 As Exception
                            End Try
                            If Not (System.IO.File.Exists(TexFile)) Then
                                MsgBox("Texture " & nUIDX & " Does not exist.")
                            Else

                                My.Computer.FileSystem.CopyFile(TexFile, TexToPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                            End If
                        End If
                    Next i
                End If
            Next PlIdx
        End If
        ' swM and the connection are closed only after every planet and moon has been processed,
        ' so the system file is complete only at this point.
        swM.Close()
        con.Close()
        ProgressBox.BackColor = Color.Yellow
        ProgressBox.Text = "Done"
    End Sub
    ''' <summary>
    ''' Converts degrees to radians by multiplying by pi/180, e.g. 180 gives pi and 90 gives about
    ''' 1.5708.
    ''' </summary>
    Private Shared Function ConvertDegrees(ByVal Degrees As Double) As Double
        ConvertDegrees = Degrees * (Math.PI / 180)  ' to radians
    End Function


    ''' <summary>
    ''' Closes only this form; files written by earlier runs stay in place.
    ''' </summary>
    Private Sub CloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseForm.Click
        Me.Close()
    End Sub
End Class

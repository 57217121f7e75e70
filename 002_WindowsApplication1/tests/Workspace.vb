' Test helper: a startup folder as start.sh prepares it: the simulator's stand-in, a database
' made from the shipped SQL with sqlite3, and MultiStarOrbiter.ini naming both.
Public Class Workspace
    Public Shared ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Workspace).Assembly.Location), "../../../../.."))
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "MultiStarTest" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Orbiter As String = IO.Path.Combine(Folder, "Orbiter")
    Public ReadOnly Database As String = IO.Path.Combine(Folder, "MultiStarOrbiter.mdb")
    Public ReadOnly Ini As String = IO.Path.Combine(Folder, "MultiStarOrbiter.ini")

    Public Sub New(Optional ByVal current As String = "505050", Optional ByVal destination As String = "505050", Optional ByVal writeIni As Boolean = True)
        Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(IO.Path.Combine(Root, "stubs/Orbiter"), Orbiter)
        Sql(IO.File.ReadAllText(IO.Path.Combine(Root, "002_WindowsApplication1/src/MultiStarOrbiter.sql")))
        If writeIni Then IO.File.WriteAllLines(Ini, {"[Orbiter Root Directory]", Orbiter, "[MultiStarOrbiter Root Directory]", Database, "[Current Location]", current, "[Destination Location]", destination})
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Runs SQL on the database with sqlite3 and returns what it prints.</summary>
    Public Function Sql(ByVal text As String) As String
        Dim run = Process.Start(New ProcessStartInfo("sqlite3", """" & Database & """") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        run.StandardInput.Write(text)
        run.StandardInput.Close()
        Dim output = run.StandardOutput.ReadToEnd().Trim()
        run.WaitForExit()
        Return output
    End Function

    ''' <summary>
    ''' Adds a star with the given planets, each with the given moons: planet n (b, c, ...) lies at n
    ''' times planetAxis, moon n at n times 4E8 m; textures are the n-th defaults.
    ''' </summary>
    Public Sub AddStar(ByVal coord As String, ByVal name As String, ByVal stellarType As String, ByVal starType As String, ByVal planets As Integer, ByVal moons As Integer, Optional ByVal planetAxis As Double = 1.5E+11)
        Dim text = String.Format("INSERT INTO Stars (Star_Coord, System_Name, Star_Name, Stellar_Type, Star_Type, Mass, Radius, Star_ColorR, Star_ColorG, Star_ColorB, NbrPlanets) VALUES ('{0}', '{1} System', '{1}', '{2}', '{3}', 1.9891E+30, 696342000, 1, 0.95, 0.96, {4});", coord, name, stellarType, starType, planets)
        For p = 1 To planets
            Dim planet = name & Chr(97 + p)
            text &= String.Format(Globalization.CultureInfo.InvariantCulture, "INSERT INTO Planets (Planet_IDX, Star_Coord, Planet_Name, Planet_Type, NbrMoons, Epoch, SemiMajorAxis, Mass, Size, AtmAltLimit, AtmPressure0) VALUES ('{0}{1:00}', '{0}', '{2}', {1}, {3}, 2000, {4}, 5.9736E+24, 6371000, 100000, 101325);", coord, p, planet, moons, p * planetAxis)
            For m = 1 To moons
                text &= String.Format("INSERT INTO Moons (Moon_IDX, Planet_IDX, Moon_Name, Moon_Type, Epoch, SemiMajorAxis, Mass, Size) VALUES ('{0}{1:00}{2:00}', '{0}{1:00}', '{3}{2}', {2}, 2000, {2}00000000, 7.35E+22, 1737000);", coord, p, m, planet)
            Next
        Next
        Sql(text)
    End Sub
End Class

' Tests of CreateStars: puts new star systems into the database.
Public Class CreateStarsTests
    ''' <summary>
    ''' The shared fixture supplies the folder handed to each form and the Sql helper used to read
    ''' the database back.
    ''' </summary>
    Private ReadOnly Work As New Workspace()

    ''' <summary>
    ''' Modal.Messages is cleared after Show, so each test asserts only messages raised by its own
    ''' clicks.
    ''' </summary>
    Private Function Open() As CreateStars
        Dim form As New CreateStars(Work.Folder)
        form.Show()
        Modal.Messages.Clear()
        Return form
    End Function

    <Fact>
    Public Sub RandomMakesCompleteSystemsThatSearchAndPrintConfUse()
        Dim form = Open()
        form.MaxStarsText.Text = "2"
        form.Create.PerformClick()
        Assert.Equal("Done", form.ProgressBox1.Text)
        Assert.True(form.PrintConfCtrl.Visible)
        Assert.Equal("2", Work.Sql("SELECT count(*) FROM Stars;"))
        ' Counts match rows, values come from Star_Data and the form's ranges, texture numbers exist.
        Assert.Equal("0|0|0|0|0|0", Work.Sql(
            "SELECT count(*) FROM Stars s WHERE NbrPlanets <> (SELECT count(*) FROM Planets p WHERE p.Star_Coord = s.Star_Coord) OR Star_Coord NOT GLOB '[0-9][0-9][0-9][0-9][0-9][0-9]';" &
            "SELECT count(*) FROM Planets p WHERE NbrMoons <> (SELECT count(*) FROM Moons m WHERE m.Planet_IDX = p.Planet_IDX) OR Planet_Type NOT IN (SELECT Planet_Nbr FROM Planet_Names);" &
            "SELECT count(*) FROM Stars s JOIN Star_Data d USING (Stellar_Type) WHERE abs(s.Mass - d.Mass * 1.9891E+30) > 1E+20 OR abs(s.Radius - d.Radius * 696342000) > 1;" &
            "SELECT count(*) FROM Planets WHERE SemiMajorAxis NOT BETWEEN 108210000000.0 AND 5874000000000.0 OR Epoch <> 2000 OR OrigPlanet OR Planet_IDX <> Star_Coord || substr(Planet_IDX, 7, 2);" &
            "SELECT count(*) FROM Moons WHERE SemiMajorAxis NOT BETWEEN 0 AND 2548885638.0 OR Moon_Type NOT IN (SELECT Moon_Nbr FROM Moon_Names) OR OrigMoon OR length(Moon_IDX) <> 10;" &
            "SELECT count(*) - count(DISTINCT Planet_Name) FROM Planets;").Replace(vbLf, "|"))

        ' The form still shows the last star it wrote. Its coordinate is reused for the name
        ' check, the printed config file and the search.
        Dim coord = form.Star_CoordTextBox.Text
        Assert.Equal(Work.Sql("SELECT Star_Name FROM Stars WHERE Star_Coord = '" & coord & "';"), form.Star_NameTextBox.Text)
        Dim printed As String = Nothing
        ' This handler takes the PrintConf form. It answers the dialog that PrintSys raises with
        ' OK, captures the progress text, then closes the form so PerformClick below returns.
        Modal.Answer(Sub(f)
                         Dim print = CType(f, PrintConf)
                         Modal.Answer(Modal.Reply(DialogResult.OK))
                         print.PrintSys.PerformClick()
                         printed = print.ProgressBox.Text
                         f.Close()
                     End Sub)
        form.PrintConfCtrl.PerformClick()
        Assert.Equal("Done", printed)
        ' The config file is named "MS" plus the coordinate plus " System.cfg" and sits in the
        ' Orbiter Config folder.
        Assert.True(IO.File.Exists(Work.Orbiter & "/Config/MS" & coord & " System.cfg"))
        form.Dispose()

        ' SearchSystem gets the same folder, so it reads the same settings file and database. A
        ' randomly made star is expected to be named "MS" followed by its coordinate.
        Dim search As New SearchSystem(Work.Folder)
        search.Show()
        search.TextBox1.Text = coord
        search.StarCoord.PerformClick()
        Assert.Equal("MS" & coord, search.Star_NameTextBox.Text)
        search.Dispose()
    End Sub

    <Fact>
    Public Sub CustomWritesExactlyTheTypedSystem()
        Dim form = Open()
        form.SelCustom.Checked = True
        ' With Custom selected, the first Create only shows the entry fields and writes nothing,
        ' as the star count of 0 confirms.
        form.Create.PerformClick()
        Assert.True(form.StellarTypeComboBox.Visible)
        Assert.Equal("0", Work.Sql("SELECT count(*) FROM Stars;"))
        form.StellarTypeComboBox.SelectedValue = "K"
        form.Star_CoordTextBox.Text = "121314"
        form.Star_NameTextBox.Text = "Custom"
        form.System_NameTextBox.Text = "Custom System"
        form.Star_TypeTextBox.Text = "K1V"
        form.MassTextBox1.Text = "1E+30"
        form.Planet_IDXTextBox.Text = "12131401"
        form.Planet_NameTextBox.Text = "Customb"
        form.SemiMajorAxisTextBox.Text = "150000000000"
        form.Moon_IDXTextBox.Text = "1213140101"
        form.Planet_IDXTextBox1.Text = "12131401"
        form.Moon_NameTextBox.Text = "Customb1"
        form.SemiMajorAxisTextBox1.Text = "400000000"
        form.Create.PerformClick()
        Assert.Empty(Modal.Messages)
        ' Sql joins columns with '|' and results with line feeds. The split therefore gives one
        ' string per row, in star, planet, moon order.
        Assert.Equal({"121314|Custom System|Custom|K|K1V|1.0e+30|0.0|1", "12131401|121314|Customb|1|1|150000000000.0", "1213140101|12131401|Customb1|1|400000000.0"},
                     Work.Sql("SELECT Star_Coord, System_Name, Star_Name, Stellar_Type, Star_Type, Mass, Radius, NbrPlanets FROM Stars;" &
                              "SELECT Planet_IDX, Star_Coord, Planet_Name, Planet_Type, NbrMoons, SemiMajorAxis FROM Planets;" &
                              "SELECT Moon_IDX, Planet_IDX, Moon_Name, Moon_Type, SemiMajorAxis FROM Moons;").Split(ChrW(10)))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub BadCoordinateCountOrDatabaseIsRefusedAndNothingWritten()
        ' A star seeded at 121314 makes a custom star at that coordinate a duplicate.
        Work.AddStar("121314", "Old", "G", "G2V", 0, 0)
        Dim form = Open()
        form.SelCustom.Checked = True
        form.StellarTypeComboBox.Visible = True
        Modal.Answer()
        ' "12345" is five characters long and "121314" already exists. Each gives the coordinate
        ' message and adds no row.
        For Each coord In {"12345", "121314"}
            form.Star_CoordTextBox.Text = coord
            form.Create.PerformClick()
        Next
        form.SelRandom.Checked = True
        ' "1.5" is refused with "Not a number", so Random mode writes nothing either.
        form.MaxStarsText.Text = "1.5"
        form.Create.PerformClick()
        ' Opening a copy under another file name makes the last Create refuse with "Not an
        ' MultiStarOrbiter file".
        Dim other = Work.Folder & "/Other.mdb"
        IO.File.Copy(Work.Database, other)
        Modal.Answer(Modal.PickFile(other))
        form.Open.PerformClick()
        form.MaxStarsText.Text = "1"
        form.Create.PerformClick()
        ' Messages are compared in order, one per refused click. The star count afterwards is
        ' still the seeded 1.
        Assert.Equal({"Not a valid coordinate, please reenter.", "Not a valid coordinate, please reenter.", "Not a number, please reenter", "Not an MultiStarOrbiter file"}, Modal.Messages)
        Assert.Equal("1", Work.Sql("SELECT count(*) FROM Stars;"))
        form.Dispose()
    End Sub
End Class

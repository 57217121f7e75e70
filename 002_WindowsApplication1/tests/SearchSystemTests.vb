' Tests of SearchSystem: search, page and edit star systems, saving each step.
Public Class SearchSystemTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets a fresh folder and database.
    ''' </summary>
    Private ReadOnly Work As New Workspace()

    Public Sub New()
        ' Alpha at 101010 gets planets Alphab and Alphac with two moons each, and Beta gets one
        ' planet and one moon. Planet_IDX is the coordinate plus a two-digit planet number, so
        ' 10101001 is Alphab. Moon_IDX adds a two-digit moon number, so 1010100101 is Alphab1.
        Work.AddStar("101010", "Alpha", "G", "G2V", 2, 2)
        Work.AddStar("202020", "Beta", "K", "K5V", 1, 1)
        ' Messages is shared module state and keeps entries from earlier tests.
        Modal.Messages.Clear()
    End Sub

    <Fact>
    Public Sub AShortDatabasePathInTheIniIsRefusedBySearchAndCreate()
        ' The ini names a database, x.mdb, that does not exist. Answer() with no handlers only
        ' starts the ticker, so both message boxes are answered OK.
        IO.File.WriteAllLines(Work.Ini, {"[Orbiter Root Directory]", Work.Orbiter, "[MultiStarOrbiter Root Directory]", "x.mdb"})
        Modal.Answer()
        Dim form As New SearchSystem(Work.Folder)
        form.Show()
        form.TextBox1.Text = "*"
        form.StarName.PerformClick()
        form.Dispose()
        Dim create As New CreateStars(Work.Folder)
        create.Dispose()
        Assert.Equal({"Not an MultiStarOrbiter file", "MultiStarOrbiter database not found: x.mdb"}, Modal.Messages)
    End Sub

    <Fact>
    Public Sub EditsAreSavedOnEachStepAndOnClose()
        Dim form As New SearchSystem(Work.Folder)
        form.Show()
        form.TextBox1.Text = "*"
        form.StarName.PerformClick()
        ' The * search loads the first star, its first planet and that planet's first moon.
        Assert.Equal({"Alpha", "Alphab", "Alphab1"}, {form.Star_NameTextBox.Text, form.Planet_NameTextBox.Text, form.Moon_NameTextBox.Text})
        Assert.True(form.NextStar.Visible And form.NextPlan.Visible And form.NextMoon.Visible)
        form.Moon_NameTextBox.Text = "Selene"
        form.NextMoon.PerformClick()
        Assert.Equal("Alphab2", form.Moon_NameTextBox.Text)
        ' Next buttons show only while a later record exists, so after Alphab2 the moon Next
        ' button is hidden.
        Assert.True(form.PrevMoon.Visible And Not form.NextMoon.Visible)
        ' Selene reappears after paging away and back, so the moon edit was stored on the step.
        form.PrevMoon.PerformClick()
        Assert.Equal("Selene", form.Moon_NameTextBox.Text)
        form.SemiMajorAxisTextBox.Text = "123456789"
        form.NextPlan.PerformClick()
        Assert.Equal("Alphac", form.Planet_NameTextBox.Text)
        form.Star_NameTextBox.Text = "Alpha Prime"
        form.NextStar.PerformClick()
        Assert.Equal("Beta", form.Star_NameTextBox.Text)
        Assert.True(form.PrevStar.Visible And Not form.NextStar.Visible)
        form.MassTextBox.Text = "3E+30"
        form.CloseMe.PerformClick()
        Assert.Empty(Modal.Messages)
        ' sqlite3 prints both result sets on separate lines, and the newlines become |. The Beta
        ' mass edit has no later step, so it can only have been saved on close.
        Assert.Equal("Alpha Prime|Beta|3.0e+30", Work.Sql("SELECT group_concat(Star_Name, '|') FROM Stars; SELECT Mass FROM Stars WHERE Star_Coord = '202020';").Replace(vbLf, "|"))
        Assert.Equal("123456789.0", Work.Sql("SELECT SemiMajorAxis FROM Planets WHERE Planet_IDX = '10101001';"))
        Assert.Equal("Selene", Work.Sql("SELECT Moon_Name FROM Moons WHERE Moon_IDX = '1010100101';"))
    End Sub

    <Fact>
    Public Sub SearchesRefuseBadEntriesAndOtherFiles()
        Dim form As New SearchSystem(Work.Folder)
        form.Show()
        Modal.Answer()
        ' A four-digit coordinate is refused, and the search shows the first expected message.
        form.TextBox1.Text = "1010"
        form.StarCoord.PerformClick()
        form.TextBox1.Text = "202020"
        form.StarCoord.PerformClick()
        Assert.Equal("Beta", form.Star_NameTextBox.Text)
        form.TextBox1.Text = "K"
        ' Only Beta has stellar type K, and only Alpha has star type G2V.
        form.StellarType.PerformClick()
        Assert.Equal("Beta", form.Star_NameTextBox.Text)
        form.TextBox1.Text = "G2V"
        form.StarType.PerformClick()
        Assert.Equal("Alpha", form.Star_NameTextBox.Text)
        form.TextBox1.Text = "Nobody"
        form.StarName.PerformClick()
        ' The copy has the same content as the database, so the third message shows the refusal
        ' depends on the file's name.
        Dim other = Work.Folder & "/Other.mdb"
        IO.File.Copy(Work.Database, other)
        Modal.Answer(Modal.PickFile(other))
        form.Open.PerformClick()
        form.StarName.PerformClick()
        Assert.Equal({"Not a valid coordinate, please reenter.", "Nothing found for selection", "Not an MultiStarOrbiter file"}, Modal.Messages)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub PrintConfOpensForTheShownStar()
        Dim form As New SearchSystem(Work.Folder)
        form.Show()
        form.TextBox1.Text = "202020"
        form.StarCoord.PerformClick()
        Dim shown As String = Nothing
        ' The configuration form opens modally. The handler reads the coordinate it was given,
        ' then closes it.
        Modal.Answer(Sub(f)
                         shown = CType(f, PrintConf).SysCoord.Text
                         f.Close()
                     End Sub)
        form.PrintConf.PerformClick()
        Assert.Equal("202020", shown)
        form.Dispose()
    End Sub
End Class

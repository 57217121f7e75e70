' Moves planet and moon records between the form's text boxes and in-memory DataSets, writes edits
' back to the database through OleDb data adapters, and resets the entry fields. ShowMoonData
' creates the Moonds DataSet and the myMoonAdapter adapter, and SaveMoonData later reuses both to
' push edits back. SavePlanetData does the same with Planetds and myPlanetAdapter, which must
' already hold the loaded planet rows. Both save routines build an OleDbCommandBuilder with
' square-bracket quoting so the generated UPDATE statement can be produced from the adapter's
' query. The close handler saves the current star, planet and moon before closing the shared
' connection, and the print handler hides the form while a modal PrintConf dialog runs.
Option Explicit On

Imports System.Data.OleDb
Imports System.IO
Partial Public Class SearchSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every trimmed planet text box into row rownumber of the Planets table and then sends
    ''' the edit to the database. rownumber must be a valid index into the table's rows, or the
    ''' first assignment throws before anything is written. Planet_IDXTextBox and NbrMoonsTextBox
    ''' are not copied back, so the row's index column is left as loaded. If a column is typed
    ''' numerically, text that cannot be converted, including an empty box, makes its assignment
    ''' throw. Columns assigned before that point stay changed in the DataSet but are not sent.
    ''' </summary>
    Private Sub SavePlanetData(ByVal rownumber As Integer)


        Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Name") = Planet_NameTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Type") = Planet_TypeTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("SemiMajorAxis") = SemiMajorAxisTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Eccentricty") = EccentrictyTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Inclination") = InclinationTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("LongPeriphelion") = LongPeriphelionTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("LongAscNode") = LongAscNodeTextBox1.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("MeanLongitude") = MeanLongitudeTextBox1.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Size") = SizeTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Mass") = MassTextBox1.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoR") = AlbedoRTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoG") = AlbedoGTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoB") = AlbedoBTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("SidrealRotPeriod") = SidrealRotPeriodTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("Obliquity") = ObliquityTextBox1.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("LAN") = LANTextBox1.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmPressure0") = AtmPressure0TextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmDensity0") = AtmDensity0TextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmGasConstant") = AtmGasConstantTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmGamma") = AtmGammaTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmAltLimit") = AtmAltLimitTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHorizonAlt") = AtmHorizonAltTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeShift") = AtmHazeShiftTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_R") = AtmColor_RTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_G") = AtmColor_GTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_B") = AtmColor_BTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_R") = AtmHazeColor_RTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_G") = AtmHazeColor_GTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_B") = AtmHazeColor_BTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeDens") = AtmHazeDensTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeExtent") = AtmHazeExtentTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("CloudAlt") = CloudAltTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("CloudRotPeriod") = CloudRotPeriodTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("CloudShadowDepth") = CloudShadowDepthTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltL") = CloudMicrotextureAltLTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltU") = CloudMicrotextureAltUTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("RingsL") = RingsLTextBox.Text.Trim
        Planetds.Tables("Planets").Rows(rownumber).Item("RingsU") = RingsUTextBox.Text.Trim
        Planetds.GetChanges()
        ' The builder attaches itself to myPlanetAdapter and derives the UPDATE from the adapter's
        ' SELECT, so that query must return a primary key or unique column for an update command
        ' to be generated.
        combuilder = New OleDbCommandBuilder(myPlanetAdapter)
        ' Bracket quoting makes the builder write each identifier as [Name], so column names that
        ' clash with SQL keywords still form a valid statement.
        combuilder.QuotePrefix = "["
        combuilder.QuoteSuffix = "]"
        ' Generating the command here fixes it with the bracket quotes. The quote characters must
        ' be set before this call, because a command builder rejects quote changes once it has
        ' generated a command.
        combuilder.GetUpdateCommand()
        ' Only rows whose state is modified produce an UPDATE, so unchanged rows cost nothing. If
        ' the statement affects zero rows because the stored values no longer match the originals,
        ' the adapter throws a concurrency exception instead of silently skipping.
        myPlanetAdapter.Update(Planetds, "Planets")

    End Sub
    ''' <summary>
    ''' Empties every planet field, including the index box, and hides the planet navigation
    ''' controls. This leaves the form ready for a system with no planet shown.
    ''' </summary>
    Private Sub ClearPlanets()


        Planet_IDXTextBox.Text = ""
        Planet_NameTextBox.Text = ""
        Planet_TypeTextBox.Text = ""
        SemiMajorAxisTextBox.Text = ""
        EccentrictyTextBox.Text = ""
        InclinationTextBox.Text = ""
        LongPeriphelionTextBox.Text = ""
        LongAscNodeTextBox1.Text = ""
        MeanLongitudeTextBox1.Text = ""
        SizeTextBox.Text = ""
        MassTextBox1.Text = ""
        AlbedoRTextBox.Text = ""
        AlbedoGTextBox.Text = ""
        AlbedoBTextBox.Text = ""
        SidrealRotPeriodTextBox.Text = ""
        ObliquityTextBox1.Text = ""
        LANTextBox1.Text = ""
        AtmPressure0TextBox.Text = ""
        AtmDensity0TextBox.Text = ""
        AtmGasConstantTextBox.Text = ""
        AtmGammaTextBox.Text = ""
        AtmAltLimitTextBox.Text = ""
        AtmHorizonAltTextBox.Text = ""
        AtmHazeShiftTextBox.Text = ""
        AtmColor_RTextBox.Text = ""
        AtmColor_GTextBox.Text = ""
        AtmColor_BTextBox.Text = ""
        AtmHazeColor_RTextBox.Text = ""
        AtmHazeColor_GTextBox.Text = ""
        AtmHazeColor_BTextBox.Text = ""
        AtmHazeDensTextBox.Text = ""
        AtmHazeExtentTextBox.Text = ""
        CloudAltTextBox.Text = ""
        CloudRotPeriodTextBox.Text = ""
        CloudShadowDepthTextBox.Text = ""
        CloudMicrotextureAltLTextBox.Text = ""
        CloudMicrotextureAltUTextBox.Text = ""
        ' Assigning the integer 0 to Text shows "0" rather than blank. The close handler then
        ' reads Val("0") = 0 and skips the moon save once planets have been cleared.
        NbrMoonsTextBox.Text = 0
        RingsLTextBox.Text = ""
        RingsUTextBox.Text = ""
        ' With no planet loaded there is nothing to step to, so the next and previous buttons and
        ' their labels are hidden.
        NextPlan.Visible = False
        Label7.Visible = False
        PrevPlan.Visible = False
        Label8.Visible = False
    End Sub

    ''' <summary>
    ''' Runs sql on con through a new adapter, fills a fresh DataSet and shows row rownumber in the
    ''' moon text boxes. Each call replaces myMoonAdapter and Moonds, so a later SaveMoonData writes
    ''' against whichever query was shown last. Fill opens con itself if it is closed and closes it
    ''' again afterwards. An out-of-range rownumber throws, and a database null in any of these
    ''' columns makes its Text assignment throw, because a null cannot be turned into a string.
    ''' </summary>
    Private Sub ShowMoonData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)

        myMoonAdapter = New OleDbDataAdapter(sql, con)

        Moonds = New DataSet
        myMoonAdapter.Fill(Moonds, "Moons")

        ' Each Item returns an Object that VB converts to text implicitly. Numbers are therefore
        ' shown in the current culture's format, and SaveMoonData later writes back the same text.
        Moon_NameTextBox.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Moon_Name")
        Moon_TypeTextBox.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Moon_Type")
        SemiMajorAxisTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("SemiMajorAxis")
        EccentrictyTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Eccentricty")
        InclinationTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Inclination")
        LongPeriphelionTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("LongPeriphelion")
        LongAscNodeTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber).Item("LongAscNode")
        MeanLongitudeTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber).Item("MeanLongitude")
        SizeTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Size")
        MassTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Mass")
        AlbedoRTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoR")
        AlbedoGTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoG")
        AlbedoBTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoB")
        SidrealRotPeriodTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("SidrealRotPeriod")
        ObliquityTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Obliquity")
        LANTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber).Item("LAN")
        AtmPressure0TextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmPressure0")
        AtmDensity0TextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmDensity0")
        AtmGasConstantTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmGasConstant")
        AtmGammaTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmGamma")
        AtmAltLimitTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmAltLimit")
        AtmHorizonAltTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHorizonAlt")
        AtmHazeShiftTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeShift")
        AtmColor_RTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_R")
        AtmColor_GTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_G")
        AtmColor_BTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_B")
        AtmHazeColor_RTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_R")
        AtmHazeColor_GTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_G")
        AtmHazeColor_BTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_B")
        ' The moons table names this column AtmHazeDen, while the planets table uses AtmHazeDens.
        ' The two routines are not interchangeable column for column.
        AtmHazeDenTextBox.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeDen")
        AtmHazeExtentTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeExtent")
        CloudAltTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("CloudAlt")
        CloudRotPeriodTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("CloudRotPeriod")
        CloudShadowDepthTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("CloudShadowDepth")
        CloudMicrotextureAltLTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("CloudMicrotextureAltL")
        CloudMicrotextureAltUTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber).Item("CloudMicrotextureAltU")

    End Sub

    ''' <summary>
    ''' Writes the trimmed moon text boxes into row rownumber of Moonds and updates the database
    ''' through myMoonAdapter. ShowMoonData must have run first, because it creates both objects.
    ''' The UPDATE is derived from the sql passed there, so that query needs a key column. As with
    ''' planets, a text value a numeric column cannot hold makes its assignment throw.
    ''' </summary>
    Private Sub SaveMoonData(ByVal rownumber As Integer)

        Moonds.Tables("Moons").Rows(rownumber).Item("Moon_Name") = Moon_NameTextBox.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Moon_Type") = Moon_TypeTextBox.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("SemiMajorAxis") = SemiMajorAxisTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Eccentricty") = EccentrictyTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Inclination") = InclinationTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("LongPeriphelion") = LongPeriphelionTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("LongAscNode") = LongAscNodeTextBox2.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("MeanLongitude") = MeanLongitudeTextBox2.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Size") = SizeTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Mass") = MassTextBox2.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoR") = AlbedoRTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoG") = AlbedoGTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AlbedoB") = AlbedoBTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("SidrealRotPeriod") = SidrealRotPeriodTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("Obliquity") = ObliquityTextBox2.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("LAN") = LANTextBox2.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmPressure0") = AtmPressure0TextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmDensity0") = AtmDensity0TextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmGasConstant") = AtmGasConstantTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmGamma") = AtmGammaTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmAltLimit") = AtmAltLimitTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHorizonAlt") = AtmHorizonAltTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeShift") = AtmHazeShiftTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_R") = AtmColor_RTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_G") = AtmColor_GTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmColor_B") = AtmColor_BTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_R") = AtmHazeColor_RTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_G") = AtmHazeColor_GTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeColor_B") = AtmHazeColor_BTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeDen") = AtmHazeDenTextBox.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("AtmHazeExtent") = AtmHazeExtentTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("CloudAlt") = CloudAltTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("CloudRotPeriod") = CloudRotPeriodTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("CloudShadowDepth") = CloudShadowDepthTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("CloudMicrotextureAltL") = CloudMicrotextureAltLTextBox1.Text.Trim
        Moonds.Tables("Moons").Rows(rownumber).Item("CloudMicrotextureAltU") = CloudMicrotextureAltUTextBox1.Text.Trim
        Moonds.GetChanges()
        ' A new builder is created on every save, and it is tied to the adapter ShowMoonData
        ' produced most recently. The bracket quotes must again be set before GetUpdateCommand
        ' generates the statement.
        combuilder = New OleDbCommandBuilder(myMoonAdapter)
        combuilder.QuotePrefix = "["
        combuilder.QuoteSuffix = "]"
        combuilder.GetUpdateCommand()
        ' Only the modified moon row is sent. On success the adapter accepts the changes, so
        ' saving again without further edits writes nothing.
        myMoonAdapter.Update(Moonds, "Moons")
    End Sub

    ''' <summary>
    ''' Blanks every moon field and hides the moon navigation controls. Unlike ClearPlanets, it
    ''' leaves NbrMoonsTextBox untouched, so the moon count shown is unchanged.
    ''' </summary>
    Private Sub ClearMoons()

        Moon_NameTextBox.Text = ""
        Moon_TypeTextBox.Text = ""
        SemiMajorAxisTextBox1.Text = ""
        EccentrictyTextBox1.Text = ""
        InclinationTextBox1.Text = ""
        LongPeriphelionTextBox1.Text = ""
        LongAscNodeTextBox2.Text = ""
        MeanLongitudeTextBox2.Text = ""
        SizeTextBox1.Text = ""
        MassTextBox2.Text = ""
        AlbedoRTextBox1.Text = ""
        AlbedoGTextBox1.Text = ""
        AlbedoBTextBox1.Text = ""
        SidrealRotPeriodTextBox1.Text = ""
        ObliquityTextBox2.Text = ""
        LANTextBox2.Text = ""
        AtmPressure0TextBox1.Text = ""
        AtmDensity0TextBox1.Text = ""
        AtmGasConstantTextBox1.Text = ""
        AtmGammaTextBox1.Text = ""
        AtmAltLimitTextBox1.Text = ""
        AtmHorizonAltTextBox1.Text = ""
        AtmHazeShiftTextBox1.Text = ""
        AtmColor_RTextBox1.Text = ""
        AtmColor_GTextBox1.Text = ""
        AtmColor_BTextBox1.Text = ""
        AtmHazeColor_RTextBox1.Text = ""
        AtmHazeColor_GTextBox1.Text = ""
        AtmHazeColor_BTextBox1.Text = ""
        AtmHazeDenTextBox.Text = ""
        AtmHazeExtentTextBox1.Text = ""
        CloudAltTextBox1.Text = ""
        CloudRotPeriodTextBox1.Text = ""
        CloudShadowDepthTextBox1.Text = ""
        CloudMicrotextureAltLTextBox1.Text = ""
        CloudMicrotextureAltUTextBox1.Text = ""
        NextMoon.Visible = False
        Label10.Visible = False
        PrevMoon.Visible = False
        Label9.Visible = False
    End Sub

    ''' <summary>
    ''' Saves whatever is on screen before closing: the star when a coordinate is present, the
    ''' planet when the planet count is positive, and the moon when the moon count is positive. If
    ''' any save throws, the later steps do not run, and the form stays open with the connection
    ''' unchanged.
    ''' </summary>
    Private Sub CloseMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseMe.Click

        If Star_CoordTextBox.Text <> "" Then
            SaveStarData(CurntStar)
        End If
        ' Val reads the leading number of the text. For example, "2" gives 2, so CurntPlanet is
        ' saved, while "" or "abc" give 0, so the planet save is skipped.
        If Val(NbrPlanetsTextBox.Text) > 0 Then
            SavePlanetData(CurntPlanet)
        End If
        If Val(NbrMoonsTextBox.Text) > 0 Then
            SaveMoonData(CurntMoon)
        End If
        ' The connection is closed only after all three saves, since their adapters may run on it.
        ' Checking State first closes only a connection that is actually open.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the configuration print dialog for the current star, passing the star coordinate text,
    ''' OrbiterRootPath and path.
    ''' </summary>
    Private Sub PrintConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintConf.Click

        Dim newForm As New PrintConf(Star_CoordTextBox.Text, OrbiterRootPath, path)
        ' Hiding first leaves only the dialog visible, and ShowDialog blocks here until the dialog
        ' closes. The form is shown again afterwards. A form shown with ShowDialog is not disposed
        ' when it closes, so it is disposed explicitly once control returns.
        Me.Hide()
        newForm.ShowDialog()
        Me.Show()
        newForm.Dispose()

    End Sub


End Class

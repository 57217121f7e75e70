Imports System.Data.OleDb

Partial Public Class SearchSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches for the star type in TextBox1 and shows the first matching star with its first
    ''' planet and moon. The connection, Starsql and StarCount set here are reused by all the Next
    ''' and Prev handlers.
    ''' </summary>
    Private Sub StarType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StarType.Click

        ' *********************************************************************
        ' Find Stars of the given type and display the first Star
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        ' A new connection is made on each search; the count helpers leave it closed between
        ' calls.
        con = New OleDbConnection

        'Connect to the correct database
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"

        ' Only a lone asterisk means all stars; any other text, including blank, is matched
        ' exactly against Star_Type. Single quotes in the text are doubled so they stay inside the
        ' SQL literal.
        If Me.TextBox1.Text = "*" Then
            'Wildcard search
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars", con)
            ' The count and the select share one filter, so StarCount equals the number of rows
            ' ShowStarData loads.
            Starsql = "SELECT * FROM Stars"
        Else
            'Create count sql statement based on criteria
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars WHERE Star_Type = '" & Replace(TextBox1.Text, "'", "''") _
                                   & "'", con)

            'Create read sql statement based on criteria
            Starsql = "SELECT * FROM Stars WHERE Star_Type = '" & Replace(TextBox1.Text, "'", "''") _
                                  & "'"
        End If


        'Get the total number of records selected from the database
        StarCount = GetStarCount(con, Starcmd)

        'If no records selected tell the user and return
        If StarCount = 0 Then
            ' ClearStars hides the star navigation and sets the planet count box to 0.
            MsgBox("Nothing found for selection")
            ClearStars()
            Exit Sub
        End If

        'Display the first record 
        If StarCount > 0 Then

            'Point at record [0] in the dataset
            CurntStar = 0

            'Display the first text box row in the table and the first record in the dataset
            ShowStarData(Starsql, CurntStar, con)

            'Test if any Planets exist for displayed star
            If NbrPlanetsTextBox.Text > 0 Then

                'Enable next Planet button if there is more than 1 planet
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If

                'Define Planet select command
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)

                'Define Planet select sql
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'"

                'Get Planet count
                PlanetCount = GetPlanetCount(con, Planetcmd)

                'Initialize the curnt Planet to the fist Planet and display with the associated moons
                CurntPlanet = 0
                ' ShowPlanetData rewrites Star_CoordTextBox and fills Planet_IDXTextBox. The
                ' planet query above must therefore be built from the star's coordinate before
                ' this call, and the moon query below only after it.
                ShowPlanetData(Planetsql, CurntPlanet, con)

                'Test if any moons exist for displayed planet
                If NbrMoonsTextBox.Text > 0 Then

                    'Enable next Moon button if there is more than 1 Moon 
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If

                    'Define Moon select command
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)

                    'Define Moon select sql
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'"

                    'Get Moon count
                    MoonCount = GetMoonCount(con, Mooncmd)

                    'Initialize the curnt Moon to the fist Moon and display with the associated Moons
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)


                End If

            End If

        End If

        'Enable the next star button if we are not on the last star
        If StarCount > 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

    End Sub

    Private Sub NextStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextStar.Click

        ' *********************************************************************
        ' Save Data and Move to next Star
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not last record
        If CurntStar < (StarCount - 1) Then

            'Save current
            SaveStarData(CurntStar)

            'Increment the current star record
            CurntStar = CurntStar + 1

            'Save current star's children
            If Val(NbrPlanetsTextBox.Text) > 0 Then
                ' These saves run before ShowStarData replaces the text boxes. NbrPlanetsTextBox
                ' and NbrMoonsTextBox still describe the star being left, and CurntPlanet and
                ' CurntMoon still point at its rows.
                SavePlanetData(CurntPlanet)
            End If

            If Val(NbrMoonsTextBox.Text) > 0 Then
                SaveMoonData(CurntMoon)
            End If

            'Display next record
            ShowStarData(Starsql, CurntStar, con)

            'Clear the Planet and moon fields
            ClearPlanets()
            ' ClearMoons runs after ShowStarData, so the new star's planet count is already in
            ' NbrPlanetsTextBox for the test below. Val reads blank or non-numeric text as 0.
            ClearMoons()

            'Test if any Planets exist for displayed star
            If Val(NbrPlanetsTextBox.Text) > 0 Then

                'Enable next Planet button if there is more than 1 planet
                If Val(NbrPlanetsTextBox.Text) > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If

                'Define Planet select command
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)

                'Define Planet select sql
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'"

                'Get Planet count
                PlanetCount = GetPlanetCount(con, Planetcmd)

                'Initialize the curnt Planet to the fist Planet and display with the associated moons
                CurntPlanet = 0
                ' Planetsql and PlanetCount are kept for the planet Next and Prev handlers, so
                ' they must match the star now shown.
                ShowPlanetData(Planetsql, CurntPlanet, con)

                'Test if any moons exist for displayed planet
                If Val(NbrMoonsTextBox.Text) > 0 Then

                    'Enable next Moon button if there is more than 1 Moon 
                    If Val(NbrMoonsTextBox.Text) > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If

                    'Define Moon select command
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)

                    'Define Moon select sql
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'"

                    'Get Moon count
                    MoonCount = GetMoonCount(con, Mooncmd)

                    'Initialize the curnt Moon to the fist Moon and display with the associated Moons
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)


                End If
            End If

        End If

        'Enable the next star button if we are not on the last star
        If CurntStar < (StarCount - 1) Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

        'Enable the prev star button if we are not on the first star
        If CurntStar > 0 Then
            PrevStar.Visible = True
            Label11.Visible = True
        End If

        'Disable the next star button if we are on the last star
        If CurntStar = (StarCount - 1) Then
            ' These hide checks run after the show checks and override them. With one star,
            ' CurntStar is 0 and StarCount - 1 is 0, so both buttons end hidden.
            NextStar.Visible = False
            Label12.Visible = False
        End If

        'Disable the prev star button if we are on the first star
        If CurntStar = 0 Then
            PrevStar.Visible = False
            Label11.Visible = False
        End If

    End Sub

    Private Sub PrevStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevStar.Click

        ' *********************************************************************
        ' Save Data and Move to previous Star
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not first record
        If CurntStar > 0 Then

            'Save current star
            SaveStarData(CurntStar)

            'Save current star's children
            If Val(NbrPlanetsTextBox.Text) > 0 Then
                ' Saving before the decrement keeps CurntStar, CurntPlanet and CurntMoon pointing
                ' at the rows being left.
                SavePlanetData(CurntPlanet)
            End If

            If Val(NbrMoonsTextBox.Text) > 0 Then
                SaveMoonData(CurntMoon)
            End If

            'Decrement the current record
            CurntStar = CurntStar - 1

            'Display previous record
            ShowStarData(Starsql, CurntStar, con)

            'Clear the Planet and moon fields
            ClearPlanets()
            ClearMoons()

            'Test if any Planets exist for displayed star
            If Val(NbrPlanetsTextBox.Text) > 0 Then

                'Enable next Planet button if there is more than 1 planet
                If Val(NbrPlanetsTextBox.Text) > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If

                'Define Planet select command
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)

                'Define Planet select sql
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'"

                'Get Planet count
                PlanetCount = GetPlanetCount(con, Planetcmd)

                'Initialize the curnt Planets to the fist Planet and display with the associated moons
                CurntPlanet = 0
                ' As in the search, the moon query below depends on Planet_IDXTextBox being filled
                ' by this call.
                ShowPlanetData(Planetsql, CurntPlanet, con)

                'Test if any moons exist for displayed planet
                If Val(NbrMoonsTextBox.Text) > 0 Then

                    'Enable next Moon button if there is more than 1 Moon 
                    If Val(NbrMoonsTextBox.Text) > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If

                    'Define Moon select command
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)

                    'Define Moon select sql
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'"

                    'Get Moon count
                    MoonCount = GetMoonCount(con, Mooncmd)

                    'Initialize the curnt Moon to the fist Moon and display with the associated Moons
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)

                End If

            End If

        End If

        'Enable the next star button if we are not on the last star
        If CurntStar < (StarCount - 1) Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

        'Enable the prev star button if we are not on the first star
        If CurntStar > 0 Then
            PrevStar.Visible = True
            Label11.Visible = True
        End If

        'Disable the next star button if we are on the last star
        If CurntStar = (StarCount - 1) Then
            ' Hide checks must stay after the show checks so the end positions win.
            NextStar.Visible = False
            Label12.Visible = False
        End If

        'Disable the prev star button if we are on the first star
        If CurntStar = 0 Then
            PrevStar.Visible = False
            Label11.Visible = False
        End If

    End Sub

    Private Sub NextPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPlan.Click

        ' *********************************************************************
        ' Save Data and Move to next planet
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not last record
        If CurntPlanet < (PlanetCount - 1) Then

            'Save current planet
            SavePlanetData(CurntPlanet)

            'Increment the current record
            CurntPlanet = CurntPlanet + 1

            'Save current planets's children
            If Val(NbrMoonsTextBox.Text) > 0 Then
                ' NbrMoonsTextBox still holds the departing planet's moon count here, since
                ' ShowPlanetData has not yet run.
                SaveMoonData(CurntMoon)
            End If

            'Display next record
            ShowPlanetData(Planetsql, CurntPlanet, con)

            'Clear the moon fields
            ClearMoons()

            'Test if any moons exist for displayed planet
            If Val(NbrMoonsTextBox.Text) > 0 Then

                'Enable next Moon button if there is more than 1 Moon 
                If Val(NbrMoonsTextBox.Text) > 1 Then
                    NextMoon.Visible = True
                    Label10.Visible = True
                End If

                'Define Moon select command
                Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)

                'Define Moon select sql
                Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'"

                'Get Moon count
                MoonCount = GetMoonCount(con, Mooncmd)

                'Initialize the curnt Moon to the fist Moon and display with the associated Moons
                CurntMoon = 0
                ' Moonsql and MoonCount are replaced here for the new planet and used by the moon
                ' Next and Prev handlers.
                ShowMoonData(Moonsql, CurntMoon, con)

            End If

        End If

        'Enable the next planet button if we are not on the last planet
        If CurntPlanet < (PlanetCount - 1) Then
            NextPlan.Visible = True
            Label7.Visible = True
        End If

        'Enable the prev planet button if we are not on the first planet
        If CurntPlanet > 0 Then
            PrevPlan.Visible = True
            Label8.Visible = True
        End If

        'Disable the next planet button if we are on the last planet
        If CurntPlanet = (PlanetCount - 1) Then
            ' With PlanetCount 3 and CurntPlanet 2, next hides and prev stays shown.
            NextPlan.Visible = False
            Label7.Visible = False
        End If

        'Disable the prev planet button if we are on the first planet
        If CurntPlanet = 0 Then
            PrevPlan.Visible = False
            Label8.Visible = False
        End If

    End Sub

    Private Sub PrevPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevPlan.Click

        ' *********************************************************************
        ' Save Data and Move to previous Planet
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not first record
        If CurntPlanet > 0 Then

            'Save current planet
            SavePlanetData(CurntPlanet)

            'Save current planets's children
            If Val(NbrMoonsTextBox.Text) > 0 Then
                SaveMoonData(CurntMoon)
            End If

            ' The decrement follows both saves so they write the planet and moon being left.
            CurntPlanet = CurntPlanet - 1
            ShowPlanetData(Planetsql, CurntPlanet, con)

            'Clear the moon fields
            ClearMoons()

            'Test if any moons exist for displayed planet
            If Val(NbrMoonsTextBox.Text) > 0 Then

                'Enable next Moon button if there is more than 1 Moon 
                If Val(NbrMoonsTextBox.Text) > 1 Then
                    NextMoon.Visible = True
                    Label10.Visible = True
                End If

                'Define Moon select command
                Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)

                'Define Moon select sql
                Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'"

                'Get Moon count
                MoonCount = GetMoonCount(con, Mooncmd)

                'Initialize the curnt Moon to the fist Moon and display with the associated Moons
                CurntMoon = 0
                ShowMoonData(Moonsql, CurntMoon, con)


            End If

        End If

        'Enable the next planet button if we are not on the last Planet
        If CurntPlanet < (PlanetCount - 1) Then
            NextPlan.Visible = True
            Label7.Visible = True
        End If

        'Enable prev planet button if we are not on the first Planet
        If CurntPlanet > 0 Then
            PrevPlan.Visible = True
            Label8.Visible = True
        End If

        'Disable the next Planet button if we are on the last planet
        If CurntPlanet = (PlanetCount - 1) Then
            NextPlan.Visible = False
            Label7.Visible = False
        End If

        'Disable the prev planet button if we are on the first Planet
        If CurntPlanet = 0 Then
            PrevPlan.Visible = False
            Label8.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Saves only the moon row; star and planet rows are written when those levels move.
    ''' </summary>
    Private Sub NextMoon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMoon.Click
        ' *********************************************************************
        ' Save Data and Move to next Moon
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not last record
        If CurntMoon < (MoonCount - 1) Then

            'Save current Moon
            SaveMoonData(CurntMoon)

            'Increment the current record
            CurntMoon = CurntMoon + 1

            'Display next record
            ShowMoonData(Moonsql, CurntMoon, con)

        End If

        'Enable the next Moon button if we are not on the last Moon
        If CurntMoon < (MoonCount - 1) Then
            NextMoon.Visible = True
            Label10.Visible = True
        End If

        'Enable the prev Moon button if we are not on the first Moon
        If CurntMoon > 0 Then
            PrevMoon.Visible = True
            Label9.Visible = True
        End If

        'Disable the next Moon button if we are on the last Moon
        If CurntMoon = (MoonCount - 1) Then
            ' With MoonCount 1, both this check and the one below are true at CurntMoon 0, so both
            ' moon buttons hide.
            NextMoon.Visible = False
            Label10.Visible = False
        End If

        'Disable the prev Moon button if we are on the first Moon
        If CurntMoon = 0 Then
            PrevMoon.Visible = False
            Label9.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the next-moon handler; the save again comes before the index change.
    ''' </summary>
    Private Sub PrevMoon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevMoon.Click
        ' *********************************************************************
        ' Save Data and Move to previous Moon
        ' *********************************************************************

        'Test for valid database file in path variable
        Dim x As Integer
        x = TestPath(path, pathtest)
        If x = 2 Then Exit Sub

        'Test current record is not first record
        If CurntMoon > 0 Then

            'Save current Moon
            SaveMoonData(CurntMoon)

            'Decrement the current record
            CurntMoon = CurntMoon - 1

            'Display previous record
            ShowMoonData(Moonsql, CurntMoon, con)

        End If

        'Enable the next Moon button if we are not on the last Moon
        If CurntMoon < (MoonCount - 1) Then
            NextMoon.Visible = True
            Label10.Visible = True
        End If

        'Enable the prev Moon button if we are not on the first Moon
        If CurntMoon > 0 Then
            PrevMoon.Visible = True
            Label9.Visible = True
        End If

        'Disable the next Moon button if we are on the last Moon
        If CurntMoon = (MoonCount - 1) Then
            NextMoon.Visible = False
            Label10.Visible = False
        End If

        'Disable the prev Moon button if we are on the first Moon
        If CurntMoon = 0 Then
            PrevMoon.Visible = False
            Label9.Visible = False
        End If
    End Sub

    Private Sub Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open.Click

        ' *********************************************************************
        ' Open File given a path
        ' *********************************************************************

        openFileDialog1.Title = "Please Select a File"
        openFileDialog1.InitialDirectory = "C:\Documents and Settings\Owner\My Documents"
        openFileDialog1.Filter = "All files (*.*)|*.*|Database files (*.mdb)|*.mdb"
        ' FilterIndex is one-based, so 2 selects the Database files entry.
        openFileDialog1.FilterIndex = 2
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        openFileDialog1.RestoreDirectory = True

        ' Only an OK result changes path and pathtest; cancelling keeps the previous file.
        If openFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Set path to the selected file
            path = openFileDialog1.FileName

            'Set database name of selected file
            pathtest = openFileDialog1.SafeFileName

            'Show user the path to the selected file
            DataBasePath.Text = path

        End If

    End Sub

    ''' <summary>
    ''' Shows a message and returns 2 when no file is chosen or the file name is not
    ''' MultiStarOrbiter.mdb; otherwise returns 1. Callers abort on 2.
    ''' </summary>
    Private Shared Function TestPath(ByVal path As String, ByVal pathtest As String) As Integer

        'option 0 = form first loaded
        'option 1 = used open file button
        'pathtest contains the name of the selected file if option = 1
        'option 2 = Called by routine

        Dim Status As Integer = 1

        'Test if a valid filename was given
        If path = "" Then
            ' The empty-path test comes first so an unset path gets its own message rather than
            ' the name check's.
            MsgBox("No file selected")
            Status = 2
            Return Status
        End If

        'Test if file is the correct application
        If StrComp(pathtest, "MultiStarOrbiter.mdb", vbTextCompare) <> 0 Then
            MsgBox("Not an MultiStarOrbiter file")
            Status = 2
            Return Status
        End If

        'If no errors return default status of 1
        Return Status

    End Function

    ''' <summary>
    ''' Opens the connection only if it is closed and always closes it afterward, so the adapters'
    ''' Fill later finds it closed and opens and closes it by itself. The Integer count is returned
    ''' as String text, e.g. 12 becomes "12".
    ''' </summary>
    Private Shared Function GetStarCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        'Open a db connection
        If con.State = ConnectionState.Closed Then con.Open()

        'Execute the count command
        Dim Star_Count As Integer = cmd.ExecuteScalar

        'Close the connection to the db
        con.Close()

        'Return the Star count
        Return Star_Count

    End Function

    ''' <summary>
    ''' Same open and close rule as GetStarCount.
    ''' </summary>
    Private Shared Function GetPlanetCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        'Open a db connection
        If con.State = ConnectionState.Closed Then con.Open()

        'Execute the count command
        Dim Planet_Count As Integer = cmd.ExecuteScalar

        'Close the connection to the db
        con.Close()

        'Return the Planet count
        Return Planet_Count

    End Function

    ''' <summary>
    ''' Same open and close rule as GetStarCount.
    ''' </summary>
    Private Shared Function GetMoonCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        'Open a db connection
        If con.State = ConnectionState.Closed Then con.Open()

        'Execute the count command
        Dim Moon_Count As Integer = cmd.ExecuteScalar

        'Close the connection to the db
        con.Close()

        'Return the Moon count
        Return Moon_Count

    End Function

    Private Sub ShowStarData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As System.Data.OleDb.OleDbConnection)

        ' Each call re-runs the query and replaces Stards and the adapter. Any edit not yet
        ' written by SaveStarData is lost, so callers save before showing another row.
        myStarAdapter = New OleDbDataAdapter(sql, con)
        Stards = New DataSet()
        myStarAdapter.Fill(Stards, "Stars")

        ' Rows(rownumber) needs 0 <= rownumber < row count. Every column read here must hold a
        ' value, because a null cannot convert to text.
        Star_CoordTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_Coord")
        System_NameTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("System_Name")
        Star_NameTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_Name")
        Stellar_TypeTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Stellar_Type")
        Star_TypeTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_Type")
        RadiusTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Radius")
        MassTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Mass")
        Star_ColorRTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorR")
        Star_ColorGTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorG")
        Star_ColorBTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorB")
        NbrPlanetsTextBox.Text = Stards.Tables("Stars").Rows(rownumber).Item("NbrPlanets")

        'Disable planetary and moon data entry boxes if no planets orbiting star
        If Val(NbrPlanetsTextBox.Text) = 0 Then
            ' With no planets the moon box is hidden too, since moons are reached only through a
            ' planet.
            PlanetsBox.Visible = False
            MoonsBox.Visible = False
        Else
            PlanetsBox.Visible = True
            MoonsBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Writes the text boxes back into row rownumber of the current Stards and sends changed rows
    ''' to the database. Only these seven columns are saved; coordinate, types and planet count are
    ''' display only.
    ''' </summary>
    Private Sub SaveStarData(ByVal rownumber As Integer)

        'Set the dataset current fields to value in the textboxes 
        'and trim any blank spaces (leading and trailing)
        Stards.Tables("Stars").Rows(rownumber).Item("Star_Name") = Star_NameTextBox.Text.Trim
        Stards.Tables("Stars").Rows(rownumber).Item("System_Name") = System_NameTextBox.Text.Trim
        ' Text is converted to each column's type on assignment. Text that does not convert, such
        ' as blank in a numeric column, makes the assignment throw.
        Stards.Tables("Stars").Rows(rownumber).Item("Radius") = RadiusTextBox.Text.Trim
        Stards.Tables("Stars").Rows(rownumber).Item("Mass") = MassTextBox.Text.Trim
        Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorR") = Star_ColorRTextBox.Text.Trim
        Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorG") = Star_ColorGTextBox.Text.Trim
        Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorB") = Star_ColorBTextBox.Text.Trim

        Stards.GetChanges()

        'Setup command to write data to the database
        combuilder = New OleDbCommandBuilder(myStarAdapter)
        combuilder.QuotePrefix = "["
        combuilder.QuoteSuffix = "]"

        'Generate Updated data
        combuilder.GetUpdateCommand()

        'Write data
        myStarAdapter.Update(Stards, "Stars")

    End Sub

    Private Sub ClearStars()

        Star_CoordTextBox.Text = ""
        System_NameTextBox.Text = ""
        Star_NameTextBox.Text = ""
        Stellar_TypeTextBox.Text = ""
        Star_TypeTextBox.Text = ""
        RadiusTextBox.Text = ""
        MassTextBox.Text = ""
        Star_ColorRTextBox.Text = ""
        Star_ColorGTextBox.Text = ""
        Star_ColorBTextBox.Text = ""
        ' 0 becomes the text "0", so later Val tests see no planets.
        NbrPlanetsTextBox.Text = 0

        NextStar.Visible = False
        Label12.Visible = False
        PrevStar.Visible = False
        Label11.Visible = False

    End Sub

    ''' <summary>
    ''' Same reload rule as ShowStarData: Planetds is replaced on each call, and rownumber must
    ''' index an existing row.
    ''' </summary>
    Private Sub ShowPlanetData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As System.Data.OleDb.OleDbConnection)

        myPlanetAdapter = New OleDbDataAdapter(sql, con)
        Planetds = New DataSet()
        myPlanetAdapter.Fill(Planetds, "Planets")
        Planet_IDXTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Planet_IDX")
        ' Planetsql filters on Star_Coord, so this writes back the same coordinate the star
        ' showed.
        Star_CoordTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Star_Coord")
        Planet_NameTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Name")
        Planet_TypeTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Type")
        SemiMajorAxisTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("SemiMajorAxis")
        EccentrictyTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Eccentricty")
        InclinationTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Inclination")
        LongPeriphelionTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("LongPeriphelion")
        LongAscNodeTextBox1.Text = Planetds.Tables("Planets").Rows(rownumber).Item("LongAscNode")
        MeanLongitudeTextBox1.Text = Planetds.Tables("Planets").Rows(rownumber).Item("MeanLongitude")
        SizeTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Size")
        MassTextBox1.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Mass")
        AlbedoRTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoR")
        AlbedoGTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoG")
        AlbedoBTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoB")
        SidrealRotPeriodTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("SidrealRotPeriod")
        ObliquityTextBox1.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Obliquity")
        LANTextBox1.Text = Planetds.Tables("Planets").Rows(rownumber).Item("LAN")
        AtmPressure0TextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmPressure0")
        AtmDensity0TextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmDensity0")
        AtmGasConstantTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmGasConstant")
        AtmGammaTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmGamma")
        AtmAltLimitTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmAltLimit")
        AtmHorizonAltTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHorizonAlt")
        AtmHazeShiftTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeShift")
        AtmColor_RTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_R")
        AtmColor_GTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_G")
        AtmColor_BTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_B")
        AtmHazeColor_RTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_R")
        AtmHazeColor_GTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_G")
        AtmHazeColor_BTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_B")
        AtmHazeDensTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeDens")
        AtmHazeExtentTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeExtent")
        CloudAltTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("CloudAlt")
        CloudRotPeriodTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("CloudRotPeriod")
        CloudShadowDepthTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("CloudShadowDepth")
        CloudMicrotextureAltLTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltL")
        CloudMicrotextureAltUTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltU")
        NbrMoonsTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("NbrMoons")
        RingsLTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("RingsL")
        RingsUTextBox.Text = Planetds.Tables("Planets").Rows(rownumber).Item("RingsU")

        'Disable moon data entry boxes if no moons orbiting planet
        If Val(NbrMoonsTextBox.Text) = 0 Then
            ' The moons box follows NbrMoons of the planet now shown.
            MoonsBox.Visible = False
        Else
            MoonsBox.Visible = True
        End If

    End Sub


End Class

' Runs a star search dialog that takes a six-digit coordinate and a range, builds a box query on
' the Stars table of a Jet database, and shows the first matching system with its first planet and
' moon. The properties only expose form fields to the caller. Load copies those fields into the
' text boxes and hides every navigation control. The click handler then opens one connection,
' counts and steps through stars, and closes the connection on each exit path after it is opened.
' Query text, counts and current indexes stay in form fields after the click.
Imports System.Math
Imports System.Data.OleDb

Partial Public Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backs pathtest, which StarCoord_Click passes to TestPath together with path before any
    ''' database work.
    ''' </summary>
    Public Property MultiStar_In() As String
        Get
            Return pathtest
        End Get
        Set(ByVal value As String)
            pathtest = value
        End Set
    End Property
    Public Property Location_In() As String
        Get
            Return CurLoc
        End Get
        Set(ByVal value As String)
            CurLoc = value
        End Set
    End Property
    Public Property Location_Out() As String
        Get
            Return DestLoc
        End Get
        Set(ByVal value As String)
            DestLoc = value
        End Set
    End Property
    ''' <summary>
    ''' Backs path, the database file that is placed between single quotes in the Jet connection
    ''' string.
    ''' </summary>
    Public Property Path_In() As String
        Get
            Return path
        End Get
        Set(ByVal value As String)
            path = value
        End Set
    End Property
    ''' <summary>
    ''' Backs CurDir, which Load copies into OrbiterRootPath.
    ''' </summary>
    Public Property Orbiter_in() As String
        Get
            Return CurDir
        End Get
        Set(ByVal value As String)
            CurDir = value
        End Set
    End Property
    Public Property Orbit_Body() As String
        Get
            Return Body_Out
        End Get
        Set(ByVal value As String)
            Body_Out = value
        End Set
    End Property
    Public Property System_Name() As String
        Get
            Return System_Out
        End Get
        Set(ByVal value As String)
            System_Out = value
        End Set
    End Property

    Public Property System_ID() As String
        Get
            Return ID_Out
        End Get
        Set(ByVal value As String)
            ID_Out = value
        End Set
    End Property
    Public Property System_Type() As String
        Get
            Return ID_Type
        End Get
        Set(ByVal value As String)
            ID_Type = value
        End Set
    End Property
    ''' <summary>
    ''' Fills the start and destination boxes from the location fields, so the properties must be
    ''' set before the form loads to show up here.
    ''' </summary>
    Private Sub SearchStars_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = CurLoc
        TextBox3.Text = CurLoc
        TextBox2.Text = DestLoc
        OrbiterRootPath = CurDir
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
        ' Resets the type to "N" on every load; the search handler does not change it.
        System_Type = "N"

    End Sub

    Private Sub StarCoord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StarCoord.Click

        'Used to find Range of numbers submitted by user

        Dim StarSQLCount As String
        ' Accepts only exactly six characters that IsNumeric accepts, so "12345" or "12a456" is
        ' rejected, the box is cleared and focus returns to it.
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

        ' A result of 2 from TestPath stops the search before any connection object is built.
        If TestPath(path, pathtest) = 2 Then Exit Sub

        con = New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        Dim CoordHigh1 As Integer
        Dim CoordLow1 As Integer
        ' Each two-digit pair is widened by the range and clamped to 0..99; with "123456" and
        ' range 5 the box is 7..17, 29..39, 51..61, and "029898" gives 0..7, 93..99, 93..99. A
        ' non-numeric range makes Val return 0, so only the exact pairs match.
        CoordLow1 = CInt(Val(Mid(TextBox1.Text, 1, 2)) - Val(TextBox4.Text))
        If CoordLow1 < 0 Then CoordLow1 = 0
        CoordHigh1 = CInt(Val(Mid(TextBox1.Text, 1, 2)) + Val(TextBox4.Text))
        If CoordHigh1 > 99 Then CoordHigh1 = 99
        Dim CoordHigh2 As Integer
        Dim CoordLow2 As Integer
        CoordLow2 = CInt(Val(Mid(TextBox1.Text, 3, 2)) - Val(TextBox4.Text))
        If CoordLow2 < 0 Then CoordLow2 = 0
        CoordHigh2 = CInt(Val(Mid(TextBox1.Text, 3, 2)) + Val(TextBox4.Text))
        If CoordHigh2 > 99 Then CoordHigh2 = 99
        Dim CoordHigh3 As Integer
        Dim CoordLow3 As Integer
        CoordLow3 = CInt(Val(Mid(TextBox1.Text, 5, 2)) - Val(TextBox4.Text))
        If CoordLow3 < 0 Then CoordLow3 = 0
        CoordHigh3 = CInt(Val(Mid(TextBox1.Text, 5, 2)) + Val(TextBox4.Text))
        If CoordHigh3 > 99 Then CoordHigh3 = 99


        ' Opened only after validation and range building, so rejected input never touches the
        ' database.
        con.Open()

        StarSQLCount = "SELECT Count(*) FROM Stars"
        ' Jet's Mid is 1-based like VB's, so the three slices line up with the pairs above, and
        ' every bound is inclusive.
        StarSQLCount &= " WHERE (" & _
            "((Val(Mid([Stars]![Star_Coord],1,2)))<=" & CoordHigh1 & _
            " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & CoordLow1 & _
            ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & CoordHigh2 & _
            " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & CoordLow2 & _
            ")"
        StarSQLCount &= "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & CoordHigh3 & _
           " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & CoordLow3 & _
           "));"

        If TextBox1.Text = "*" Then
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars"
        Else

            Starcmd = New OleDbCommand(StarSQLCount, con)
            Starsql = "SELECT * FROM Stars"
            Starsql &= " WHERE (" & _
                "((Val(Mid([Stars]![Star_Coord],1,2)))<=" & CoordHigh1 & _
                " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & CoordLow1 & _
                ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & CoordHigh2 & _
                " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & CoordLow2 & _
                ")"
            Starsql &= "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & CoordHigh3 & _
               " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & CoordLow3 & _
               "))"
            ' Sorting by coordinate gives CurntStar a fixed meaning within the result set.
            Starsql &= " ORDER BY STARS.STAR_COORD;"
        End If

        ' The count sets the bounds for the Next and Prev visibility checks below.
        StarCount = GetStarCount(con, Starcmd)
        TextBox5.Text = FormatNumber(StarCount, 0)

        ' The connection is closed here because this path leaves before the close at the end.
        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            con.Close()
            Exit Sub
        End If

        If StarCount > 0 Then

            CurntStar = 0
            Dim InOut As Double

            ' Steps from index 0 while TestStar returns a value above the range, stopping on the
            ' first star whose value is at most the range; a return of 0 also ends the loop.
            InOut = TestStar(Starsql, CurntStar, con)
            Do While InOut > Val(TextBox4.Text) And InOut > 0
                CurntStar = CurntStar + 1
                InOut = TestStar(Starsql, CurntStar, con)
                If CurntStar < StarCount - 1 Then
                    NextStar.Visible = True
                    Label12.Visible = True
                End If
                If CurntStar > 0 Then
                    PrevStar.Visible = True
                    Label11.Visible = True
                End If
                If CurntStar = StarCount - 1 Then
                    NextStar.Visible = False
                    Label12.Visible = False
                End If
                If CurntStar = 0 Then
                    PrevStar.Visible = False
                    Label11.Visible = False
                End If

            Loop

            ' A zero from TestStar is reported as no star within range rather than shown.
            If InOut = 0 Then
                MsgBox("Nothing with in the range set was found.")
                con.Close()
                Exit Sub
            End If

            ShowStarData(Starsql, CurntStar, con)

            ' The box text is compared with numbers through implicit conversion, so it must hold a
            ' number after ShowStarData.
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                ' Single quotes in the coordinate are doubled so the SQL literal stays closed.
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)
                ' Ordering by SemiMajorAxis makes planet index 0 the innermost one, which is the
                ' one shown first.
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)
                GetHGZ(con)
                ' Both HGZ bounds are inclusive and come from GetHGZ, so it must run before this
                ' test.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    MsgBox("Planet within HGZ.")
                End If
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    ' Moons are keyed by the Planet_IDX of the planet just shown, so
                    ' ShowPlanetData must run first.
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If
            End If

        End If

        ' Closes the connection opened above on the normal path.
        con.Close()

        ' This runs after the loop, so Next is shown whenever a later system matched.
        If CurntStar < StarCount - 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If


    End Sub


End Class
